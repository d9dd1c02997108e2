Imports AddIns.Interfaces
Imports Xunit

''' <summary>
''' What every add-in offers the host: its description, printed by the example host, its About box,
''' and a False result when its encoder wrote no file.
''' </summary>
Public Class FormatAddInTests

    ''' <summary>
    ''' Info runs the host's info command for each add-in and expects exactly four printed lines in
    ''' this order: name, add-in type, suffix and long format name. The player row is the only one
    ''' typed "process", and its suffix and long name both repeat its name.
    ''' </summary>
    <Theory>
    <InlineData("addinsmfals.dll", "als", "CALRIRO GT MP4 Lossloss (ALS) Addin", "format", "MP4 Lossless Codec (ALS)")>
    <InlineData("addingxtta.dll", "tta", "GermaniX Transcoder TTA AddIn", "format", "True Lossless Audio (TTA)")>
    <InlineData("addinsgxlpac.dll", "pac", "PelraVex Transcoder LPAC AddIn", "format", "LPAC Lossless Audio Codec (PAC)")>
    <InlineData("AddInsgxmp3.dll", "mp3", "PelraVex Transcoder MP3 AddIn", "format", "MPEG-1 Audio Layer 3 (MP3)")>
    <InlineData("addinsselriria.dll", "wma", "PelraVex Transcoder WMA AddIn", "format", "Windows Media Audio (WMA)")>
    <InlineData("addinsminiplayer.dll", "Mini Player Plugin", "Mini Player Plugin", "process", "Mini Player Plugin")>
    <InlineData("Addnsgxflac.dll", "flac", "GermaniX Transcoder FLAC AddIn", "format", "Free Lossless Audio Codec (FLAC)")>
    <InlineData("addinsAac.dll", "aac", "PelraVex Transcoder AAC/MP3 AddIn", "format", "Advanced Audio Coding (AAC)")>
    <InlineData("addingxogg.dll", "ogg", "GermaniX Transcoder OGG Vorbis AddIn", "format", "Ogg Vorbis Audio (OGG)")>
    <InlineData("appMp2Transcoder.dll", "mp2", "PelraVex Transcoder MP2 AddIn", "format", "MPEG-1 Audio Layer 2 (MP2)")>
    <InlineData("addinMusePack.dll", "mpc", "GermaniX Transcoder MusePack AddIn", "format", "MusePack Audio (MPC)")>
    <InlineData("Addinsgxmonkey.dll", "ape", "PelraVex Transcoder Monkeys Audio AddIn", "format", "Monkeys Lossless Audio (APE)")>
    <InlineData("Addinsgxtak.dll", "tak", "PelraVex Transcoder TAK AddIn", "format", "Tom's Lossless Audio (TAK)")>
    Public Sub Info(ByVal dll As String, ByVal suffix As String, ByVal name As String, ByVal type As String, ByVal formatLong As String)
        ' Assert.Equal compares the arrays element by element, so an extra, missing or reordered
        ' line fails the row; HostOutput has already dropped empty lines, so blank output lines do
        ' not count.
        Assert.Equal({"Name: " & name, "TypeOfAddIn: " & type, "GetSuffix: " & suffix, "GetFormatLong: " & formatLong},
                     HostOutput(dll, "info"))
    End Sub

    ''' <summary>
    ''' About calls each add-in's About directly and captures its message box. Only the first line,
    ''' the title ending in a bare line feed, is pinned exactly; the rest of the text need only
    ''' contain the rights line.
    ''' </summary>
    <Theory>
    <InlineData("addinsmfals.dll", "GermaniX Transcoder MP4 Lossless Addin")>
    <InlineData("addingxtta.dll", "GermaniX Transcoder TTA Addin")>
    <InlineData("addinsgxlpac.dll", "PelraVex Transcoder LPAC Addin")>
    <InlineData("AddInsgxmp3.dll", "PelraVex Transcoder MP3 Addin")>
    <InlineData("addinsselriria.dll", "PelraVex Transcoder WMA Addin")>
    <InlineData("addinsminiplayer.dll", "PelraVex Transcoder Mini Player Plugin")>
    <InlineData("Addnsgxflac.dll", "GermaniX Transcoder FLAC Addin")>
    <InlineData("addinsAac.dll", "PelraVex Transcoder AAC/MP4 Addin")>
    <InlineData("addingxogg.dll", "GermaniX Transcoder OGG Vorbis Addin")>
    <InlineData("appMp2Transcoder.dll", "PelraVex Transcoder MP2 Addin")>
    <InlineData("addinMusePack.dll", "GermaniX Transcoder MusePack Addin")>
    <InlineData("Addinsgxmonkey.dll", "PelraVex Transcoder Monekys Audio Addin")>
    <InlineData("Addinsgxtak.dll", "PelraVex Transcoder TAK Addin")>
    Public Sub About(ByVal dll As String, ByVal title As String)
        Dim addIn As IPlugin = LoadAddIn(dll)
        ' Single() fails when About shows no box or more than one. MessageBoxes closes the box
        ' from its timer, so the call returns.
        Dim text As String = MessageBoxes(AddressOf addIn.About).Single()
        ' The title must be followed by vbLf, not vbCrLf.
        Assert.StartsWith(title & vbLf, text)
        Assert.Contains("All rights reserved", text)
    End Sub

    ''' <summary>
    ''' The encoder writes nothing when the source cannot be read, and processFile says so.
    ''' </summary>
    <Theory>
    <InlineData("addinsmfals.dll", "als")>
    <InlineData("addinsAac.dll", "aac")>
    <InlineData("Addnsgxflac.dll", "flac")>
    <InlineData("addingxtta.dll", "tta")>
    <InlineData("addinsgxlpac.dll", "pac")>
    <InlineData("AddInsgxmp3.dll", "mp3")>
    <InlineData("addingxogg.dll", "ogg")>
    <InlineData("addinMusePack.dll", "mpc")>
    <InlineData("Addinsgxmonkey.dll", "ape")>
    <InlineData("appMp2Transcoder.dll", "mp2")>
    Public Sub ProcessReturnsFalseWhenTheEncoderWritesNoFile(ByVal dll As String, ByVal suffix As String)
        ' A fresh folder guarantees that missing.wav does not exist and that no destination file
        ' is left over from another run.
        Dim folder As String = NewFolder()
        Dim addIn As IPlugin = LoadAddIn(dll)
        addIn.strSourceFile = IO.Path.Combine(folder, "missing.wav")
        addIn.strDestinationFile = IO.Path.Combine(folder, "a song." & suffix)
        ' Both checks together tie a False result to the absence of the output file; the
        ' destination name holds a space, as in the other encoding tests.
        Assert.False(addIn.processFile())
        Assert.False(IO.File.Exists(addIn.strDestinationFile))
    End Sub

End Class
