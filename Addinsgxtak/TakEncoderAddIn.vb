''' <summary>
''' Wraps a bundled command-line encoder as a format add-in. The host sets the source and
''' destination paths through the two properties, then calls processFile. processFile builds a
''' command line from the saved settings and runs the encoder to completion. CreateTAK turns the
''' preset, verify and save settings, which the config form edits, into switches. GetSuffix and
''' GetFormatLong describe the output format to the host.
''' </summary>
Public Class TakEncoderAddIn
    Implements AddIns.Interfaces.IPlugin

    Dim objHost As AddIns.Interfaces.IHost

    Public Sub Initialize(ByVal Host As AddIns.Interfaces.IHost) Implements AddIns.Interfaces.IPlugin.Initialize
        objHost = Host
    End Sub

    Public Function TypeOfAddIn() As String Implements AddIns.Interfaces.IPlugin.TypeOfAddIn
        Return "format"
    End Function

    Public ReadOnly Property Name() As String Implements AddIns.Interfaces.IPlugin.Name
        Get
            Name = "PelraVex Transcoder TAK AddIn"
        End Get
    End Property

    ''' <summary>
    ''' processFile reads these paths at the moment it is called, wrapping each in double quotes so
    ''' that a path containing spaces stays a single argument.
    ''' </summary>
    Dim sFile, dFile As String

    Public Property strSourceFile() As String Implements AddIns.Interfaces.IFormat.strSourceFile
        Get
            strSourceFile = sFile
        End Get
        Set(ByVal value As String)
            sFile = value
        End Set
    End Property

    Public Property strDestinationFile() As String Implements AddIns.Interfaces.IFormat.strDestinationFile

        Get
            strDestinationFile = dFile
        End Get
        Set(ByVal value As String)
            dFile = value
        End Set
    End Property

    Public Function processFile() As Boolean Implements AddIns.Interfaces.IFormat.processFile
        Dim strCMD As String
        ' The encoder is looked up relative to the running application's directory, so the Encoder
        ' folder must sit beside the executable.
        strCMD = My.Application.Info.DirectoryPath & "\Encoder\takc.exe "
        ' Take preset 2 with verify on and save off: the switches become " -e -p2 -overwrite  -v
        ' -wm0 ", followed by the quoted source and destination. The doubled spaces only separate
        ' arguments.
        strCMD &= " " & CreateTAK() & " " & """" & sFile & """" & " " & """" & dFile & """"
        ' Shell waits for takc to exit, with its window hidden, so the destination is fully
        ' written when this returns. The encoder's exit status is not read: True means the
        ' destination file exists.
        Shell(strCMD, vbHide, True)
        processFile = IO.File.Exists(dFile)
    End Function

    Public Function GetSuffix() As String Implements AddIns.Interfaces.IFormat.GetSuffix
        Return "tak"
    End Function

    Public Sub ShowConfig() Implements AddIns.Interfaces.IPlugin.ShowConfig
        Dim myConfig As New config
        myConfig.Show()
    End Sub

    Public Sub About() Implements AddIns.Interfaces.IPlugin.About
        Dim strText As String
        strText = "PelraVex Transcoder TAK Addin" & vbLf
        strText &= "(C) 2007 by Telvidor Welmetra" & vbLf
        strText &= "All rights reserved" & vbLf
        MsgBox(strText, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements AddIns.Interfaces.IFormat.GetFormatLong
        Return "Tom's Lossless Audio (TAK)"
    End Function

    Private Function CreateTAK() As String
        ' The preset number is the combo box index saved by the config form, so the nth list entry
        ' (counting from zero) becomes -pn.
        Dim strOptions As String = " -e" & " -p" & My.Settings.TAK_Preset & " -overwrite "
        If My.Settings.TAK_Verify = True Then
            strOptions &= " -v "
        End If
        ' Exactly one of -wm1 and -wm0 is added on every call, chosen by the save setting.
        If My.Settings.TAK_Save = True Then
            strOptions &= " -wm1 "
        Else
            strOptions &= " -wm0 "
        End If
        Return strOptions
    End Function

End Class
