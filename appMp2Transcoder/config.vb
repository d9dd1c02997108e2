''' <summary>
''' Dialog for encoding options: on load it fills its controls from the application settings, keeps
''' the VBR and CBR groups enabled in step with whichever radio button is selected, and copies every
''' control back into the settings and saves them only when OK is pressed, while Cancel closes
''' without saving.
''' </summary>
Public Class config

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.optVBR.Checked = My.Settings.VBR
        Me.optCBR.Checked = My.Settings.CBR
        Me.cmbCBRBitrate.Text = My.Settings.CBRBitrate
        ' Assigning the slider value also raises ValueChanged, so the quality label is filled here
        ' as well.
        Me.sldrQuality.Value = My.Settings.Quality
        ' Channels is stored as a list position, so reordering the combo items changes what a
        ' saved value means.
        Me.cmbChannels.SelectedIndex = My.Settings.Channels
    End Sub

    Private Sub optVBR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVBR.CheckedChanged
        ' Only the button that becomes checked acts, so the other button's unchecked event leaves
        ' the groups alone.
        If Me.optVBR.Checked = True Then
            Me.groupVBR.Enabled = True
            Me.groupCBR.Enabled = False
        End If
    End Sub

    Private Sub optCBR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCBR.CheckedChanged
        If Me.optCBR.Checked = True Then
            Me.groupVBR.Enabled = False
            Me.groupCBR.Enabled = True
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.VBR = Me.optVBR.Checked
        My.Settings.CBR = Me.optCBR.Checked
        My.Settings.CBRBitrate = Me.cmbCBRBitrate.Text
        My.Settings.Quality = Me.sldrQuality.Value
        My.Settings.Channels = Me.cmbChannels.SelectedIndex
        ' Without Save the changed values would not be kept for the next run.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub sldrQuality_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sldrQuality.ValueChanged
        Me.lblQuality.Text = Me.sldrQuality.Value
    End Sub
End Class
