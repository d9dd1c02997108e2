''' <summary>
''' Lets the host convert a file by running the FLAC command-line encoder. The host sets the source
''' and destination paths through the two properties, then calls processFile. processFile builds a
''' command line to flac.exe in the Encoder folder under the application directory and runs it
''' hidden. It waits for the encoder to finish and treats the call as successful only if the
''' destination file then exists. The add-in reports "pac" as its output suffix, and ShowConfig
''' opens the config form.
''' </summary>
Public Class LpacAddIn
    Implements AddIns.Interfaces.IPlugin

    Private objHost As AddIns.Interfaces.IHost
    ''' <summary>
    ''' Backing fields for strSourceFile and strDestinationFile, read directly by processFile.
    ''' </summary>
    Private sFile As String, dFile As String

    Public Sub Initialize(ByVal Host As AddIns.Interfaces.IHost) Implements AddIns.Interfaces.IPlugin.Initialize
        objHost = Host
    End Sub

    Public Function TypeOfAddIn() As String Implements AddIns.Interfaces.IPlugin.TypeOfAddIn
        Return "format"
    End Function

    Public ReadOnly Property Name() As String Implements AddIns.Interfaces.IPlugin.Name
        Get
            Return "PelraVex Transcoder LPAC AddIn"
        End Get
    End Property

    Public Property strSourceFile() As String Implements AddIns.Interfaces.IPlugin.strSourceFile
        Get
            Return sFile
        End Get
        Set(ByVal Value As String)
            sFile = Value
        End Set
    End Property

    Public Property strDestinationFile() As String Implements AddIns.Interfaces.IPlugin.strDestinationFile
        Get
            Return dFile
        End Get
        Set(ByVal Value As String)
            dFile = Value
        End Set
    End Property

    Public Function processFile() As Boolean Implements AddIns.Interfaces.IPlugin.processFile
        ' Any runtime error, such as flac.exe not being found, jumps to the handler and yields
        ' False instead of raising.
        On Error GoTo shellErrorHandler
        Dim encoder, pEXEFile As String
        pEXEFile = My.Application.Info.DirectoryPath
        ' In flac, -s means silent, -f lets it overwrite an existing output, and -o names the
        ' output. Both paths are quoted so paths with spaces stay single arguments.
        encoder = pEXEFile + "\Encoder\" + "flac.exe" + " -s -f " + CreateFlacRules() + " " + ControlChars.Quote + sFile + ControlChars.Quote + " -o " + ControlChars.Quote + dFile + ControlChars.Quote

        ' Wait is True, so this call blocks until the encoder exits and the existence check runs
        ' only afterwards.
        Shell(encoder, AppWinStyle.Hide, True)
        Return (IO.File.Exists(dFile))

shellErrorHandler:
        Return (False)

    End Function

    Public Function GetSuffix() As String Implements AddIns.Interfaces.IPlugin.GetSuffix
        Return "pac"
    End Function

    Public Sub ShowConfig() Implements AddIns.Interfaces.IPlugin.ShowConfig
        Dim cnfg As New config()
        cnfg.Show()
    End Sub

    Public Sub About() Implements AddIns.Interfaces.IPlugin.About
        Dim sReadMe As String
        sReadMe = "PelraVex Transcoder LPAC Addin" & vbLf
        sReadMe = sReadMe & "(C) 2007 by John Sample" & vbLf
        sReadMe = sReadMe & "All rights reserved" & vbLf
        MsgBox(sReadMe, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements AddIns.Interfaces.IPlugin.GetFormatLong
        Return "LPAC Lossless Audio Codec (PAC)"
    End Function

    ''' <summary>
    ''' Adds extra encoder switches between -f and the source path. An empty result only leaves an
    ''' extra space in the command line.
    ''' </summary>
    Private Function CreateFlacRules() As String
        Return ""

    End Function

End Class
