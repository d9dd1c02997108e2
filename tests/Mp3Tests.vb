Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Xunit

Public Class Mp3Tests

    ''' <summary>
    ''' The slice works as in the other encoder tests: lame comes first, the source and destination
    ''' come last, and the options in between are returned.
    ''' </summary>
    Private Function Process(ByVal addIn As IPlugin) As String()
        Dim args() As String = Encode(addIn, "a song.mp3")
        Assert.Equal("mp3", Probe(addIn.strDestinationFile, "codec_name"))
        Assert.Equal({"lame.exe", addIn.strSourceFile, addIn.strDestinationFile}, {args(0), args(args.Length - 2), args(args.Length - 1)})
        Return args.Skip(1).Take(args.Length - 3).ToArray()
    End Function

    <Fact>
    Public Sub ProcessRunsLameWithTheSettingsOptions()
        ' The defaults are joint stereo with VBR: "-v" together with "-b 192" and "-V 4".
        Assert.Equal({"-m", "j", "-v", "-b", "192", "-V", "4"}, Process(LoadAddIn("AddInsgxmp3.dll")))
    End Sub

    ''' <summary>
    ''' Each mode reads only its own controls. VBR uses bitrate 256 and quality index 0, giving "-b
    ''' 256 -V 0". CBR uses 128 and quality index 0, giving "-q 0 --cbr". ABR uses the slider value,
    ''' giving "--abr 96". Channel index 1 gives "-m s" in every mode.
    ''' </summary>
    <Theory>
    <InlineData("optVBR", "-m s -v -b 256 -V 0")>
    <InlineData("optCBR", "-m s -b 128 -q 0 --cbr")>
    <InlineData("optABR", "-m s --abr 96")>
    Public Sub ConfigSavedChoosesTheMode(ByVal mode As String, ByVal options As String)
        Dim addIn As IPlugin = LoadAddIn("AddInsgxmp3.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        CType(Child(config, mode), RadioButton).Checked = True
        Child(config, "cmbVBRBitrate").Text = "256"
        Child(config, "cmbCBRBitrate").Text = "128"
        CType(Child(config, "cmbVBRQuality"), ComboBox).SelectedIndex = 0
        CType(Child(config, "cmbCBRQuality"), ComboBox).SelectedIndex = 0
        CType(Child(config, "sldrABRBitrate"), TrackBar).Value = 96
        CType(Child(config, "cmbChannels"), ComboBox).SelectedIndex = 1
        Click(config, "btnOK")
        Assert.False(config.Visible)
        Assert.Equal(options.Split(" "c), Process(addIn))
    End Sub

    <Fact>
    Public Sub ConfigLoadsTheSavedValuesAndCancelKeepsThem()
        Dim addIn As IPlugin = LoadAddIn("AddInsgxmp3.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        ' With the defaults the VBR group is enabled and the CBR group disabled. The ABR label
        ' shows 128 and the channels show Joint-Stereo.
        Assert.True(Child(config, "groupVBR").Enabled)
        Assert.False(Child(config, "groupCBR").Enabled)
        Assert.Equal("128", Child(config, "lblABRBitrate").Text)
        Assert.Equal("Joint-Stereo", Child(config, "cmbChannels").Text)
        CType(Child(config, "optCBR"), RadioButton).Checked = True
        Click(config, "btnCancel")
        Assert.False(config.Visible)
        ' Cancel after checking CBR must leave the default VBR options unchanged.
        Assert.Equal({"-m", "j", "-v", "-b", "192", "-V", "4"}, Process(addIn))
    End Sub

End Class
