''' <summary>
''' Edits the stored compression level: on load the combo box shows the setting, OK writes its text
''' back for the encoder command line, and Cancel closes the form.
''' </summary>
Public Class config

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbMonkeyCompression.Text = My.Settings.MonkeyCompression
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.MonkeyCompression = cmbMonkeyCompression.Text
    End Sub
End Class
