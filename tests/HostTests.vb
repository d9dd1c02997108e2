Imports System.IO
Imports Xunit

''' <summary>
''' The example host's commands, as the README runs them.
''' </summary>
Public Class HostTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own folder and its files
    ''' cannot clash.
    ''' </summary>
    Private ReadOnly folder As String = NewFolder()

    <Fact>
    Public Sub ProcessPrintsTheResultAndTheDestinationTheAddInRewrote()
        ' The setting is stored before the host runs because the host loads the add-in itself.
        ' With this value the add-in changes the destination from .aac to .m4a.
        SetSetting(LoadAddIn("addinsAac.dll"), "FAAC_Header", 2)
        Dim source As String = MakeWav(Path.Combine(folder, "a song.wav"))
        Dim destination As String = Path.Combine(folder, "a song.m4a")
        ' The host prints the processFile result and then strDestinationFile as it reads after the
        ' call, so the expected path is the rewritten .m4a one, not the .aac path that was passed
        ' in.
        Assert.Equal({"processFile: True", "strDestinationFile: " & destination},
                     HostOutput("addinsAac.dll", "process", source, Path.Combine(folder, "a song.aac")))
        Assert.True(File.Exists(destination))
    End Sub

    <Fact>
    Public Sub DecodePrintsEachProgressValueAndTheResult()
        ' The source is 2 seconds at 22050 Hz, mono. The decode command takes no add-in file name.
        Dim source As String = MakeWav(Path.Combine(folder, "a song.wav"), 2, 22050, 1)
        Dim lines() As String = HostOutput("decode", source, Path.Combine(folder, "decoded.wav"))
        Assert.StartsWith("Decoder ", lines(0))
        ' The second line must hold at least two percentages, each followed by a space, and the
        ' last must be 100%.
        Assert.Matches("^(\d+% ){2,}$", lines(1))
        Assert.EndsWith(" 100% ", lines(1))
        Assert.Equal("processFile: True", lines(2))
    End Sub

    <Fact>
    Public Sub TagsPrintsTheErrorWhenThereIsNoControl()
        ' With a random GUID as the first argument, the host must print one line only, the
        ' exception's type and message.
        Dim lines() As String = HostOutput("tags", Guid.NewGuid().ToString(), Path.Combine(folder, "a song.mp3"))
        Assert.StartsWith("InvalidActiveXStateException: ", lines.Single())
    End Sub

End Class
