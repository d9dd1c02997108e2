Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Xunit

''' <summary>
''' Checks the FLAC add-in from Addnsgxflac.dll: Process encodes "a song.flac", confirms a flac
''' stream and a flac.exe line ending in source, -o and destination, and returns only the options in
''' between. Defaults give -f -5; config tests set the form and see the saved result through the
''' next encode.
''' </summary>
Public Class FlacTests

    Private Function Process(ByVal addIn As IPlugin) As String()
        Dim args() As String = Encode(addIn, "a song.flac")
        Assert.Equal("flac", Probe(addIn.strDestinationFile, "codec_name"))
        Assert.Equal({"flac.exe", addIn.strSourceFile, "-o", addIn.strDestinationFile}, {args(0), args(args.Length - 3), args(args.Length - 2), args(args.Length - 1)})
        Return args.Skip(1).Take(args.Length - 4).ToArray()
    End Function

    <Fact>
    Public Sub ProcessRunsFlacWithTheSettingsOptions()
        Assert.Equal({"-f", "-5"}, Process(LoadAddIn("Addnsgxflac.dll")))
    End Sub

    <Fact>
    Public Sub ConfigSavedGivesEachCheckedOptionItsFlag()
        Dim addIn As IPlugin = LoadAddIn("Addnsgxflac.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        Child(config, "cmbFlacCompression").Text = "8"
        For Each box As String In {"chkFLAC_Verify", "chkFLAC_Exhaustive", "chkFLAC_Adaptiv", "chkFLAC_TryModSide", "chkFLAC_ReplayGain", "chkFLAC_NonSubsetFiles"}
            CType(Child(config, box), CheckBox).Checked = True
        Next
        Click(config, "btnOK")
        Assert.False(config.Visible)
        ' Compression 8 replaces -5 with -8, and the six checked boxes add -V, -e, -M, -m,
        ' --replay-gain and --lax in that order.
        Assert.Equal({"-f", "-8", "-V", "-e", "-M", "-m", "--replay-gain", "--lax"}, Process(addIn))
    End Sub

    <Fact>
    Public Sub ConfigLoadsTheSavedValuesAndCancelKeepsThem()
        Dim addIn As IPlugin = LoadAddIn("Addnsgxflac.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        Assert.Equal("5", Child(config, "cmbFlacCompression").Text)
        ' Verify is checked but Cancel must keep -V out of the next command line.
        CType(Child(config, "chkFLAC_Verify"), CheckBox).Checked = True
        Click(config, "btnCancel")
        Assert.False(config.Visible)
        Assert.Equal({"-f", "-5"}, Process(addIn))
    End Sub

End Class
