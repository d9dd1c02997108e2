' Wraps an external command-line AAC encoder as a host plugin. The host sets the source and
' destination paths, then calls processFile, which builds a command line from saved settings, runs
' the encoder hidden and waits for it. CreateMP4Rules both returns the encoder switches and
' rewrites the destination extension to match the chosen container, so the destination path read
' afterwards may differ from the one the host set.
Imports AddIns.Interfaces
Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn
Imports un4seen.Bass.AddOn.Aac
Public Class AacEncoderPlugin
    Implements IPlugin

    Dim objHost As IHost
    Dim sFile As String
    Dim dFile As String

    Public Sub Initialize(ByVal Host As Interfaces.IHost) Implements Interfaces.IPlugin.Initialize
        objHost = Host

        'Initialize Bass.Net for Extensions
        BassNet.Registration("user@mail.example", "YOUR_REGISTRATION_KEY")

    End Sub

    Public Function TypeOfAddIn() As String Implements Interfaces.IPlugin.TypeOfAddIn
        Return "format"
    End Function

    Public ReadOnly Property Name() As String Implements Interfaces.IPlugin.Name
        Get
            Return "PelraVex Transcoder AAC/MP3 AddIn"
        End Get
    End Property

    Public Property strSourceFile() As String Implements Interfaces.IPlugin.strSourceFile
        Get
            Return Me.sFile
        End Get
        Set(ByVal Value As String)
            Me.sFile = Value
        End Set
    End Property

    Public Property strDestinationFile() As String Implements Interfaces.IPlugin.strDestinationFile
        Get
            Return Me.dFile
        End Get
        Set(ByVal Value As String)
            Me.dFile = Value
        End Set
    End Property
    Public Function processFile() As Boolean Implements Interfaces.IPlugin.processFile

        ' Turns off any active error handler, so a failing Shell call raises to the caller instead
        ' of returning False.
        On Error GoTo 0
        Dim app As String = My.Application.Info.DirectoryPath & "\Encoder\faac.exe "

        Dim exec As String
        ' CreateMP4Rules is evaluated before dFile is concatenated, so the command and the
        ' existence check below both use the rewritten path; both paths are quoted so spaces in
        ' them survive.
        exec = app & CreateMP4Rules() & _
               " """ & sFile & """" & _
               " -o " & """" & dFile & """"

        ' Waits for the encoder to exit with its window hidden, so the existence check sees the
        ' finished output.
        Shell(exec, vbHide, True)

        ' Success means only that the output file exists afterwards; the encoder's exit status is
        ' not checked.
        Return IO.File.Exists(dFile)

    End Function

    Public Function GetSuffix() As String Implements Interfaces.IPlugin.GetSuffix
        Return "aac"
    End Function

    Public Sub ShowConfig() Implements Interfaces.IPlugin.ShowConfig
        Dim objSettings As New config
        objSettings.Show()
    End Sub

    Public Sub About() Implements Interfaces.IPlugin.About
        Dim sMsg As String
        sMsg = "PelraVex Transcoder AAC/MP4 Addin" & vbLf
        sMsg += "(C) 2007 by Jane Doe" & vbLf
        sMsg += "All rights reserved" & vbLf

        MsgBox(sMsg, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements Interfaces.IPlugin.GetFormatLong
        Return "Advanced Audio Coding (AAC)"
    End Function

    ''' <summary>
    ''' Fixed switches come first, then either an average bitrate (-b) or a quality value (-q), then
    ''' the container switches.
    ''' </summary>
    Private Function CreateMP4Rules() As String

        Dim strMP4Rules As String = ""

        strMP4Rules = strMP4Rules & " -P -X --tns "


        'Bitrate settings
        If My.Settings.FAAC_ABR = True Then
            strMP4Rules = strMP4Rules & " -b " & My.Settings.FAAC_ABRBitrate & " "
        Else
            strMP4Rules = strMP4Rules & " -q " & My.Settings.FAAC_VBRBitrate & " "
        End If

        Select Case My.Settings.FAAC_Header
            Case 0  'Create MP4 File with AAC Container

                strMP4Rules = strMP4Rules & " -w --mpeg-vers 4 --obj-type LC "
                ' For example, out.aac becomes out.mp4. Case 1 leaves the name as it is, and a
                ' value outside 0 to 3 adds no container switches and keeps dFile unchanged.
                dFile = dFile.Replace(".aac", ".mp4")

            Case 1  'Create RAW AAC Output Format

                strMP4Rules = strMP4Rules & " --mpeg-vers 2 --obj-type LC "
                dFile = dFile.Replace(".aac", ".aac")

            Case 2  'Create M4A Output Format

                strMP4Rules = strMP4Rules & " -w --mpeg-vers 4 --obj-type LC "
                dFile = dFile.Replace(".aac", ".m4a")

            Case 3  'Create M4B File with full AAC Container

                strMP4Rules = strMP4Rules & " -w --mpeg-vers 4 --obj-type LC "
                dFile = dFile.Replace(".aac", ".m4b")


        End Select

        Return strMP4Rules

    End Function

End Class
