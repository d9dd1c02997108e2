' Wraps an external command-line encoder as a format add-in that turns a source audio file into an
' APE file. The host calls Initialize, sets strSourceFile and strDestinationFile, then calls
' processFile, which builds the encoder command from both paths and the compression level stored
' in application settings by the config form. GetSuffix, GetFormatLong, Name and TypeOfAddIn
' describe the format to the host.
Imports System
Imports System.Text
Imports AddIns.Interfaces

Public Class MonkeyAudioPlugin
    Implements IPlugin

    Private objHost As IHost

    Private sFile As String
    Private dFile As String

    Sub Initialize(ByVal Host As AddIns.Interfaces.IHost) _
      Implements AddIns.Interfaces.IPlugin.Initialize

        objHost = Host

    End Sub

    Public Function TypeOfAddIn() As String Implements IPlugin.TypeOfAddIn
        Return "format"
    End Function

    Public ReadOnly Property Name() As String Implements IPlugin.Name
        Get
            Return "PelraVex Transcoder Monkeys Audio AddIn"
        End Get
    End Property

    Public Property strSourceFile() As String Implements IPlugin.strSourceFile
        Get
            Return (sFile)
        End Get

        Set(ByVal strSourceFileA As String)
            sFile = strSourceFileA
        End Set
    End Property
    Public Property strDestinationFile() As String Implements IPlugin.strDestinationFile
        Get
            Return (dFile)

        End Get

        Set(ByVal strDestinationFileA As String)
            dFile = strDestinationFileA
        End Set
    End Property

    Public Function processFile() As Boolean Implements IPlugin.processFile
        Dim CommandLine As String

        ' Both paths are wrapped in double quotes so spaces survive, and the level is appended
        ' directly after -c with no space, so "High" gives ... -c3000.
        CommandLine = My.Application.Info.DirectoryPath + "\Encoder\mac.exe " & _
            """" & sFile & """" & " " & """" & dFile & """" & " -c" & CreateapeRules()

        Debug.Print(CommandLine)
        ' Runs the encoder hidden and waits for it to exit, so the file check below sees the
        ' finished output.
        Shell(CommandLine, AppWinStyle.Hide, True)

        ' Success is judged only by whether the destination file exists; the encoder's exit code
        ' is not read.
        Return IO.File.Exists(dFile)
    End Function

    Public Function GetSuffix() As String Implements IPlugin.GetSuffix
        Return "ape"
    End Function

    Public Sub ShowConfig() Implements IPlugin.ShowConfig
        Dim frmConfig1 As New config
        frmConfig1.Show()
    End Sub

    Public Sub About() Implements IPlugin.About
        Dim strAbout As String = "PelraVex Transcoder Monekys Audio Addin" & vbLf
        strAbout = strAbout + "(C) 2007 by Max Mustermann" & vbLf
        strAbout = strAbout + "All rights reserved" & vbLf
        MsgBox(strAbout, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements IPlugin.GetFormatLong
        Return "Monkeys Lossless Audio (APE)"
    End Function

    ''' <summary>
    ''' Maps the stored level name to the number passed after -c, converting the integer to text
    ''' implicitly; any unrecognised name falls back to 2000, the same as Normal.
    ''' </summary>
    Private Function CreateapeRules() As String
        Dim ChosenCompression As String
        Select Case My.Settings.MonkeyCompression
            Case "Fast"
                ChosenCompression = 1000
            Case "Normal"
                ChosenCompression = 2000
            Case "High"
                ChosenCompression = 3000
            Case "Extra High"
                ChosenCompression = 4000
            Case "Insane"
                ChosenCompression = 5000
            Case Else
                ChosenCompression = 2000
        End Select

        Return ChosenCompression

    End Function

End Class
