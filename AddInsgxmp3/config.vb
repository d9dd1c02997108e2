''' <summary>
''' Dialog for MP3 encoding settings: on load it copies saved values (mode, bitrates, quality and
''' channel indices, ABR slider) into the controls, and OK writes them back, saves them and closes,
''' while Cancel closes without saving. Each mode option, when checked, enables only its own group
''' box.
''' </summary>
Public Class config

   Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

      Me.Close()

   End Sub

   Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      ' Assigning True raises that option's CheckedChanged handler, so the loaded mode also sets
      ' which group box is enabled.
      optVBR.Checked = My.Settings.MP3_VBR
      optCBR.Checked = My.Settings.MP3_CBR
      optABR.Checked = My.Settings.MP3_ABR

      cmbCBRBitrate.Text = My.Settings.MP3_CBRBitrate
      cmbVBRBitrate.Text = My.Settings.MP3_VBRBitrate

      ' These are stored as list positions, so reordering combo items changes what saved values
      ' mean.
      cmbVBRQuality.SelectedIndex = My.Settings.MP3_VBRQuality
      cmbCBRQuality.SelectedIndex = My.Settings.MP3_CBRQuality

      ' A value outside the slider's Minimum..Maximum throws, and a change raises ValueChanged,
      ' which updates the label.
      sldrABRBitrate.Value = My.Settings.MP3_ABRBitrate
      cmbChannels.SelectedIndex = My.Settings.MP3_Channels

   End Sub

   Private Sub optVBR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVBR.CheckedChanged
      ' Only the option becoming checked acts, so the event from the one being unchecked does
      ' nothing.
      If optVBR.Checked Then
         groupVBR.Enabled = True
         groupCBR.Enabled = False
         groupABR.Enabled = False
      End If
   End Sub

   Private Sub optCBR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCBR.CheckedChanged
      If optCBR.Checked Then
         groupVBR.Enabled = False
         groupCBR.Enabled = True
         groupABR.Enabled = False

      End If
   End Sub

   Private Sub optABR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optABR.CheckedChanged
      If optABR.Checked Then
         groupVBR.Enabled = False
         groupCBR.Enabled = False
         groupABR.Enabled = True

      End If
   End Sub

   Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
      My.Settings.MP3_VBR = optVBR.Checked
      My.Settings.MP3_CBR = optCBR.Checked
      My.Settings.MP3_ABR = optABR.Checked

      My.Settings.MP3_CBRBitrate = cmbCBRBitrate.Text
      My.Settings.MP3_VBRBitrate = cmbVBRBitrate.Text

      My.Settings.MP3_VBRQuality = cmbVBRQuality.SelectedIndex
      My.Settings.MP3_CBRQuality = cmbCBRQuality.SelectedIndex

      My.Settings.MP3_ABRBitrate = sldrABRBitrate.Value
      My.Settings.MP3_Channels = cmbChannels.SelectedIndex

      ' Without Save, changes last only for this run.
      My.Settings.Save()
      Me.Close()
   End Sub

   Private Sub sldrABRBitrate_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sldrABRBitrate.Scroll
      lblABRBitrate.Text = sldrABRBitrate.Value
   End Sub

   Private Sub sldrABRBitrate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sldrABRBitrate.ValueChanged
      ' This also covers programmatic changes such as the load, which Scroll misses.
      lblABRBitrate.Text = sldrABRBitrate.Value
   End Sub
End Class
