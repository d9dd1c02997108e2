Public Class config

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        optVBR.Checked = My.Settings.FAAC_VBR
        optABR.Checked = My.Settings.FAAC_ABR
        ' The quality is faac's -q, 10 to 500; ValueChanged refreshes its label.
        sldrVBRQuality.Value = My.Settings.FAAC_VBRBitrate
        cmbABRBitrate.Text = My.Settings.FAAC_ABRBitrate
        ' The list's order is the container that CreateMP4Rules' cases give: MP4, raw AAC, M4A, M4B.
        cmbHeader.SelectedIndex = My.Settings.FAAC_Header
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.FAAC_VBR = optVBR.Checked
        My.Settings.FAAC_ABR = optABR.Checked
        My.Settings.FAAC_VBRBitrate = sldrVBRQuality.Value
        My.Settings.FAAC_ABRBitrate = cmbABRBitrate.Text
        My.Settings.FAAC_Header = cmbHeader.SelectedIndex
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub sldrVBRQuality_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sldrVBRQuality.ValueChanged
        lblVBRQuality.Text = sldrVBRQuality.Value
    End Sub
End Class
