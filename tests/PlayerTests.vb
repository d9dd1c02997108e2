Imports System.IO
Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Un4seen.Bass
Imports Xunit

''' <summary>
''' xUnit calls Dispose after each test, which closes the player this test opened.
''' </summary>
Public Class PlayerTests
    Implements IDisposable

    Private ReadOnly folder As String = NewFolder()
    ''' <summary>
    ''' Each source is 3 seconds at 8000 Hz, mono, so a file is still playing when progress is read
    ''' after 700 or 900 ms.
    ''' </summary>
    Private ReadOnly first As String = MakeWav(Path.Combine(folder, "first song.wav"), 3, 8000, 1)
    Private ReadOnly second As String = MakeWav(Path.Combine(folder, "second song.wav"), 3, 8000, 1)
    ''' <summary>
    ''' Open sets the player form; it stays Nothing in a test that never opens the player.
    ''' </summary>
    Private player As Form

    ''' <summary>
    ''' Opens the player as the host does, with the source list given.
    ''' </summary>
    Private Function Open(ByVal sources As String) As ListView
        ' For this add-in, processFile opens the player window instead of converting, and it reads
        ' strSourceFile as a comma-separated list of files.
        Dim addIn As IPlugin = LoadAddIn("addinsminiplayer.dll")
        addIn.strSourceFile = sources
        addIn.processFile()
        player = OpenForm("player")
        Return CType(Child(player, "lvFiles"), ListView)
    End Function

    ''' <summary>
    ''' As these tests use them, button 1 plays, 2 stops, 3 goes to the next file, 4 goes back, 5
    ''' pauses and resumes, and 6 shows About.
    ''' </summary>
    Private Sub Press(ByVal button As String)
        CType(Child(player, "ToolStrip1"), ToolStrip).Items(button).PerformClick()
    End Sub

    Private Function Status(ByVal item As String) As ToolStripItem
        Return CType(Child(player, "StatusStrip1"), StatusStrip).Items(item)
    End Function

    Private Function Progress() As Integer
        ' Progress reads the progress bar's value, which the tests treat as a percentage between 0
        ' and 100.
        Return CType(Status("prgFile"), ToolStripProgressBar).Value
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If player IsNot Nothing Then player.Close()
    End Sub

    <Fact>
    Public Sub ProcessOpensThePlayerWithTheSourceList()
        ' The leading, doubled and trailing commas yield empty entries, which must not become list
        ' items. The first file starts out selected.
        Dim files As ListView = Open("," & first & ",," & second & ",")
        Assert.True(player.Visible)
        Assert.Equal({first, second}, files.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
        Assert.Equal({first}, files.SelectedItems.Cast(Of ListViewItem)().Select(Function(i) i.Text))
    End Sub

    <Fact>
    Public Sub PlayShowsTheFileAndItsProgressAndStopClearsItAndReleasesTheDevice()
        Open(first & "," & second)
        Press("ToolStripButton1")
        Assert.Equal("Play file: " & first, Status("lblFileStatus").Text)
        ' After 700 ms of a 3-second file, progress is near 23%, inside the 15 to 99 range.
        Pump(700)
        Assert.InRange(Progress(), 15, 99)
        Press("ToolStripButton2")
        Pump(300)
        ' Stop resets the progress bar to 0.
        Assert.Equal(0, Progress())
        ' BASS_Init on the default device succeeds only if stopping released the device. BASS_Free
        ' then releases it again for later tests.
        Assert.True(Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_DEFAULT, IntPtr.Zero, Guid.Empty))
        Bass.BASS_Free()
    End Sub

    <Fact>
    Public Sub NextAndBackWrapAtBothEnds()
        Dim files As ListView = Open(first & "," & second)
        Dim played As New List(Of String)
        ' Starting from the first file, next moves to the second and then wraps to the first. Back
        ' wraps to the second and then returns to the first.
        For Each button As String In {"ToolStripButton3", "ToolStripButton3", "ToolStripButton4", "ToolStripButton4"}
            Press(button)
            Assert.Equal(1, files.SelectedItems.Count)
            played.Add(Status("lblFileStatus").Text)
        Next
        Assert.Equal({second, first, second, first}.Select(Function(f) "Play file: " & f), played)
    End Sub

    <Fact>
    Public Sub PlayBackAndNextDoNothingWhileNoFileIsSelected()
        Dim files As ListView = Open(first & "," & second)
        ' With nothing selected, play, next and back must select nothing and leave the status text
        ' empty.
        files.SelectedItems.Clear()
        For Each button As String In {"ToolStripButton1", "ToolStripButton3", "ToolStripButton4"}
            Press(button)
        Next
        Assert.Empty(files.SelectedItems)
        Assert.Equal("", Status("lblFileStatus").Text)
    End Sub

    <Fact>
    Public Sub PauseThenResumeKeepsThePosition()
        Open(first)
        Press("ToolStripButton1")
        Pump(900)
        ' The pause comes after about 900 ms, near 30%. The progress must stay fixed through the
        ' following 500 ms, then resume from no lower than the paused value.
        Press("ToolStripButton5")
        Pump(300)
        Dim paused As Integer = Progress()
        Assert.InRange(paused, 20, 99)
        Pump(500)
        Assert.Equal(paused, Progress())
        Press("ToolStripButton5")
        Pump(300)
        Assert.InRange(Progress(), paused, 100)
    End Sub

    <Fact>
    Public Sub AnUnknownExtensionShowsTheError()
        ' The file holds valid WAV data but has an .xyz extension, and play shows the error status
        ' for it.
        Open(MakeWav(Path.Combine(folder, "song.xyz")))
        Press("ToolStripButton1")
        Assert.Equal("Error during play ...", Status("lblFileStatus").Text)
    End Sub

    <Fact>
    Public Sub AboutAndConfigShowTheirMessages()
        Open(first)
        ' The About text uses bare line feeds and ends with one. ShowConfig on a separately loaded
        ' instance shows exactly one box.
        Assert.Equal({"PelraVex Transcoder Mini Player Plugin" & vbLf & "(C) 2007 by Max Mustermann" & vbLf & "All rights reserved" & vbLf},
                     MessageBoxes(Sub() Press("ToolStripButton6")))
        Assert.Equal({"No function."}, MessageBoxes(AddressOf LoadAddIn("addinsminiplayer.dll").ShowConfig))
    End Sub

End Class
