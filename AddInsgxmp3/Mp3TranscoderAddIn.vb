' Provides an MP3 output format to a host through the plugin interface. The host sets the source
' and destination paths and then calls processFile. processFile runs the encoder executable in the
' application's Encoder folder, passing it switches built from saved settings. CreateMP3Rule turns
' the channel mode and bitrate settings into those switches, so changes made through the config
' form apply to the next conversion. Success is judged only by whether the destination file exists
' afterwards.
Imports Un4seen.Bass
Imports AddIns.Interfaces

Public Class Mp3TranscoderAddIn
    Implements IPlugin
    Private objHost As IHost
    ''' <summary>
    ''' The host sets these paths before processFile. Both are wrapped in quotes on the command
    ''' line, so they may contain spaces.
    ''' </summary>
    Private sFile As String
    Private dFile As String

    Public Sub Initialize(ByVal Host As IHost) Implements IPlugin.Initialize
        objHost = Host
        ' Lizensierung
        BassNet.Registration("registered.user@example.com", "YOUR-BASS-REGISTRATION-KEY")
    End Sub

    Public Function TypeOfAddIn() As String Implements IPlugin.TypeOfAddIn
        Return "format"
    End Function

    Public ReadOnly Property Name As String Implements IPlugin.Name
        Get
            Return "PelraVex Transcoder MP3 AddIn"
        End Get
    End Property

    Public Property strSourceFile() As String Implements IPlugin.strSourceFile
        Get
            Return sFile
        End Get
        Set(ByVal Value As String)
            sFile = Value
        End Set
    End Property

    Public Property strDestinationFile() As String Implements IPlugin.strDestinationFile
        Get
            Return dFile
        End Get
        Set(ByVal Value As String)
            dFile = Value
        End Set
    End Property


    ''' <summary>
    ''' The encoder runs hidden, and the True argument makes Shell wait for it to exit, so the file
    ''' check below happens after encoding has finished.
    ''' </summary>
    Public Function processFile() As Boolean Implements IPlugin.processFile
        On Error GoTo 0
        Dim sParMP3 As String = My.Application.Info.DirectoryPath

        sParMP3 = sParMP3 & "\Encoder\lame.exe " & CreateMP3Rule() _
                  & " """ & sFile & """ """ & dFile & """"
        Shell(sParMP3, AppWinStyle.Hide, True)


        Return (IO.File.Exists(dFile))
    End Function

    ''' <summary>
    ''' The extension is returned without a leading dot.
    ''' </summary>
    Public Function GetSuffix() As String Implements IPlugin.GetSuffix
        Return "mp3"
    End Function

    Public Sub ShowConfig() Implements IPlugin.ShowConfig
        Dim frmConfig As New config
        frmConfig.Show()
    End Sub

    Public Sub About() Implements IPlugin.About
        Dim strText As String = "PelraVex Transcoder MP3 Addin" & vbLf
        strText = strText & "(C) 2007 by Telvidor Welmetra" & vbLf
        strText = strText & "All rights reserved" & vbLf
        MsgBox(strText, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements IPlugin.GetFormatLong
        Return "MPEG-1 Audio Layer 3 (MP3)"
    End Function

    Private Function CreateMP3Rule() As String
        Dim sResult As String = ""

        ' Channels
        Select Case My.Settings.MP3_Channels
            ' Channel settings 0 to 3 select the m, s, j or f mode letter. Any other value adds no
            ' mode switch.
            Case 0
                sResult = sResult & " -m m "
            Case 1
                sResult = sResult & " -m s "
            Case 2
                sResult = sResult & " -m j "
            Case 3
                sResult = sResult & " -m f "
        End Select

        ' Variable Bitrate Encoding
        If My.Settings.MP3_VBR = True Then
            ' The VBR, CBR and ABR flags are checked independently. If more than one is set, all
            ' their switches are appended in this order.
            sResult = sResult & " -v -b " & My.Settings.MP3_VBRBitrate & " -V " & _
                    My.Settings.MP3_VBRQuality & " "
        End If

        ' Constant Bitrate Encoding
        If My.Settings.MP3_CBR = True Then
            sResult = sResult & " -b " & My.Settings.MP3_CBRBitrate & " -q " & _
                    My.Settings.MP3_CBRQuality & " --cbr "
        End If

        ' average Bitrate Encoding
        If My.Settings.MP3_ABR = True Then
            sResult = sResult & " --abr " & My.Settings.MP3_ABRBitrate & " "
        End If

        ' Each fragment carries its own surrounding spaces. For example, channel 1 with only CBR
        ' at bitrate 128 and quality 2 gives " -m s  -b 128 -q 2 --cbr ".
        Return (sResult)
    End Function
End Class
