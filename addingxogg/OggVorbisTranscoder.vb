' Converts an audio file to Ogg Vorbis by running oggenc.exe from an Encoder folder under the
' application directory, as a plugin the host drives through IPlugin. The host sets strSourceFile
' and strDestinationFile before calling processFile, which reads both to build the command line.
' CreateOGGRule turns saved settings into encoder switches, and success is judged by whether the
' destination file exists afterwards.
Imports System
Imports AddIns

Public Class OggVorbisTranscoder
    Implements AddIns.Interfaces.IPlugin

    Private objHost As Interfaces.IHost

    Public Sub Initialize(ByVal Host As Interfaces.IHost) Implements Interfaces.IPlugin.Initialize
        objHost = Host
    End Sub

    Public Function TypeOfAddIn() As String Implements Interfaces.IPlugin.TypeOfAddIn
        Return "format"
    End Function

    ReadOnly Property Name() As String Implements Interfaces.IPlugin.Name
        Get
            Return "GermaniX Transcoder OGG Vorbis AddIn"
        End Get
    End Property

    Private sFile As String
    Property strSourceFile() As String Implements Interfaces.IPlugin.strSourceFile
        Get
            Return sFile
        End Get
        Set(ByVal Value As String)
            sFile = Value
        End Set
    End Property

    Private dFile As String
    Property strDestinationFile() As String Implements Interfaces.IPlugin.strDestinationFile
        Get
            Return dFile
        End Get
        Set(ByVal Value As String)
            dFile = Value
        End Set
    End Property

    Public Function processFile() As Boolean Implements Interfaces.IPlugin.processFile
        Dim cmdline As String
        Dim fileShell As String
        ' Turns off any active error handler, so a failing Shell call raises to the caller rather
        ' than returning False.
        On Error GoTo 0

        fileShell = My.Application.Info.DirectoryPath
        ' Both paths are wrapped in double quotes so spaces survive; rate switches precede the
        ' input and -o names the output.
        cmdline = fileShell & "\Encoder\oggenc.exe " & CreateOGGRule() & " """ & sFile & """ -o """ & dFile & """"
        ' Waits for the hidden encoder process to exit, so the check below sees the finished file.
        Shell(cmdline, AppWinStyle.Hide, True)

        Return IO.File.Exists(dFile)
    End Function

    Public Function GetSuffix() As String Implements Interfaces.IPlugin.GetSuffix
        Return "ogg"
    End Function

    Public Sub ShowConfig() Implements Interfaces.IPlugin.ShowConfig
        Dim myDlg As New config()

        myDlg.Show()
    End Sub

    Public Sub About() Implements Interfaces.IPlugin.About
        Dim tmp As String
        tmp = "GermaniX Transcoder OGG Vorbis Addin" & vbLf
        tmp = tmp & "(C) 2007 by Jan Novak" & vbLf
        tmp = tmp & "All rights reserved" & vbLf
        MsgBox(tmp, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements Interfaces.IPlugin.GetFormatLong
        Return "Ogg Vorbis Audio (OGG)"
    End Function

    ''' <summary>
    ''' Each enabled setting appends its switches on its own, so several modes can be passed
    ''' together; with VBR on, min 96 and max 192 this yields " -m 96 -M 192 ", and with none on it
    ''' returns an empty string.
    ''' </summary>
    Private Function CreateOGGRule() As String
        Dim tmp As String

        tmp = ""

        If My.Settings.VBR Then
            tmp = tmp & " -m " & My.Settings.MinBitrate & " -M " & My.Settings.MaxBitrate & " "
        End If

        If My.Settings.CBR Then
            tmp = tmp & " -b " & My.Settings.Bitrate & " "
        End If

        If My.Settings.Quality Then
            tmp = tmp & " -q " & My.Settings.QualityBitrate & " "
        End If

        Return tmp
    End Function

End Class
