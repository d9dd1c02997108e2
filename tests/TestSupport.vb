Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports AddIns.Interfaces
Imports Xunit

''' <summary>
''' What the tests share: add-ins loaded through the example host, with their settings back at
''' the defaults; WAV files to convert; the argument lists that the encoder stand-ins log; and
''' the windows the add-ins open.
''' </summary>
Public Module TestSupport

    Public Function LoadAddIn(ByVal dll As String) As IPlugin
        Dim addIn As IPlugin = New AddInHost.Host().Load(dll)
        If Settings(addIn) IsNot Nothing Then Settings(addIn).Reset()
        Return addIn
    End Function

    ''' <summary>
    ''' Runs the example host's command line and returns the lines it printed.
    ''' </summary>
    Public Function HostOutput(ByVal ParamArray args() As String) As String()
        Dim output As New StringWriter()
        Dim console As TextWriter = System.Console.Out
        System.Console.SetOut(output)
        Try
            AddInHost.Program.Main(args)
        Finally
            System.Console.SetOut(console)
        End Try
        Return output.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' The add-in's My.Settings, or Nothing when it has none.
    ''' </summary>
    Private Function Settings(ByVal addIn As IPlugin) As Configuration.ApplicationSettingsBase
        Dim type As Type = addIn.GetType().Assembly.GetTypes().FirstOrDefault(Function(t) t.FullName.EndsWith(".My.MySettings"))
        Return If(type Is Nothing, Nothing, CType(type.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase))
    End Function

    ''' <summary>
    ''' Stores one of the add-in's settings, as a saved value the dialog cannot give.
    ''' </summary>
    Public Sub SetSetting(ByVal addIn As IPlugin, ByVal name As String, ByVal value As Object)
        Settings(addIn)(name) = value
    End Sub

    ''' <summary>
    ''' A new folder whose name holds a space, so every path in it tests the quoting.
    ''' </summary>
    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "addin test " & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Writes a 16-bit PCM WAV holding a tone on every channel.
    ''' </summary>
    Public Function MakeWav(ByVal file As String, Optional ByVal seconds As Double = 0.5,
                            Optional ByVal rate As Integer = 44100, Optional ByVal channels As Integer = 2) As String
        Dim frames As Integer = CInt(seconds * rate)
        Using w As New BinaryWriter(IO.File.Create(file))
            w.Write("RIFF".ToCharArray()) : w.Write(36 + frames * channels * 2) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(channels)) : w.Write(rate)
            w.Write(rate * channels * 2) : w.Write(CShort(channels * 2)) : w.Write(CShort(16))
            w.Write("data".ToCharArray()) : w.Write(frames * channels * 2)
            For i As Integer = 0 To frames - 1
                For c As Integer = 1 To channels
                    w.Write(CShort(8000 * Math.Sin(i * 0.05 * c)))
                Next
            Next
        End Using
        Return file
    End Function

    ''' <summary>
    ''' Runs the action and returns each encoder stand-in call it made: the program's name, then
    ''' its arguments one by one.
    ''' </summary>
    Public Function EncoderCalls(ByVal action As Action) As String()
        Dim log As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("ENCODER_LOG", log)
        Try
            action()
        Finally
            Environment.SetEnvironmentVariable("ENCODER_LOG", Nothing)
        End Try
        Return IO.File.ReadAllLines(log)
    End Function

    ''' <summary>
    ''' What ffprobe reports of a file's first audio stream: the entries asked for, comma-separated.
    ''' </summary>
    Public Function Probe(ByVal file As String, ByVal entries As String) As String
        Dim start As New ProcessStartInfo("ffprobe", "-v error -select_streams a:0 -show_entries stream=" & entries & " -of csv=p=0 """ & file & """")
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Using ffprobe As Process = Process.Start(start)
            Return ffprobe.StandardOutput.ReadToEnd().Trim().TrimEnd(","c)
        End Using
    End Function

    ''' <summary>
    ''' Lets the windows' timers run for the given time.
    ''' </summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do While clock.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Has the add-in convert a WAV made here to the named destination, in a new folder, and
    ''' returns the encoder stand-in calls that processFile made.
    ''' </summary>
    Public Function Encode(ByVal addIn As IPlugin, ByVal destination As String) As String()
        Dim folder As String = NewFolder()
        addIn.strSourceFile = MakeWav(Path.Combine(folder, "a song.wav"))
        addIn.strDestinationFile = Path.Combine(folder, destination)
        Return EncoderCalls(Sub() Assert.True(addIn.processFile()))
    End Function

    Public Function OpenForm(ByVal name As String) As Form
        Return Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Name = name)
    End Function

    Public Function Child(ByVal form As Control, ByVal name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    Public Sub Click(ByVal form As Control, ByVal name As String)
        CType(Child(form, name), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the action, closing each message box it shows, and returns the boxes' texts. Mono's
    ''' message box keeps its text in the field msgbox_text.
    ''' </summary>
    Public Function MessageBoxes(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer() With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return texts
    End Function

End Module
