' Acts as a host add-in of type "format" that turns a source audio file into MP2 by running an
' external encoder. The host sets the source and destination paths through the two properties and
' then calls processFile. processFile builds the encoder switches from saved settings in
' CreateMP2Rule, runs the encoder hidden and waits for it. ShowConfig opens the config form.
Imports System.Windows.Forms
Imports AddIns.Interfaces
Public Class Mp2AddIn
    Implements AddIns.Interfaces.IPlugin
    Private objHost As AddIns.Interfaces.IHost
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
            Return "PelraVex Transcoder MP2 AddIn"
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
        ' Errors raised while starting or waiting return False. True means the encoder exited
        ' and the destination file exists.
        On Error GoTo Err
        ' The encoder is found relative to the application's own folder, so it must sit in an
        ' Encoder subfolder there.
        Dim sPath As String = My.Application.Info.DirectoryPath
        ' Wait True with timeout -1 blocks until the encoder exits. Both paths are quoted so that
        ' spaces in them survive.
        Shell(sPath & "\Encoder\tooLame.exe " & _
            CreateMP2Rule() & " """ _
            & sFile & """ """ & dFile & """", AppWinStyle.Hide, True, -1)
        Return IO.File.Exists(dFile)
Err:
        Return False
    End Function

    Public Function GetSuffix() As String Implements IPlugin.GetSuffix
        Return "mp2"
    End Function

    Public Sub ShowConfig() Implements IPlugin.ShowConfig
        Dim f As New config
        f.Show()
    End Sub

    Public Sub About() Implements IPlugin.About
        Dim sMsg As String
        sMsg = "PelraVex Transcoder MP2 Addin" & vbLf
        sMsg &= "(C) 2007 by Jan Muster" & vbLf
        sMsg &= "All rights reserved" & vbLf

        MsgBox(sMsg, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements IPlugin.GetFormatLong
        Return "MPEG-1 Audio Layer 2 (MP2)"
    End Function

    Private Function CreateMP2Rule() As String
        Dim s As String = ""

        ' Channels 0 selects mono and 1 selects stereo. Any other value adds no -m switch, so the
        ' encoder's default channel mode applies.
        Select Case My.Settings.Channels
            Case 0
                s &= " -m m "
            Case 1
                s &= " -m s "
        End Select

        ' VBR and CBR are checked separately, so both switches are appended when both are set. For
        ' example, Channels 1, CBR True and CBRBitrate 192 give " -m s  -b 192 ".
        If My.Settings.VBR = True Then
            s &= " -v " & My.Settings.Quality & " "
        End If
        If My.Settings.CBR = True Then
            s &= " -b " & My.Settings.CBRBitrate & " "
        End If
        Return s
    End Function
End Class
