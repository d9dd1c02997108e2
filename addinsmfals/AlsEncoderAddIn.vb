''' <summary>
''' Connects an ALS lossless audio encoder to a host that loads format add-ins through the IPlugin
''' interface. The host sets the source and destination paths through the two properties, then calls
''' processFile. processFile builds a command line from the saved user settings with CreateALSRules
''' and runs the encoder from the application's Encoder folder in a hidden window. Success is judged
''' only by whether the destination file exists afterwards. The options are shared with the config
''' form through My.Settings, so anything saved there applies to the next encode.
''' </summary>
Public Class AlsEncoderAddIn
    Implements AddIns.Interfaces.IPlugin
    Dim objHost As AddIns.Interfaces.IHost
    Dim sFile As String
    Dim dFile As String

    Public Sub Initialize(ByVal Host As AddIns.Interfaces.IHost) Implements AddIns.Interfaces.IPlugin.Initialize
        objHost = Host
    End Sub

    Public Function TypeOfAddIn() As String Implements AddIns.Interfaces.IPlugin.TypeOfAddIn
        Return "format"
    End Function

    Public ReadOnly Property Name() As String Implements AddIns.Interfaces.IPlugin.Name
        Get
            Return "CALRIRO GT MP4 Lossloss (ALS) Addin"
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
        Dim cmd As String

        Dim encoderpath As String = My.Application.Info.DirectoryPath & "\Encoder\mp4als.exe"

        cmd = My.Application.Info.DirectoryPath & "\Encoder\mp4als.exe "

        ' Both paths are wrapped in double quotes so that paths containing spaces reach the
        ' encoder as single arguments, in the order options, source, destination.
        cmd = cmd & CreateALSRules() & " """ & sFile & """ """ & dFile & """"
        ' Waiting for the encoder to exit ensures the existence check below sees finished output
        ' rather than a file still being written.
        Shell(cmd, AppWinStyle.Hide, True)
        ' The encoder's exit code is not read.
        Return IO.File.Exists(dFile)
    End Function

    Public Function GetSuffix() As String Implements AddIns.Interfaces.IPlugin.GetSuffix
        ' The suffix is returned without a leading dot.
        Return "als"
    End Function

    Public Sub ShowConfig() Implements AddIns.Interfaces.IPlugin.ShowConfig
        ' Each call opens a new non-modal form, and settings change only when OK is pressed there.
        Dim config As New config
        config.Show()

    End Sub

    Public Sub About() Implements AddIns.Interfaces.IPlugin.About
        Dim str As String
        str = "GermaniX Transcoder MP4 Lossless Addin" & vbLf
        str = str & "Version : " & My.Application.Info.Version.ToString & vbLf
        str = str & "(C) 2007 by Telsaro Quadalio" & vbLf & vbLf
        str = str & "All rights reserved" & vbLf
        MsgBox(str, vbInformation, "Info")

    End Sub

    Public Function GetFormatLong() As String Implements AddIns.Interfaces.IPlugin.GetFormatLong
        Return "MP4 Lossless Codec (ALS)"
    End Function


    ''' <summary>
    ''' For example, APO and LTP on, ISC off, prediction order 10 and "Medium" produce " -v  -a  -p
    ''' -o10 -z2 ".
    ''' </summary>
    Private Function CreateALSRules() As String
        Dim res As String = " -v "

        If My.Settings.ALS_APO Then
            res = res & " -a "
        End If

        If My.Settings.ALS_ISC Then
            res = res & " -i "
        End If

        If My.Settings.ALS_LTP Then
            res = res & " -p "
        End If

        ' The order value follows -o with no space, so 20 becomes "-o20".
        res = res & "-o" & My.Settings.ALS_PO

        ' Only the exact texts Quick, Medium and Best add a -z option; any other text adds none.
        If My.Settings.ALS_RLSMLS = "Quick" Then
            res = res & " -z1 "
        End If

        If My.Settings.ALS_RLSMLS = "Medium" Then
            res = res & " -z2 "
        End If

        If My.Settings.ALS_RLSMLS = "Best" Then
            res = res & " -z3 "
        End If

        Return res
    End Function

End Class
