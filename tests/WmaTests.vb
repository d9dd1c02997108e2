Imports System.IO
Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Un4seen.Bass.AddOn.Wma
Imports Xunit

''' <summary>
''' Checks the add-in's WMA conversion end to end: each test loads the add-in, optionally sets
''' options through its config form, converts a generated one-second WAV, and reads codec, duration
''' and bitrate back with ffprobe. Process is the shared conversion path, setting source and
''' destination before calling processFile. Config tests must call ShowConfig before OpenForm, and
''' choices confirmed with btnOK carry into later processFile calls on the same add-in instance.
''' </summary>
Public Class WmaTests

    ''' <summary>
    ''' Converts a 1-second WAV and returns the WMA's codec, duration and bitrate as ffprobe reads them.
    ''' </summary>
    Private Function Process(ByVal addIn As IPlugin) As String()
        Dim folder As String = NewFolder()
        addIn.strSourceFile = MakeWav(Path.Combine(folder, "a song.wav"), 1)
        addIn.strDestinationFile = Path.Combine(folder, "a song.wma")
        Assert.True(addIn.processFile())
        ' Fields come back in the requested order, so callers index codec as 0, duration as 1 and
        ' bitrate as 2.
        Return Probe(addIn.strDestinationFile, "codec_name,duration,bit_rate").Split(","c)
    End Function

    <Fact>
    Public Sub ProcessWritesACbrWma()
        Dim wma() As String = Process(LoadAddIn("addinsselriria.dll"))
        Assert.Equal("wmav2", wma(0))
        ' The source lasts one second, and the range allows small variation in the probed
        ' duration.
        Assert.InRange(CDbl(wma(1)), 0.9, 1.2)
        ' With no config changes, the encode is expected at 128000 bps constant bitrate.
        Assert.Equal("128000", wma(2))
    End Sub

    <Fact>
    Public Sub ConfigSavedVbrQualityShapesTheEncode()
        Dim addIn As IPlugin = LoadAddIn("addinsselriria.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        CType(Child(config, "optWMAVBR"), RadioButton).Checked = True
        Child(config, "cmbVBR_Bitrates").Text = "90% - ~ 295 kbps"
        Click(config, "btnOK")
        Dim wma() As String = Process(addIn)
        Assert.Equal("wmav2", wma(0))
        ' The probed bitrate must exceed the 128000 default, which shows the saved VBR choice
        ' reached the encoder.
        Assert.True(CInt(wma(2)) > 128000)
    End Sub

    <Fact>
    Public Sub ConfigListsTheRatesForTheFormatAndSavesTheChoices()
        Dim addIn As IPlugin = LoadAddIn("addinsselriria.dll")
        addIn.ShowConfig()
        Dim config As Form = OpenForm("config")
        ' The lambda reads the items again on each call, so later asserts see the list after it is
        ' refilled.
        Dim rates = Function() CType(Child(config, "cmbCBR_Bitrates"), ComboBox).Items.Cast(Of Integer)()
        ' With the default 44100 Hz stereo, the list must equal the rates BASS reports for that
        ' format.
        Assert.Equal(BassWma.BASS_WMA_EncodeGetRates(44100, 2, 0), rates())
        Assert.Equal("128000", Child(config, "cmbCBR_Bitrates").Text)
        CType(Child(config, "optMono"), RadioButton).Checked = True
        Assert.Equal(BassWma.BASS_WMA_EncodeGetRates(44100, 1, 0), rates())
        CType(Child(config, "cmbWMAFrequency"), ComboBox).SelectedItem = "22050"
        Assert.Equal(BassWma.BASS_WMA_EncodeGetRates(22050, 1, 0), rates())
        Child(config, "cmbCBR_Bitrates").Text = "32000"
        Click(config, "btnOK")
        Assert.False(config.Visible)

        addIn.ShowConfig()
        config = OpenForm("config")
        ' Reopening the form must show the frequency, channel mode and bitrate saved by btnOK.
        Assert.Equal({"22050", "True", "32000"}, {Child(config, "cmbWMAFrequency").Text, CType(Child(config, "optMono"), RadioButton).Checked.ToString(), Child(config, "cmbCBR_Bitrates").Text})
        Click(config, "btnCancel")
    End Sub

    <Fact>
    Public Sub ASourceThatCannotBeReadReturnsFalseAndFreesBass()
        Dim addIn As IPlugin = LoadAddIn("addinsselriria.dll")
        Dim folder As String = NewFolder()
        addIn.strSourceFile = Path.Combine(folder, "missing.wav")
        addIn.strDestinationFile = Path.Combine(folder, "a song.wma")
        Assert.False(addIn.processFile())
        Assert.False(IO.File.Exists(addIn.strDestinationFile))
        ' The same add-in must still encode after the failed run.
        Assert.Equal("wmav2", Process(addIn)(0))
    End Sub

End Class
