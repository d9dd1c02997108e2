''' <summary>
''' Edits the quality preset that processFile reads. Load shows the saved value. OK stores the combo
''' box text and saves the settings. Cancel closes without saving.
''' </summary>
Public Class config
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbMPCCompression.Text = My.Settings.MPCCompression
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.MPCCompression = cmbMPCCompression.Text
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
