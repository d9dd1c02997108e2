Imports System.IO
Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Xunit

Public Class TakTests

    ''' <summary>
    ''' The slice returns the options between takc and the two paths.
    ''' </summary>
    Private Function Process(ByVal addIn As IPlugin) As String()
        Dim args() As String = Encode(addIn, "a song.tak")
        Assert.True(IO.File.Exists(addIn.strDestinationFile))
        Assert.Equal({"takc.exe", addIn.strSourceFile, addIn.strDestinationFile}, {args(0), args(args.Length - 2), args(args.Length - 1)})
        Return args.Skip(1).Take(args.Length - 3).ToArray()
    End Function

    <Fact>
    Public Sub ProcessRunsTheEncoderWithTheSettingsOptions()
        ' The defaults are preset 2, no verify option and -wm0.
        Assert.Equal({"-e", "-p2", "-overwrite", "-wm0"}, Process(LoadAddIn("Addinsgxtak.dll")))
    End Sub

    <Fact>
    Public Sub ConfigSavedChangesTheOptions()
        Dim addIn As IPlugin = LoadAddIn("Addinsgxtak.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        Assert.Equal("Normal", Child(config, "cmbTAK_Preset").Text)
        ' Preset index 4 gives -p4. Verify adds -v, and Save turns -wm0 into -wm1, with -v placed
        ' before -wm.
        CType(Child(config, "cmbTAK_Preset"), ComboBox).SelectedIndex = 4
        CType(Child(config, "chkTAK_Verify"), CheckBox).Checked = True
        CType(Child(config, "chkTAK_Save"), CheckBox).Checked = True
        Click(config, "btnOK")
        Assert.False(config.Visible)
        Assert.Equal({"-e", "-p4", "-overwrite", "-v", "-wm1"}, Process(addIn))
    End Sub

    <Fact>
    Public Sub ConfigCancelKeepsTheOptions()
        Dim addIn As IPlugin = LoadAddIn("Addinsgxtak.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        CType(Child(config, "chkTAK_Verify"), CheckBox).Checked = True
        ' Cancel must discard the verify choice, so the default options are kept.
        Click(config, "btnCancel")
        Assert.False(config.Visible)
        Assert.Equal({"-e", "-p2", "-overwrite", "-wm0"}, Process(addIn))
    End Sub

End Class
