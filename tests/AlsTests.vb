Imports System.IO
Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Xunit

''' <summary>
''' Checks the ALS add-in from addinsmfals.dll: Process encodes "a song.als", asserts the output
''' exists and that the command line is mp4als.exe, options, source and destination, and returns
''' just the options. Config tests change form controls, press OK or Cancel, and read the effect
''' through the next encode.
''' </summary>
Public Class AlsTests

    Private Function Process(ByVal addIn As IPlugin) As String()
        Dim args() As String = Encode(addIn, "a song.als")
        Assert.True(IO.File.Exists(addIn.strDestinationFile))
        Assert.Equal(New String() {"mp4als.exe", addIn.strSourceFile, addIn.strDestinationFile}, {args(0), args(args.Length - 2), args(args.Length - 1)})
        ' Options lie between the executable and the two trailing paths, so the default eight-item
        ' line gives five options (Skip 1, Take 8 - 3).
        Return args.Skip(1).Take(args.Length - 3).ToArray()
    End Function

    <Fact>
    Public Sub ProcessRunsTheEncoderWithTheSettingsOptions()
        Assert.Equal({"-v", "-a", "-i", "-p", "-o10"}, Process(LoadAddIn("addinsmfals.dll")))
    End Sub

    <Theory>
    <InlineData("Quick", "-z1")>
    <InlineData("Medium", "-z2")>
    <InlineData("Best", "-z3")>
    <InlineData("No RLSMLS", Nothing)>
    Public Sub ConfigSavedChangesTheOptions(ByVal mode As String, ByVal flag As String)
        Dim addIn As IPlugin = LoadAddIn("addinsmfals.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        ' Clearing chkALS_ISC drops -i and a slider value of 5 gives -o5; Quick, Medium and Best
        ' add -z1 to -z3, while No RLSMLS adds nothing.
        CType(Child(config, "chkALS_ISC"), CheckBox).Checked = False
        CType(Child(config, "sldrPrediction"), TrackBar).Value = 5
        Child(config, "cmbALS_RLSMLS").Text = mode
        Click(config, "btnOK")
        Assert.False(config.Visible)
        Dim expected As New List(Of String) From {"-v", "-a", "-p", "-o5"}
        If flag IsNot Nothing Then expected.Add(flag)
        Assert.Equal(expected, Process(addIn))
    End Sub

    <Fact>
    Public Sub ConfigLoadsTheSavedValuesAndCancelKeepsThem()
        Dim addIn As IPlugin = LoadAddIn("addinsmfals.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        Assert.Equal(10, CType(Child(config, "sldrPrediction"), TrackBar).Value)
        Assert.Equal("No RLSMLS", Child(config, "cmbALS_RLSMLS").Text)
        CType(Child(config, "chkALS_APO"), CheckBox).Checked = False
        Click(config, "btnCancel")
        Assert.False(config.Visible)
        Assert.Equal({"-v", "-a", "-i", "-p", "-o10"}, Process(addIn))
    End Sub

End Class
