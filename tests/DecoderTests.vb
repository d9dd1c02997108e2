Imports System.IO
Imports gx_decoder
Imports Xunit

''' <summary>
''' Exercises the gx_decoder Decoder and clsDecoder on generated WAV files in this instance's
''' folder. Decode collects fProgress values into a list, writes "decoded &lt;name&gt;.wav" there
''' and asserts processFile succeeded, so callers check only content or progress. Tests cover the
''' byte-identical built-in path, Ogg decoding, formats handed to an external program, failure on
''' unwritable output or unknown extensions, the speech decoder's command line, and every listed
''' supported format.
''' </summary>
Public Class DecoderTests

    Private ReadOnly folder As String = NewFolder()

    Private Function Decode(ByVal source As String, ByVal progress As List(Of Integer)) As String
        Dim decoder As New Decoder()
        AddHandler decoder.fProgress, Sub(percent) progress.Add(percent)
        decoder.srcFile = source
        decoder.desFile = Path.Combine(folder, "decoded " & Path.GetFileName(source) & ".wav")
        Assert.True(decoder.processFile())
        Return decoder.desFile
    End Function

    ''' <summary>
    ''' ffmpeg reads a file by its content, so a WAV named .spx goes through the Speex branch.
    ''' </summary>
    <Theory>
    <InlineData(".wav")>
    <InlineData(".spx")>
    Public Sub ProcessFileTurnsAWavIntoTheSame16BitWav(ByVal extension As String)
        Dim source As String = MakeWav(Path.Combine(folder, "a song" & extension), 2, 22050, 1)
        Dim progress As New List(Of Integer)
        Dim decoded As String = Decode(source, progress)
        ' Byte equality means the output WAV matches the source, header included.
        Assert.Equal(IO.File.ReadAllBytes(source), IO.File.ReadAllBytes(decoded))
        Assert.Equal(100, progress.Last())
        ' Progress must end at 100, never decrease and be reported more than once.
        Assert.Equal(progress.OrderBy(Function(p) p), progress)
        Assert.True(progress.Count > 1)
    End Sub

    <Fact>
    Public Sub ProcessFileDecodesAnOggWithItsFormatAndLength()
        Dim wav As String = MakeWav(Path.Combine(folder, "a song.wav"), 1, 44100, 2)
        Dim ogg As String = Path.Combine(folder, "a song.ogg")
        ' oggenc runs quietly, and waiting for it ensures the Ogg exists before decoding starts.
        Process.Start("oggenc", "-Q """ & wav & """ -o """ & ogg & """").WaitForExit()
        Dim decoded As String = Decode(ogg, New List(Of Integer))
        Dim format() As String = Probe(decoded, "codec_name,sample_rate,channels,duration_ts").Split(","c)
        Assert.Equal({"pcm_s16le", "44100", "2"}, format.Take(3))
        ' The fourth field may fall up to 1% below 44100, so 43659 to 44100 passes.
        Assert.InRange(CInt(format(3)), 44100 * 0.99, 44100)
    End Sub

    ''' <summary>
    ''' The stand-ins of the external decoders write the WAV back unchanged.
    ''' </summary>
    <Theory>
    <InlineData(".tak", "takc.exe -d -wm0")>
    <InlineData(".als", "mp4als.exe -x")>
    <InlineData(".shn", "Shortn32.exe -x")>
    <InlineData(".rka", "rkau.exe")>
    <InlineData(".pac", Nothing)>
    Public Sub ProcessFileHandsExternalFormatsToTheirDecoders(ByVal extension As String, ByVal decoder As String)
        Dim source As String = MakeWav(Path.Combine(folder, "a song" & extension))
        Dim decoded As String = Nothing
        ' The recorded external command line is compared after decoding; for .tak it is takc.exe
        ' -d -wm0 followed by the source and output paths.
        Dim calls() As String = EncoderCalls(Sub() decoded = Decode(source, New List(Of Integer)))
        If decoder Is Nothing Then
            ' A .pac file goes through no external program yet must still produce identical bytes.
            Assert.Empty(calls)
        Else
            Assert.Equal(decoder.Split(" "c).Concat({source, decoded}), calls)
        End If
        Assert.Equal(IO.File.ReadAllBytes(source), IO.File.ReadAllBytes(decoded))
    End Sub

    <Theory>
    <InlineData(".tak")>
    <InlineData(".als")>
    <InlineData(".shn")>
    <InlineData(".rka")>
    <InlineData(".pac")>
    Public Sub ProcessFileReturnsFalseWhenTheExternalDecoderWritesNoFile(ByVal extension As String)
        Dim decoder As New Decoder()
        decoder.srcFile = MakeWav(Path.Combine(folder, "a song" & extension))
        ' The destination lies inside a folder that does not exist, so no output is written and
        ' processFile must return False.
        decoder.desFile = Path.Combine(folder, "missing folder", "out.wav")
        Assert.False(decoder.processFile())
    End Sub

    <Fact>
    Public Sub AnUnknownExtensionReturnsFalseAndLeavesTheDecoderUsable()
        Dim decoder As New Decoder()
        decoder.srcFile = MakeWav(Path.Combine(folder, "a song.xyz"))
        decoder.desFile = Path.Combine(folder, "out.wav")
        Assert.False(decoder.processFile())
        ' A failed unknown extension leaves no output file, and a later decode must still succeed.
        Assert.False(IO.File.Exists(decoder.desFile))
        Decode(MakeWav(Path.Combine(folder, "a song.wav")), New List(Of Integer))
    End Sub

    <Fact>
    Public Sub DecodeCliRunsTheSpeechDecoder()
        Dim decoder As New clsDecoder()
        decoder.InputFileName = MakeWav(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".spx"))
        decoder.OutputFileName = decoder.InputFileName & ".wav"
        Dim calls() As String = EncoderCalls(Sub() Assert.True(decoder.DecodeCLI("")))
        ' DecodeCLI runs gxSpeechEnc.exe with a single comma-joined argument starting D,PCM and
        ' carrying the input and output paths.
        Assert.Equal({"gxSpeechEnc.exe", "D,PCM," & decoder.InputFileName & "," & decoder.OutputFileName & ",0,0,0,0,0)"}, calls)
        Assert.True(IO.File.Exists(decoder.OutputFileName))
        ' An output path inside a missing folder makes DecodeCLI return False.
        decoder.OutputFileName = Path.Combine(folder, "missing folder", "out.wav")
        Assert.False(decoder.DecodeCLI(""))
    End Sub

    ''' <summary>
    ''' Each supported format decodes; ffmpeg and the external decoders' stand-ins take a WAV by any name.
    ''' </summary>
    <Fact>
    Public Sub VersionAndSupportedFormats()
        Assert.Equal(GetType(Decoder).Assembly.GetName().Version.ToString(), New Decoder().GetVersion())
        Dim formats() As String = New clsDecoder().GetDecoderSupportedFormats().Split(","c)
        ' The listed formats must include at least these nine extensions; any extras are also
        ' decoded by the loop below.
        Assert.Superset(New HashSet(Of String) From {".mp3", ".wav", ".ogg", ".flac", ".pac", ".shn", ".als", ".rka", ".tak"}, New HashSet(Of String)(formats))
        For Each extension As String In formats
            ' Decode asserts success, so every listed extension must decode a short WAV.
            Decode(MakeWav(Path.Combine(folder, "a song" & extension), 0.1), New List(Of Integer))
        Next
    End Sub

End Class
