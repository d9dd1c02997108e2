Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Xunit

Public Class OggTests

    ''' <summary>
    ''' oggenc ends with the source, "-o" and the destination. For {oggenc.exe, -q, 3, source, -o,
    ''' destination}, Take(6 - 4) after Skip(1) returns {-q, 3}.
    ''' </summary>
    Private Function Process(ByVal addIn As IPlugin) As String()
        Dim args() As String = Encode(addIn, "a song.ogg")
        Assert.Equal("vorbis", Probe(addIn.strDestinationFile, "codec_name"))
        Assert.Equal({"oggenc.exe", addIn.strSourceFile, "-o", addIn.strDestinationFile}, {args(0), args(args.Length - 3), args(args.Length - 2), args(args.Length - 1)})
        Return args.Skip(1).Take(args.Length - 4).ToArray()
    End Function

    <Fact>
    Public Sub ProcessRunsOggencByQuality()
        ' The default is quality mode at quality 3.
        Assert.Equal({"-q", "3"}, Process(LoadAddIn("addingxogg.dll")))
    End Sub

    ''' <summary>
    ''' VBR uses the minimum and maximum combos ("-m 64 -M 160"), CBR uses cmbBitrate ("-b 96"), and
    ''' quality mode uses the slider ("-q 6"). The other modes' values never appear.
    ''' </summary>
    <Theory>
    <InlineData("optVBR", "-m 64 -M 160")>
    <InlineData("optCBR", "-b 96")>
    <InlineData("optQuality", "-q 6")>
    Public Sub ConfigSavedChoosesTheMode(ByVal mode As String, ByVal options As String)
        Dim addIn As IPlugin = LoadAddIn("addingxogg.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        CType(Child(config, mode), RadioButton).Checked = True
        Child(config, "cmbMinBitrate").Text = "64"
        Child(config, "cmbMaxBitrate").Text = "160"
        Child(config, "cmbBitrate").Text = "96"
        CType(Child(config, "sldrQuality"), TrackBar).Value = 6
        Click(config, "btnOK")
        Assert.False(config.Visible)
        Assert.Equal(options.Split(" "c), Process(addIn))
    End Sub

    <Fact>
    Public Sub ConfigLoadsTheSavedValuesAndCancelKeepsThem()
        Dim addIn As IPlugin = LoadAddIn("addingxogg.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        ' The saved defaults are quality mode checked, minimum 96, maximum 192, bitrate 128 and
        ' quality label 3.
        Assert.Equal({"True", "96", "192", "128", "3"},
                     {CType(Child(config, "optQuality"), RadioButton).Checked.ToString(), Child(config, "cmbMinBitrate").Text, Child(config, "cmbMaxBitrate").Text, Child(config, "cmbBitrate").Text, Child(config, "lblQuality").Text})
        CType(Child(config, "optCBR"), RadioButton).Checked = True
        Click(config, "btnCancel")
        Assert.False(config.Visible)
        Assert.Equal({"-q", "3"}, Process(addIn))
    End Sub

End Class
