' Settings dialog for WMA encoding that loads the saved frequency, CBR or VBR mode, stereo or mono
' choice and bitrate texts from My.Settings into its controls. OK writes them back and saves, and
' Cancel closes without writing. Changing the mode, channel or frequency rebuilds the bitrate list
' from the rates the BASS WMA encoder reports.
Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn.Mix
Imports Un4seen.Bass.AddOn.Wma
Public Class config

    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Frequency is set first because the option assignments below can raise CheckedChanged,
        ' which queries rates for this frequency.
        cmbWMAFrequency.Text = My.Settings.WMA_Frequency
        optWMACBR.Checked = My.Settings.WMA_CBR
        optWMAVBR.Checked = My.Settings.WMA_VBR
        optStereo.Checked = My.Settings.WMA_Stereo
        optMono.Checked = My.Settings.WMA_Mono
        ' Bitrate texts are applied last, after any list refill triggered by the option
        ' assignments above.
        cmbCBR_Bitrates.Text = My.Settings.WMA_CBRBitrates
        cmbVBR_Bitrates.Text = My.Settings.WMA_VBRBitrates
    End Sub
    ''' <summary>
    ''' Channel count is 2 when stereo is checked, otherwise 1; the flag 0 asks for constant-bitrate
    ''' rates. A frequency text that cannot convert to a number throws, and the list stays empty.
    ''' </summary>
    Sub GetRatesWMACBR()
        Try

            Dim rates As Long() = New Long(1) {}
            cmbCBR_Bitrates.Items.Clear()
            If optStereo.Checked = True Then
                For Each bitA As Integer In BassWma.BASS_WMA_EncodeGetRates(cmbWMAFrequency.Text, 2, 0)
                    cmbCBR_Bitrates.Items.Add(bitA)
                Next
            Else
                For Each bitA As Integer In BassWma.BASS_WMA_EncodeGetRates(cmbWMAFrequency.Text, 1, 0)
                    cmbCBR_Bitrates.Items.Add(bitA)
                Next
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only this handler switches modes, so choosing VBR arrives here as CBR becoming unchecked and
    ''' runs the Else branch.
    ''' </summary>
    Private Sub optWMACBR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optWMACBR.CheckedChanged
        If optWMACBR.Checked = True Then
            cmbVBR_Bitrates.Enabled = False
            cmbCBR_Bitrates.Enabled = True
            GetRatesWMACBR()
        Else
            cmbVBR_Bitrates.Enabled = True
            cmbCBR_Bitrates.Enabled = False
            GetRatesWMAVBR()
        End If
    End Sub

    ''' <summary>
    ''' A channel switch raises this and the optMono handler, so the list is rebuilt twice with the
    ''' same result.
    ''' </summary>
    Private Sub optStereo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStereo.CheckedChanged
        If optWMACBR.Checked = True Then
            GetRatesWMACBR()
        Else
            GetRatesWMAVBR()
        End If
    End Sub

    Private Sub optMono_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMono.CheckedChanged
        If optWMACBR.Checked = True Then
            GetRatesWMACBR()
        Else
            GetRatesWMAVBR()
        End If
    End Sub

    Private Sub cmbWMAFrequency_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWMAFrequency.SelectedIndexChanged
        If optWMACBR.Checked = True Then
            GetRatesWMACBR()
        Else
            GetRatesWMAVBR()
        End If
    End Sub

    Sub GetRatesWMAVBR()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.WMA_Frequency = cmbWMAFrequency.Text
        My.Settings.WMA_CBR = optWMACBR.Checked
        My.Settings.WMA_VBR = optWMAVBR.Checked

        My.Settings.WMA_Stereo = optStereo.Checked
        My.Settings.WMA_Mono = optMono.Checked
        My.Settings.WMA_CBRBitrates = cmbCBR_Bitrates.Text
        My.Settings.WMA_VBRBitrates = cmbVBR_Bitrates.Text
        ' Saving persists the values so config_Load restores them next time.
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
