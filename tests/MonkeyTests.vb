Imports System.IO
Imports AddIns.Interfaces
Imports Xunit

Public Class MonkeyTests

    ''' <summary>
    ''' processFile runs its command line with no message box, so a batch runs unattended. This
    ''' returns the compression option that ends it.
    ''' </summary>
    Private Function Process(ByVal addIn As IPlugin) As String
        ' args is assigned inside the lambda. Running Encode under MessageBoxes collects any box
        ' it shows, and the collected list must be empty.
        Dim args() As String = Nothing
        Assert.Empty(MessageBoxes(Sub() args = Encode(addIn, "a song.ape")))
        ' The first three arguments are compared with Take(3). The count check then allows exactly
        ' one more argument, the compression option that is returned.
        Assert.Equal({"mac.exe", addIn.strSourceFile, addIn.strDestinationFile}, args.Take(3))
        Assert.True(IO.File.Exists(addIn.strDestinationFile))
        Assert.Equal(4, args.Length)
        Return args(3)
    End Function

    <Fact>
    Public Sub ProcessRunsTheCommandLineWithoutAMessageBox()
        Assert.Equal("-c2000", Process(LoadAddIn("Addinsgxmonkey.dll")))
    End Sub

    ''' <summary>
    ''' Each level name maps to its own option, from Fast as -c1000 to Insane as -c5000. Text typed
    ''' into the combo that is not one of the levels saves as the default -c2000.
    ''' </summary>
    <Theory>
    <InlineData("Fast", "-c1000")>
    <InlineData("High", "-c3000")>
    <InlineData("Extra High", "-c4000")>
    <InlineData("Insane", "-c5000")>
    <InlineData("typed text", "-c2000")>
    Public Sub ConfigSavedChangesTheLevel(ByVal level As String, ByVal flag As String)
        Dim addIn As IPlugin = LoadAddIn("Addinsgxmonkey.dll")
        addIn.ShowConfig()
        Dim config As Windows.Forms.Form = OpenForm("config")
        ' After LoadAddIn resets the settings, the dialog shows Normal, which corresponds to
        ' -c2000.
        Assert.Equal("Normal", Child(config, "cmbMonkeyCompression").Text)
        Child(config, "cmbMonkeyCompression").Text = level
        Click(config, "btnOK")
        ' Close removes the hidden form from Application.OpenForms before the next encode.
        config.Close()
        Assert.Equal(flag, Process(addIn))
    End Sub

    <Fact>
    Public Sub ConfigCancelKeepsTheLevel()
        Dim addIn As IPlugin = LoadAddIn("Addinsgxmonkey.dll")
        addIn.ShowConfig()
        Dim config As Windows.Forms.Form = OpenForm("config")
        Child(config, "cmbMonkeyCompression").Text = "Insane"
        ' Cancel must discard the Insane choice, so the option stays -c2000.
        Click(config, "btnCancel")
        Assert.False(config.Visible)
        Assert.Equal("-c2000", Process(addIn))
    End Sub

End Class
