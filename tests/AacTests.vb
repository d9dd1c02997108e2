Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Xunit

''' <summary>
''' Drives the AAC add-in from addinsAac.dll through IPlugin and its config form, and checks the
''' faac command line and the file it writes. Process encodes song.aac, checks the probed codec and
''' the fixed end of the command line, and returns only the options between the executable and the
''' source path, so tests compare settings-derived flags alone. Config tests set controls by name,
''' click OK or Cancel, then encode again, so saved settings are seen only through the next Process
''' call.
''' </summary>
Public Class AacTests

    ''' <summary>
    ''' Converts song.aac; the add-in may change the destination's extension.
    ''' </summary>
    Private Function Process(ByVal addIn As IPlugin) As String()
        Dim args() As String = Encode(addIn, "song.aac")
        Assert.Equal("aac", Probe(addIn.strDestinationFile, "codec_name"))
        ' The last three items are fixed as source, -o and destination, so with the default
        ' 13-item line the options are items 1 to 9 (Skip 1, Take 13 - 4).
        Assert.Equal({"faac.exe", addIn.strSourceFile, "-o", addIn.strDestinationFile}, {args(0), args(args.Length - 3), args(args.Length - 2), args(args.Length - 1)})
        Return args.Skip(1).Take(args.Length - 4).ToArray()
    End Function

    <Fact>
    Public Sub ProcessRunsFaacWithTheSettingsOptions()
        Dim addIn As IPlugin = LoadAddIn("addinsAac.dll")
        ' With the saved defaults, quality 100, MPEG version 2 and the LC object type are used,
        ' and the extension stays .aac.
        Assert.Equal({"-P", "-X", "--tns", "-q", "100", "--mpeg-vers", "2", "--obj-type", "LC"}, Process(addIn))
        Assert.EndsWith("song.aac", addIn.strDestinationFile)
    End Sub

    <Theory>
    <InlineData(0, "-w --mpeg-vers 4", ".mp4", "mov,mp4,m4a,3gp,3g2,mj2")>
    <InlineData(1, "--mpeg-vers 2", ".aac", "aac")>
    <InlineData(2, "-w --mpeg-vers 4", ".m4a", "mov,mp4,m4a,3gp,3g2,mj2")>
    <InlineData(3, "-w --mpeg-vers 4", ".m4b", "mov,mp4,m4a,3gp,3g2,mj2")>
    Public Sub ConfigSavedContainerAndBitrateChangeTheOptionsAndExtension(ByVal header As Integer, ByVal mpegOptions As String, ByVal extension As String, ByVal container As String)
        Dim addIn As IPlugin = LoadAddIn("addinsAac.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        ' Choosing ABR at 128 replaces -q 100 by -b 128, and the header index picks the MPEG
        ' options and extension, e.g. index 2 gives -w --mpeg-vers 4 and .m4a.
        CType(Child(config, "optABR"), RadioButton).Checked = True
        Child(config, "cmbABRBitrate").Text = "128"
        CType(Child(config, "cmbHeader"), ComboBox).SelectedIndex = header
        Click(config, "btnOK")
        Assert.False(config.Visible)
        ' Splitting mpegOptions on spaces makes "-w --mpeg-vers 4" three items between -b 128 and
        ' --obj-type LC.
        Assert.Equal({"-P", "-X", "--tns", "-b", "128"}.Concat(mpegOptions.Split(" "c)).Concat({"--obj-type", "LC"}), Process(addIn))
        Assert.EndsWith("song" & extension, addIn.strDestinationFile)
        ' Only the last line of the probe output, with its quotes trimmed, is compared with the
        ' container name.
        Assert.Equal(container, Probe(addIn.strDestinationFile, "codec_name:format=format_name").Split(CChar(vbLf)).Last().Trim(""""c))
    End Sub

    <Fact>
    Public Sub AHeaderOutsideTheListLeavesTheDestinationAlone()
        Dim addIn As IPlugin = LoadAddIn("addinsAac.dll")
        ' Header 7 matches no list entry, so neither -w, --mpeg-vers nor --obj-type is emitted.
        SetSetting(addIn, "FAAC_Header", 7)
        Assert.Equal({"-P", "-X", "--tns", "-q", "100"}, Process(addIn))
        Assert.EndsWith("song.aac", addIn.strDestinationFile)
    End Sub

    <Fact>
    Public Sub ConfigLoadsTheSavedValuesAndCancelKeepsThem()
        Dim addIn As IPlugin = LoadAddIn("addinsAac.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        Assert.Equal({"True", "100", "192", "Raw AAC"},
                     {CType(Child(config, "optVBR"), RadioButton).Checked.ToString(), Child(config, "lblVBRQuality").Text, Child(config, "cmbABRBitrate").Text, Child(config, "cmbHeader").Text})
        ' The slider moves to 200 but Cancel must keep quality 100, item 4 of the options (-P, -X,
        ' --tns, -q, 100).
        CType(Child(config, "sldrVBRQuality"), TrackBar).Value = 200
        Click(config, "btnCancel")
        Assert.False(config.Visible)
        Assert.Equal("100", Process(addIn)(4))
    End Sub

End Class
