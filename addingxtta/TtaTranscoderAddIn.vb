' Wraps a command-line audio encoder as a format plug-in for a host program. The host sets the
' source and destination paths and then calls processFile. processFile builds a quoted command
' line, runs the encoder hidden and waits for it to finish. The other members return fixed
' identifying strings or show fixed message boxes.
Imports AddIns.Interfaces

Public Class TtaTranscoderAddIn
#Region "Variables"
    Implements AddIns.Interfaces.IPlugin

    Private objHost As IHost

    Private sFile As String
    Private dFile As String
#End Region
#Region "Init"
    Sub Initialize(ByVal Host As IHost) Implements IPlugin.Initialize
        objHost = Host
    End Sub
    Function TypeOfAddIn() As String Implements IPlugin.TypeOfAddIn
        TypeOfAddIn = "format"
    End Function
    Public ReadOnly Property Name() As String Implements IPlugin.Name
        Get
            Name = "GermaniX Transcoder TTA AddIn"
        End Get
    End Property
#End Region
#Region "Properties"
    Public Property strSourceFile() As String Implements IPlugin.strSourceFile
        Get
            strSourceFile = sFile
        End Get
        Set(ByVal Value As String)
            sFile = Value
        End Set
    End Property
    Public Property strDestinationFile() As String Implements IPlugin.strDestinationFile
        Get
            strDestinationFile = dFile
        End Get
        Set(ByVal Value As String)
            dFile = Value
        End Set
    End Property
#End Region
#Region "Methods"
    Public Function processFile() As Boolean Implements IPlugin.processFile
        Dim strEncodeparams As String

        ' The encoder is looked up in an Encoder folder beside the running application's
        ' executable.
        strEncodeparams = My.Application.Info.DirectoryPath + "\Encoder\ttaenc.exe "

        strEncodeparams = strEncodeparams + " -e " + QuoteArgument(sFile) + " -o " + QuoteArgument(dFile)

        ' Wait is True, so this call blocks until the encoder exits, and its exit code is not
        ' read.
        Call Shell(strEncodeparams, AppWinStyle.Hide, True)

        ' Success is judged only by whether the destination file exists after the run.
        processFile = IO.File.Exists(dFile)

    End Function
    ''' <summary>
    ''' Quotes one argument under the usual Windows command-line parsing rules. A run of backslashes
    ''' is held back until the next character shows whether it precedes a quote. Before a quote the
    ''' run is doubled plus one escaping backslash, so a\"b becomes "a\\\"b". A trailing run is
    ''' doubled so it cannot escape the closing quote, so C:\dir\ becomes "C:\dir\\". Nothing
    ''' becomes "".
    ''' </summary>
    Private Shared Function QuoteArgument(ByVal value As String) As String
        If value Is Nothing Then value = ""
        Dim sb As New System.Text.StringBuilder()
        Dim backslashes As Integer = 0
        sb.Append(ControlChars.Quote)
        For Each c As Char In value
            If c = "\"c Then
                backslashes += 1
            ElseIf c = ControlChars.Quote Then
                sb.Append("\"c, backslashes * 2 + 1)
                sb.Append(c)
                backslashes = 0
            Else
                sb.Append("\"c, backslashes)
                sb.Append(c)
                backslashes = 0
            End If
        Next
        sb.Append("\"c, backslashes * 2)
        sb.Append(ControlChars.Quote)
        Return sb.ToString()
    End Function
    Function GetSuffix() As String Implements IPlugin.GetSuffix
        ' Returned without a leading dot.
        GetSuffix = "tta"
    End Function
    Public Sub ShowConfig() Implements IPlugin.ShowConfig
        MsgBox("No config possible.", MsgBoxStyle.Information, "Info")
    End Sub
    Public Sub About() Implements IPlugin.About
        Dim strMsgBody As String

        strMsgBody = "GermaniX Transcoder TTA Addin" + vbLf
        strMsgBody = strMsgBody + "(C) 2007 by Jan Beispiel" + vbLf
        strMsgBody = strMsgBody + "All rights reserved" + vbLf

        MsgBox(strMsgBody, MsgBoxStyle.Information, "About")
    End Sub
    Public Function GetFormatLong() As String Implements IPlugin.GetFormatLong
        GetFormatLong = "True Lossless Audio (TTA)"
    End Function
#End Region
End Class
