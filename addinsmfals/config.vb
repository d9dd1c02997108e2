''' <summary>
''' Dialog for editing the encoder options. Load copies the stored values into the controls, OK
''' writes them back and saves them before closing, and Cancel closes without saving.
''' </summary>
Public Class config

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkALS_APO.Checked = My.Settings.ALS_APO
        chkALS_ISC.Checked = My.Settings.ALS_ISC
        chkALS_LTP.Checked = My.Settings.ALS_LTP
        sldrPrediction.Value = My.Settings.ALS_PO
        cmbALS_RLSMLS.Text = My.Settings.ALS_RLSMLS
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.ALS_APO = chkALS_APO.Checked
        My.Settings.ALS_ISC = chkALS_ISC.Checked
        My.Settings.ALS_LTP = chkALS_LTP.Checked
        My.Settings.ALS_PO = sldrPrediction.Value
        My.Settings.ALS_RLSMLS = cmbALS_RLSMLS.Text
        ' Without Save, the new values would be lost when the application exits.
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
