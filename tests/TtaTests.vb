Imports System.IO
Imports AddIns.Interfaces
Imports Xunit

Public Class TtaTests

    ''' <summary>
    ''' The argument list must match exactly, with each path that contains a space passed as one
    ''' argument. The output must start with "TTA1".
    ''' </summary>
    <Fact>
    Public Sub ProcessRunsTheEncoderWithEachPathAsOneArgument()
        Dim addIn As IPlugin = LoadAddIn("addingxtta.dll")
        Dim args() As String = Encode(addIn, "a song.tta")
        Assert.Equal({"ttaenc.exe", "-e", addIn.strSourceFile, "-o", addIn.strDestinationFile}, args)
        Assert.Equal("TTA1", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(addIn.strDestinationFile), 0, 4))
    End Sub

    <Fact>
    Public Sub ConfigSaysThereIsNone()
        Dim addIn As IPlugin = LoadAddIn("addingxtta.dll")
        ' ShowConfig must show exactly one box, with this text.
        Assert.Equal({"No config possible."}, MessageBoxes(AddressOf addIn.ShowConfig))
    End Sub

End Class
