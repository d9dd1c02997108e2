Imports AddIns.Interfaces
Imports Xunit

''' <summary>
''' What every add-in offers the host: its description and its About box.
''' </summary>
Public Class FormatAddInTests

    <Theory>
    <InlineData("als", "CALRIRO GT MP4 Lossloss (ALS) Addin", "format", "MP4 Lossless Codec (ALS)")>
    <InlineData("tta", "GermaniX Transcoder TTA AddIn", "format", "True Lossless Audio (TTA)")>
    <InlineData("pac", "PelraVex Transcoder LPAC AddIn", "format", "LPAC Lossless Audio Codec (PAC)")>
    <InlineData("mp3", "PelraVex Transcoder MP3 AddIn", "format", "MPEG-1 Audio Layer 3 (MP3)")>
    <InlineData("wma", "PelraVex Transcoder WMA AddIn", "format", "Windows Media Audio (WMA)")>
    <InlineData("Mini Player Plugin", "Mini Player Plugin", "process", "Mini Player Plugin")>
    <InlineData("flac", "GermaniX Transcoder FLAC AddIn", "format", "Free Lossless Audio Codec (FLAC)")>
    <InlineData("aac", "PelraVex Transcoder AAC/MP3 AddIn", "format", "Advanced Audio Coding (AAC)")>
    <InlineData("ogg", "GermaniX Transcoder OGG Vorbis AddIn", "format", "Ogg Vorbis Audio (OGG)")>
    <InlineData("mp2", "PelraVex Transcoder MP2 AddIn", "format", "MPEG-1 Audio Layer 2 (MP2)")>
    <InlineData("mpc", "GermaniX Transcoder MusePack AddIn", "format", "MusePack Audio (MPC)")>
    <InlineData("ape", "PelraVex Transcoder Monkeys Audio AddIn", "format", "Monkeys Lossless Audio (APE)")>
    <InlineData("tak", "PelraVex Transcoder TAK AddIn", "format", "Tom's Lossless Audio (TAK)")>
    Public Sub Info(ByVal suffix As String, ByVal name As String, ByVal type As String, ByVal formatLong As String)
        Dim addIn As IPlugin = LoadAddIn(suffix)
        Assert.Equal(New String() {name, type, suffix, formatLong},
                     New String() {addIn.Name, addIn.TypeOfAddIn(), addIn.GetSuffix(), addIn.GetFormatLong()})
    End Sub

    <Theory>
    <InlineData("als", "GermaniX Transcoder MP4 Lossless Addin")>
    <InlineData("tta", "GermaniX Transcoder TTA Addin")>
    <InlineData("pac", "PelraVex Transcoder LPAC Addin")>
    <InlineData("mp3", "PelraVex Transcoder MP3 Addin")>
    <InlineData("wma", "PelraVex Transcoder WMA Addin")>
    <InlineData("Mini Player Plugin", "PelraVex Transcoder Mini Player Plugin")>
    <InlineData("flac", "GermaniX Transcoder FLAC Addin")>
    <InlineData("aac", "PelraVex Transcoder AAC/MP4 Addin")>
    <InlineData("ogg", "GermaniX Transcoder OGG Vorbis Addin")>
    <InlineData("mp2", "PelraVex Transcoder MP2 Addin")>
    <InlineData("mpc", "GermaniX Transcoder MusePack Addin")>
    <InlineData("ape", "PelraVex Transcoder Monekys Audio Addin")>
    <InlineData("tak", "PelraVex Transcoder TAK Addin")>
    Public Sub About(ByVal suffix As String, ByVal title As String)
        Dim addIn As IPlugin = LoadAddIn(suffix)
        Dim text As String = MessageBoxes(AddressOf addIn.About).Single()
        Assert.StartsWith(title & vbLf, text)
        Assert.Contains("All rights reserved", text)
    End Sub

End Class
