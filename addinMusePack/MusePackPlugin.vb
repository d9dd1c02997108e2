' Wraps a command-line MusePack encoder as a format add-in for a host program. The host passes
' itself to Initialize, sets the source and destination paths through the two properties, then
' calls processFile. processFile builds a command line for the encoder in the application's
' Encoder folder, picks quality flags from a saved setting, and runs it hidden. ShowConfig opens
' the form that edits that setting.
Imports AddIns.Interfaces
Public Class MusePackPlugin
    Implements AddIns.Interfaces.IPlugin
    ''' <summary>
    ''' Stored by Initialize but not read anywhere else in this class.
    ''' </summary>
    Private objHost As AddIns.Interfaces.IHost
    ''' <summary>
    ''' The source and destination paths must both be set before processFile runs, because they go
    ''' straight onto the command line.
    ''' </summary>
    Private sFile As String
    Private dFile As String

    Public Sub Initialize(ByVal Host As AddIns.Interfaces.IHost) Implements AddIns.Interfaces.IPlugin.Initialize
        objHost = Host
    End Sub

    Public Function TypeOfAddIn() As String Implements AddIns.Interfaces.IPlugin.TypeOfAddIn
        Return "format"
    End Function

    Public ReadOnly Property Name() As String Implements AddIns.Interfaces.IPlugin.Name
        Get
            Return "GermaniX Transcoder MusePack AddIn"
        End Get
    End Property

    Public Property strSourceFile() As String Implements AddIns.Interfaces.IPlugin.strSourceFile
        Get
            Return sFile
        End Get
        Set(ByVal value As String)
            sFile = value
        End Set
    End Property

    Public Property strDestinationFile() As String Implements AddIns.Interfaces.IPlugin.strDestinationFile
        Get
            Return dFile
        End Get
        Set(ByVal value As String)
            dFile = value
        End Set
    End Property


    Public Function processFile() As Boolean Implements AddIns.Interfaces.IPlugin.processFile
        Dim appstring As String
        Dim options As String = ""

        appstring = My.Application.Info.DirectoryPath & "\Encoder\mppenc.exe "
        ' The Case texts must match exactly what the config form saves from its combo box. Any
        ' other value, including an empty one, leaves options empty, so the encoder runs with no
        ' quality flags.
        Select Case My.Settings.MPCCompression
            Case "thumb / low quality (58... 86 kbps)"
                options = "--xlevel --thumb"
            Case "radio / medium (112... 152 kbps)"
                options = "--xlevel --radio"
            Case "standard / high quality (142... 184 kbps)"
                options = "--xlevel --standard"
            Case "xtreme / extreme high quality (168... 212 kbps)"
                options = "--xlevel --extreme"
        End Select

        ' With the radio preset, a source of C:\a b.wav and a destination of C:\out.mpc, this
        ' produces mppenc.exe  --xlevel --radio "C:\a b.wav" "C:\out.mpc". The quotes keep paths
        ' that contain spaces as single arguments.
        appstring = appstring & " " & options & " " & """" & sFile & """" & " " & """" & dFile & """"
        ' Passing True for Wait blocks until the encoder exits, so the file check below sees its
        ' finished output.
        Shell(appstring, AppWinStyle.Hide, True)
        ' The encoder's exit code is not read: True means it wrote the destination file.
        Return IO.File.Exists(dFile)
    End Function

    ''' <summary>
    ''' The extension is returned without a leading dot.
    ''' </summary>
    Public Function GetSuffix() As String Implements AddIns.Interfaces.IPlugin.GetSuffix
        Return "mpc"
    End Function

    Public Sub ShowConfig() Implements AddIns.Interfaces.IPlugin.ShowConfig
        ' A new modeless form is created on each call.
        Dim frmConfig As New config
        frmConfig.Show()
    End Sub

    Public Sub About() Implements AddIns.Interfaces.IPlugin.About
        Dim strAbout As String

        strAbout = "GermaniX Transcoder MusePack Addin" & vbLf
        strAbout = strAbout & "(C) 2007 by Alex Sample" & vbLf
        strAbout = strAbout & "All rights reserved" & vbLf

        MsgBox(strAbout, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements AddIns.Interfaces.IPlugin.GetFormatLong
        Return "MusePack Audio (MPC)"
    End Function

    Private Function CreateOGGRule() As String
        Return ""
    End Function

End Class
