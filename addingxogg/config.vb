''' <summary>
''' Loads the Ogg Vorbis encoder settings into the dialog's controls and, on OK, writes them back
''' and saves them, while Cancel closes without storing anything. CreateOGGRule reads these same
''' settings on every processFile call, so a saved change applies from the next conversion.
''' </summary>
Public Class config

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One option button per mode: the chosen one is the only mode saved as on.
        optVBR.Checked = My.Settings.VBR
        optCBR.Checked = My.Settings.CBR
        optQuality.Checked = My.Settings.Quality
        cmbMinBitrate.Text = My.Settings.MinBitrate
        cmbMaxBitrate.Text = My.Settings.MaxBitrate
        cmbBitrate.Text = My.Settings.Bitrate
        ' oggenc's quality runs from -1 to 10; ValueChanged refreshes the label.
        sldrQuality.Value = My.Settings.QualityBitrate
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.VBR = optVBR.Checked
        My.Settings.CBR = optCBR.Checked
        My.Settings.Quality = optQuality.Checked
        ' The combo text is stored as typed, and CreateOGGRule puts it into the command line as
        ' is, so choosing 128 for CBR gives " -b 128 ".
        My.Settings.MinBitrate = cmbMinBitrate.Text
        My.Settings.MaxBitrate = cmbMaxBitrate.Text
        My.Settings.Bitrate = cmbBitrate.Text
        My.Settings.QualityBitrate = sldrQuality.Value
        ' Cancel skips both the assignments above and this Save.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub sldrQuality_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sldrQuality.ValueChanged
        lblQuality.Text = sldrQuality.Value
    End Sub
End Class
