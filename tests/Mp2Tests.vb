Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Xunit

Public Class Mp2Tests

    ''' <summary>
    ''' For a call such as {tooLame.exe, -m, s, source, destination}, Skip(1) followed by Take(5 -
    ''' 3) returns {-m, s}, the options between the program name and the two paths. ffprobe must
    ''' also report the output's codec as mp2.
    ''' </summary>
    Private Function Process(ByVal addIn As IPlugin) As String()
        Dim args() As String = Encode(addIn, "a song.mp2")
        Assert.Equal("mp2", Probe(addIn.strDestinationFile, "codec_name"))
        Assert.Equal({"tooLame.exe", addIn.strSourceFile, addIn.strDestinationFile}, {args(0), args(args.Length - 2), args(args.Length - 1)})
        Return args.Skip(1).Take(args.Length - 3).ToArray()
    End Function

    <Fact>
    Public Sub ProcessRunsTooLameWithTheSettingsOptions()
        ' With the default settings only the stereo channel option "-m s" is passed.
        Assert.Equal({"-m", "s"}, Process(LoadAddIn("appMp2Transcoder.dll")))
    End Sub

    ''' <summary>
    ''' Every control is filled in, but only the checked mode's value reaches the command line: VBR
    ''' adds the slider value as "-v 10", CBR adds the bitrate as "-b 128". Channel index 0 gives
    ''' "-m m".
    ''' </summary>
    <Theory>
    <InlineData("optVBR", "-m m -v 10")>
    <InlineData("optCBR", "-m m -b 128")>
    Public Sub ConfigSavedChoosesTheMode(ByVal mode As String, ByVal options As String)
        Dim addIn As IPlugin = LoadAddIn("appMp2Transcoder.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        CType(Child(config, mode), RadioButton).Checked = True
        CType(Child(config, "sldrQuality"), TrackBar).Value = 10
        Child(config, "cmbCBRBitrate").Text = "128"
        CType(Child(config, "cmbChannels"), ComboBox).SelectedIndex = 0
        Click(config, "btnOK")
        Assert.False(config.Visible)
        Assert.Equal(options.Split(" "c), Process(addIn))
    End Sub

    <Fact>
    Public Sub ConfigLoadsTheSavedValuesAndCancelKeepsThem()
        Dim addIn As IPlugin = LoadAddIn("appMp2Transcoder.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        ' The dialog loads the saved values: Stereo channels, quality label 40 and CBR bitrate
        ' 192.
        Assert.Equal({"Stereo", "40", "192"}, {Child(config, "cmbChannels").Text, Child(config, "lblQuality").Text, Child(config, "cmbCBRBitrate").Text})
        CType(Child(config, "optCBR"), RadioButton).Checked = True
        ' Cancel after choosing CBR must leave the options at the defaults.
        Click(config, "btnCancel")
        Assert.False(config.Visible)
        Assert.Equal({"-m", "s"}, Process(addIn))
    End Sub

End Class
