Imports System.IO
Imports AddIns.Interfaces
Imports Xunit

Public Class MusePackTests

    ''' <summary>
    ''' The whole argument list is returned, because whether the preset flags appear depends on the
    ''' saved text. The output must start with the "MPCK" signature.
    ''' </summary>
    Private Function Process(ByVal addIn As IPlugin) As String()
        Dim args() As String = Encode(addIn, "a song.mpc")
        Assert.Equal("MPCK", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(addIn.strDestinationFile), 0, 4))
        Return args
    End Function

    <Fact>
    Public Sub ProcessRunsTheEncoderWithTheSavedPreset()
        Dim addIn As IPlugin = LoadAddIn("addinMusePack.dll")
        Dim args() As String = Process(addIn)
        ' The default preset passes --xlevel and --standard before the source and destination
        ' paths.
        Assert.Equal({"mppenc.exe", "--xlevel", "--standard", addIn.strSourceFile, addIn.strDestinationFile}, args)
    End Sub

    ''' <summary>
    ''' Each listed preset text maps to one flag. Text that is not in the list drops both --xlevel
    ''' and the preset flag, so only the program name and the two paths remain.
    ''' </summary>
    <Theory>
    <InlineData("thumb / low quality (58... 86 kbps)", "--thumb")>
    <InlineData("radio / medium (112... 152 kbps)", "--radio")>
    <InlineData("xtreme / extreme high quality (168... 212 kbps)", "--extreme")>
    <InlineData("typed text", Nothing)>
    Public Sub ConfigSavedChangesThePreset(ByVal preset As String, ByVal flag As String)
        Dim addIn As IPlugin = LoadAddIn("addinMusePack.dll")
        addIn.ShowConfig()
        Dim config As Windows.Forms.Form = OpenForm("config")
        ' After the reset, the combo shows the standard preset's text.
        Assert.Equal("standard / high quality (142... 184 kbps)", Child(config, "cmbMPCCompression").Text)
        Child(config, "cmbMPCCompression").Text = preset
        Click(config, "btnOK")
        Assert.False(config.Visible)
        Dim args() As String = Process(addIn)
        ' Take(args.Length - 2) drops the two paths, leaving the program name and any flags.
        Assert.Equal(If(flag Is Nothing, {"mppenc.exe"}, {"mppenc.exe", "--xlevel", flag}), args.Take(args.Length - 2))
    End Sub

    <Fact>
    Public Sub ConfigCancelKeepsThePreset()
        Dim addIn As IPlugin = LoadAddIn("addinMusePack.dll")
        addIn.ShowConfig()
        Dim config As Windows.Forms.Form = OpenForm("config")
        Child(config, "cmbMPCCompression").Text = "thumb / low quality (58... 86 kbps)"
        Click(config, "btnCancel")
        Assert.False(config.Visible)
        ' Index 2 is the preset flag, which follows mppenc.exe and --xlevel.
        Assert.Equal("--standard", Process(addIn)(2))
    End Sub

End Class
