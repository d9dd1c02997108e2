' Converts the file named by strSourceFile to FLAC at strDestinationFile by running the bundled
' flac encoder, with options read from the saved settings. The host sets both paths, which are
' only stored in sFile and dFile, before calling processFile, which reads those fields directly.
' processFile builds the command line from CreateFlacRules, waits for the encoder to exit and
' reports success by whether the destination exists.
Imports AddIns.Interfaces

''' <summary>
''' Encodes strSourceFile to FLAC at strDestinationFile with Encoder\flac.exe, using the options
''' that the config dialog saved.
''' </summary>
Public Class FlacEncoderAddIn
    Implements IPlugin

    Private objHost As IHost
    Private sFile As String
    Private dFile As String

    Public Sub Initialize(ByVal Host As IHost) Implements IPlugin.Initialize
        objHost = Host
    End Sub

    Public Function TypeOfAddIn() As String Implements IPlugin.TypeOfAddIn
        Return "format"
    End Function

    Public ReadOnly Property Name() As String Implements IPlugin.Name
        Get
            Return "GermaniX Transcoder FLAC AddIn"
        End Get
    End Property

    Public Property strSourceFile() As String Implements IPlugin.strSourceFile
        Get
            Return sFile
        End Get
        Set(ByVal value As String)
            sFile = value
        End Set
    End Property

    Public Property strDestinationFile() As String Implements IPlugin.strDestinationFile
        Get
            Return dFile
        End Get
        Set(ByVal value As String)
            dFile = value
        End Set
    End Property

    Public Function processFile() As Boolean Implements IPlugin.processFile
        Dim cmd As String

        ' The source and destination are quoted so paths with spaces stay single arguments; with
        ' the default settings the command is flac.exe, then " -f -5 ", then the quoted source,
        ' then -o and the quoted destination.
        cmd = My.Application.Info.DirectoryPath & "\Encoder\flac.exe " & CreateFlacRules() & _
              " """ & sFile & """ -o """ & dFile & """"
        ' Passing True waits until flac exits, so the existence check below sees the finished
        ' output; the window is hidden.
        Shell(cmd, AppWinStyle.Hide, True)
        ' The encoder's exit code is not read here; the result depends only on whether the
        ' destination file exists.
        Return IO.File.Exists(dFile)
    End Function

    Public Function GetSuffix() As String Implements IPlugin.GetSuffix
        Return "flac"
    End Function

    Public Sub ShowConfig() Implements IPlugin.ShowConfig
        ' The dialog is modeless; settings change only on Save.
        Dim frmConfig As New config
        frmConfig.Show()
    End Sub

    Public Sub About() Implements IPlugin.About
        Dim str As String
        str = "GermaniX Transcoder FLAC Addin" & vbLf
        str = str & "(C) 2007" & vbLf
        str = str & "All rights reserved" & vbLf
        MsgBox(str, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements IPlugin.GetFormatLong
        Return "Free Lossless Audio Codec (FLAC)"
    End Function

    ''' <summary>
    ''' -f overwrites the destination, the compression level follows as -0 to -8, then one flag
    ''' for each option checked in the config dialog. The defaults give " -f -5 ".
    ''' </summary>
    Private Function CreateFlacRules() As String
        ' For example, a saved compression of 8 gives " -f -8 ". Each flag is padded with spaces,
        ' so the doubled spaces between flags only separate arguments.
        Dim rules As String = " -f -" & My.Settings.FLACCompression & " "

        If My.Settings.FLAC_Verify Then
            rules = rules & " -V "
        End If

        If My.Settings.FLAC_Exhaustive Then
            rules = rules & " -e "
        End If

        If My.Settings.FLAC_Adaptive Then
            rules = rules & " -M "
        End If

        If My.Settings.FLAC_TryModSide Then
            rules = rules & " -m "
        End If

        If My.Settings.FLAC_ReplayGain Then
            rules = rules & " --replay-gain "
        End If

        If My.Settings.FLAC_NonSubSetFiles Then
            rules = rules & " --lax "
        End If

        Return rules
    End Function

End Class
