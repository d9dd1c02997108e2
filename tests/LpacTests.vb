Imports System.IO
Imports AddIns.Interfaces
Imports Xunit

Public Class LpacTests

    <Fact>
    Public Sub ProcessWritesThePacFileThroughFlac()
        Dim addIn As IPlugin = LoadAddIn("addinsgxlpac.dll")
        ' The add-in must make exactly one encoder call, flac with -s and -f, and pass each spaced
        ' path as a single argument.
        Dim args() As String = Encode(addIn, "a song.pac")
        Assert.Equal({"flac.exe", "-s", "-f", addIn.strSourceFile, "-o", addIn.strDestinationFile}, args)
        ' Although the suffix is .pac, the file must begin with the FLAC signature.
        Assert.Equal("fLaC", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(addIn.strDestinationFile), 0, 4))
    End Sub

    ''' <summary>
    ''' ShowConfig returns while the dialog is still open, so the test finds it by name and checks
    ''' that both OK and Cancel hide it.
    ''' </summary>
    <Theory>
    <InlineData("btnOK")>
    <InlineData("btnCancel")>
    Public Sub ConfigButtonsCloseTheDialog(ByVal button As String)
        Dim addIn As IPlugin = LoadAddIn("addinsgxlpac.dll")
        addIn.ShowConfig()
        Dim config As Windows.Forms.Form = OpenForm("config")
        Assert.True(config.Visible)
        Click(config, button)
        Assert.False(config.Visible)
    End Sub

End Class
