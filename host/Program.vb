Imports System.Windows.Forms
Imports AddIns.Interfaces

''' <summary>
''' The example host's command line:
'''   list                                   every add-in: name, type, suffix, long format name
'''   process addin source [destination]     converts one file; the player add-in takes a
'''                                          comma-separated list of files and opens its window
'''   config addin | about addin             opens the add-in's config dialog or About box
'''   decode source destination              turns a supported file into a WAV through the decoder library
''' where addin is an add-in's suffix (als, mp3, ...) or class name. It returns when the
''' add-in's windows are closed.
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        Dim host As New Host()
        If args.Length = 0 OrElse args(0) = "list" Then
            For Each addIn As IPlugin In host.LoadAddIns()
                Console.WriteLine(addIn.GetType().Name & " | " & addIn.Name & " | " & addIn.TypeOfAddIn() &
                                  " | " & addIn.GetSuffix() & " | " & addIn.GetFormatLong())
            Next
            Return 0
        End If
        If args(0) = "decode" AndAlso args.Length = 3 Then
            Return Decode(args(1), args(2))
        End If
        Dim plugin As IPlugin = If(args.Length > 1, host.Find(args(1)), Nothing)
        If plugin Is Nothing OrElse (args(0) = "process" AndAlso args.Length < 3) Then
            Console.Error.WriteLine("usage: AddInHost [list | process addin source [destination] | config addin | about addin | decode source destination]")
            Return 2
        End If
        Select Case args(0)
            Case "process"
                plugin.strSourceFile = args(2)
                plugin.strDestinationFile = If(args.Length > 3, args(3), "")
                Console.WriteLine("processFile: " & plugin.processFile())
                Console.WriteLine("destination: " & plugin.strDestinationFile)
            Case "config"
                plugin.ShowConfig()
            Case "about"
                plugin.About()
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
        Dim shown As Integer = -1
        AddHandler decoder.fProgress, Sub(percent)
                                          If percent <> shown Then Console.Write(percent & "% ")
                                          shown = percent
                                      End Sub
        decoder.srcFile = source
        decoder.desFile = destination
        Dim result As Boolean = decoder.processFile()
        Console.WriteLine()
        Console.WriteLine("processFile: " & result)
        Return If(result, 0, 1)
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
