''' <summary>
''' Dialog for editing FLAC encoder options that are kept in the application's settings. On load,
''' each stored value is copied into its matching control. OK copies the controls back, saves them
''' and closes. Cancel closes without writing anything, so any edits made on the form are discarded.
''' </summary>
Public Class config

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub config_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.cmbFlacCompression.Text = My.Settings.FLACCompression
        Me.chkFLAC_Adaptiv.Checked = My.Settings.FLAC_Adaptive
        Me.chkFLAC_Exhaustive.Checked = My.Settings.FLAC_Exhaustive
        Me.chkFLAC_NonSubsetFiles.Checked = My.Settings.FLAC_NonSubSetFiles
        Me.chkFLAC_ReplayGain.Checked = My.Settings.FLAC_ReplayGain
        Me.chkFLAC_TryModSide.Checked = My.Settings.FLAC_TryModSide
        Me.chkFLAC_Verify.Checked = My.Settings.FLAC_Verify

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.FLACCompression = Me.cmbFlacCompression.Text
        My.Settings.FLAC_Adaptive = Me.chkFLAC_Adaptiv.Checked
        My.Settings.FLAC_Exhaustive = Me.chkFLAC_Exhaustive.Checked
        My.Settings.FLAC_NonSubSetFiles = Me.chkFLAC_NonSubsetFiles.Checked
        My.Settings.FLAC_ReplayGain = Me.chkFLAC_ReplayGain.Checked
        My.Settings.FLAC_TryModSide = Me.chkFLAC_TryModSide.Checked
        My.Settings.FLAC_Verify = Me.chkFLAC_Verify.Checked

        ' Assigning My.Settings values only changes them in memory. Save persists them, so without
        ' this call the choices would be lost when the application exits.
        My.Settings.Save()

        Me.Close()

    End Sub
End Class
