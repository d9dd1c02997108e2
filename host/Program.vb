Imports System.Windows.Forms
Imports AddIns.Interfaces

''' <summary>
''' The example host's command line:
'''   dll info|about|config|process [source] [destination]
'''                                the add-in in the assembly dll beside the program: prints its
'''                                name, type, suffix and long format name, shows its About box
'''                                or its config dialog, or converts source (the player add-in
'''                                takes a comma-separated list of files and opens its window)
'''   decode source destination    turns a supported file into a WAV through the decoder library
'''   tags clsid file              asks the tag control with that class id for the file's data
''' It returns when the add-in's windows are closed.
''' </summary>
Public Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length = 3 AndAlso args(0) = "decode" Then Return Decode(args(1), args(2))
        If args.Length = 3 AndAlso args(0) = "tags" Then Return Tags(args(1), args(2))
        If args.Length < 2 OrElse Array.IndexOf({"info", "about", "config", "process"}, args(1)) < 0 Then
            Console.Error.WriteLine("usage: AddInHost [dll info|about|config|process [source] [destination] | decode source destination | tags clsid file]")
            Return 2
        End If
        Dim plugin As IPlugin = New Host().Load(args(0))
        Select Case args(1)
            Case "info"
                Console.WriteLine("Name: " & plugin.Name)
                Console.WriteLine("TypeOfAddIn: " & plugin.TypeOfAddIn())
                Console.WriteLine("GetSuffix: " & plugin.GetSuffix())
                Console.WriteLine("GetFormatLong: " & plugin.GetFormatLong())
            Case "about"
                plugin.About()
            Case "config"
                plugin.ShowConfig()
            Case "process"
                plugin.strSourceFile = If(args.Length > 2, args(2), "")
                plugin.strDestinationFile = If(args.Length > 3, args(3), "")
                Console.WriteLine("processFile: " & plugin.processFile())
                Console.WriteLine("strDestinationFile: " & plugin.strDestinationFile)
        End Select
        WaitForWindows()
        Return 0
    End Function

    ''' <summary>
    ''' Prints the decoder's version and formats, then its progress while it decodes.
    ''' </summary>
    Private Function Decode(ByVal source As String, ByVal destination As String) As Integer
        Dim decoder As New gx_decoder.Decoder()
        Console.WriteLine("Decoder " & decoder.GetVersion() & ": " & New gx_decoder.clsDecoder().GetDecoderSupportedFormats())
        AddHandler decoder.fProgress, Sub(percent) Console.Write(percent & "% ")
        decoder.srcFile = source
        decoder.desFile = destination
        Dim result As Boolean = decoder.processFile()
        Console.WriteLine()
        Console.WriteLine("processFile: " & result)
        Return If(result, 0, 1)
    End Function

    ''' <summary>
    ''' Places the tag control on a form and asks it for the file's data; prints what comes
    ''' back, or the error raised (under Mono there is no ActiveX control).
    ''' </summary>
    Private Function Tags(ByVal clsid As String, ByVal file As String) As Integer
        Using form As New Form()
            Dim control As New AxAUDIOGENIELib.AxAudioGenie(clsid)
            CType(control, System.ComponentModel.ISupportInitialize).BeginInit()
            form.Controls.Add(control)
            CType(control, System.ComponentModel.ISupportInitialize).EndInit()
            Try
                form.CreateControl()
                Console.WriteLine("AUDIOAnalyzeFile: " & control.AUDIOAnalyzeFile(file))
                Console.WriteLine("Title: " & control.AUDIOTitle & ", Artist: " & control.AUDIOArtist &
                                  ", Album: " & control.AUDIOAlbum & ", Year: " & control.AUDIOYear &
                                  ", Genre: " & control.AUDIOGenre & ", Track: " & control.AUDIOTrack &
                                  ", Comment: " & control.AUDIOComment)
                Console.WriteLine("Duration: " & control.AUDIOGetDuration() & " s, " & control.AUDIOGetSampleRate() &
                                  " Hz, " & control.AUDIOGetChannels() & " channels, " & control.AUDIOGetBitrate() & " kbit/s")
                Return 0
            Catch ex As Exception
                Console.WriteLine(ex.GetType().Name & ": " & ex.Message)
                Return 1
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Keeps the program's message loop running while an add-in's modeless window is open.
    ''' </summary>
    Private Sub WaitForWindows()
        Do While Application.OpenForms.Count > 0
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

End Module
