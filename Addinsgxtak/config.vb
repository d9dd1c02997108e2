' Settings dialog for the encoder add-in. On load it copies the saved preset, verify and save
' values into its controls. OK writes them back and persists them with My.Settings.Save before
' closing, and Cancel closes without changing anything.
Imports System.Windows.Forms

Public Class config

    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cmbTAK_Preset.SelectedIndex = My.Settings.TAK_Preset
        Me.chkTAK_Verify.Checked = My.Settings.TAK_Verify
        Me.chkTAK_Save.Checked = My.Settings.TAK_Save
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The stored index is what CreateTAK places after -p.
        My.Settings.TAK_Preset = Me.cmbTAK_Preset.SelectedIndex
        My.Settings.TAK_Save = Me.chkTAK_Save.Checked
        My.Settings.TAK_Verify = Me.chkTAK_Verify.Checked

        My.Settings.Save()
        Me.Close()
    End Sub
End Class
