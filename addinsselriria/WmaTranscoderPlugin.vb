' Converts one source audio file to WMA for a host that loads format add-ins. The host sets the
' source and destination paths through the two path properties and then calls processFile.
' processFile picks CBR or VBR from the application settings and decodes the source through BASS
' into the WMA encoder. GetSuffix and GetFormatLong describe the output format, and ShowConfig
' opens the settings form.
Imports Un4seen.Bass.AddOn.Enc

Public Class WmaTranscoderPlugin
    Implements AddIns.Interfaces.IPlugin

    ''' <summary>
    ''' Set by Initialize; the shown methods do not read it again.
    ''' </summary>
    Private objHost As AddIns.Interfaces.IHost
    Private sFile As String
    Private dFile As String

    Public Sub Initialize(ByVal Host As AddIns.Interfaces.IHost) Implements AddIns.Interfaces.IPlugin.Initialize
        objHost = Host

        Un4seen.Bass.BassNet.Registration("licensee@example.com", "YOUR_REGISTRATION_KEY")
    End Sub

    Public Function TypeOfAddIn() As String Implements AddIns.Interfaces.IPlugin.TypeOfAddIn
        Return "format"
    End Function

    Public ReadOnly Property Name() As String Implements AddIns.Interfaces.IPlugin.Name
        Get
            Return "PelraVex Transcoder WMA AddIn"
        End Get
    End Property

    Public Property strSourceFile() As String Implements AddIns.Interfaces.IPlugin.strSourceFile
        Set(ByVal value As String)
            sFile = value
        End Set
        Get
            Return sFile
        End Get
    End Property

    Public Property strDestinationFile() As String Implements AddIns.Interfaces.IPlugin.strDestinationFile
        Set(ByVal value As String)
            dFile = value
        End Set
        Get
            Return dFile
        End Get
    End Property

    ''' <summary>
    ''' Returns False if the BASS device cannot start, no WMA encoder exists, or the encoder fails
    ''' to start, and True once decoding ends. Every path after BASS_Init frees the stream and the
    ''' device before it returns.
    ''' </summary>
    Public Function processFile() As Boolean Implements AddIns.Interfaces.IPlugin.processFile
        Un4seen.Bass.BassNet.Registration("licensee@example.com", "YOUR_REGISTRATION_KEY")

        ' Device -1 asks BASS for the default output device at 44100 Hz.
        If Un4seen.Bass.Bass.BASS_Init(-1, 44100, Un4seen.Bass.BASSInit.BASS_DEVICE_DEFAULT, IntPtr.Zero, Nothing) = False Then
            Return False
        End If

        Dim stream0 As Integer
        ' BASS_STREAM_DECODE makes the stream decode-only, so data is pulled with
        ' BASS_ChannelGetData instead of being played; offset and length 0 cover the whole file.
        stream0 = Un4seen.Bass.Bass.BASS_StreamCreateFile(sFile, 0, 0, Un4seen.Bass.BASSFlag.BASS_STREAM_DECODE)
        Dim encWMA As New Un4seen.Bass.Misc.EncoderWMA(stream0)
        If encWMA.EncoderExists = False Then
            MsgBox("No WMA Encoder found on this system.", MsgBoxStyle.Critical, "Error")
            Un4seen.Bass.Bass.BASS_StreamFree(stream0)
            Un4seen.Bass.Bass.BASS_Free()
            Return False
        End If

        ' The encoder executable is looked for in an Encoder folder beside the application.
        encWMA.EncoderDirectory = My.Application.Info.DirectoryPath & "\Encoder"
        ' With no input file, the encoder is fed from the stream instead of reading a file.
        encWMA.InputFile = Nothing
        encWMA.OutputFile = dFile

        encWMA.WMA_UsePro = True

        If My.Settings.WMA_CBR = True Then ' CBR
            ' The setting holds bits per second and the encoder takes kbps, so 128000 becomes 128.
            encWMA.WMA_Bitrate = CInt(My.Settings.WMA_CBRBitrates / 1000)
            encWMA.WMA_UseVBR = False
        Else ' VBR
            encWMA.WMA_UseVBR = True
            ' The setting must match one of these labels exactly; any other text leaves the VBR
            ' quality unset here.
            Select Case My.Settings.WMA_VBRBitrates
                Case "10% - ~ 70 kbps"
                    encWMA.WMA_VBRQuality = 10
                Case "25% - ~ 95 kbps"
                    encWMA.WMA_VBRQuality = 25
                Case "50% - ~ 110 kbps"
                    encWMA.WMA_VBRQuality = 50
                Case "75% - ~ 160 kbps"
                    encWMA.WMA_VBRQuality = 75
                Case "90% - ~ 295 kbps"
                    encWMA.WMA_VBRQuality = 90
                Case "100% - ~ 1060 kbps (Loessless)"
                    encWMA.WMA_VBRQuality = 100
            End Select

        End If

        ' The encoder does not start without a stream (the source could not be read) or when it
        ' cannot write the output file.
        If encWMA.Start(Nothing, IntPtr.Zero, False) = False Then
            Un4seen.Bass.Bass.BASS_StreamFree(stream0)
            Un4seen.Bass.Bass.BASS_Free()
            Return False
        End If
        ' Each BASS_ChannelGetData call decodes the next block, which reaches the encoder attached
        ' to the channel. The stream stays active until the file ends. The buffer holds 65537
        ' bytes because VB array bounds are inclusive.
        Dim buffer(65536) As Byte
        While (Un4seen.Bass.Bass.BASS_ChannelIsActive(stream0) = Un4seen.Bass.BASSActive.BASS_ACTIVE_PLAYING)
            Un4seen.Bass.Bass.BASS_ChannelGetData(stream0, buffer, buffer.Length)
        End While
        ' Stopping the encoder before the stream is freed lets it finish writing the output file.
        encWMA.Stop()

        Un4seen.Bass.Bass.BASS_StreamFree(stream0)
        ' shutdown the BASS device
        Un4seen.Bass.Bass.BASS_Free()

        Return True
    End Function

    Public Function GetSuffix() As String Implements AddIns.Interfaces.IPlugin.GetSuffix
        ' Returned without a leading dot.
        Return "wma"
    End Function

    Public Sub ShowConfig() Implements AddIns.Interfaces.IPlugin.ShowConfig
        Dim AddinConfig As New config()
        ' Show is modeless, so ShowConfig returns while the form is still open.
        AddinConfig.Show()
    End Sub

    Public Sub About() Implements AddIns.Interfaces.IPlugin.About
        Dim sAbout As String

        sAbout = "PelraVex Transcoder WMA Addin" & vbLf
        sAbout = sAbout & "(C) 2007 by Jane Example" & vbLf
        sAbout = sAbout & "All rights reserved" & vbLf

        MsgBox(sAbout, MsgBoxStyle.Information Or MsgBoxStyle.ApplicationModal, "About")
    End Sub

    Public Function GetFormatLong() As String Implements AddIns.Interfaces.IPlugin.GetFormatLong
        Return "Windows Media Audio (WMA)"
    End Function

End Class
