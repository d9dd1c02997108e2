' Adds a playlist window to the host's add-in system. The host calls Initialize and sets
' strSourceFile to a comma-separated list of paths. It then calls processFile, which opens a
' player form and loads each nonempty path into the form's list view, selecting the first entry.
' The remaining members return fixed labels or show message boxes.
Imports AddIns.Interfaces

Public Class MiniPlayerPlugin
    Implements IPlugin

    Private objHost As IHost
    Private sFile As String
    Private dFile As String

    Public Sub Initialize(ByVal Host As IHost) Implements IPlugin.Initialize
        objHost = Host
    End Sub

    Public Function TypeOfAddIn() As String Implements IPlugin.TypeOfAddIn
        Return "process"
    End Function

    Public ReadOnly Property Name() As String Implements IPlugin.Name
        Get
            Return "Mini Player Plugin"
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

    ''' <summary>
    ''' strSourceFile must be set first, because Split is called on it directly. For "a.mp3,,b.mp3"
    ''' the split gives three parts, the empty middle part is skipped, and two items are added.
    ''' </summary>
    Public Function processFile() As Boolean Implements IPlugin.processFile
        Dim files() As String
        Dim frm As New player()
        ' The form is shown before any items are added, and the method returns without waiting for
        ' the form to close.
        frm.Show()
        Dim source As String = sFile
        Dim result As Boolean
        Dim file As String
        files = source.Split(","c)
        file = ""
        With frm.lvFiles
            For Each file In files
                If file <> "" Then
                    .Items.Add(file)
                End If
            Next
        End With
        ' This guard avoids indexing an empty list when every part was empty.
        If frm.lvFiles.Items.Count > 0 Then
            frm.lvFiles.Items(0).Selected = True
        End If
        Return result
    End Function

    Public Function GetSuffix() As String Implements IPlugin.GetSuffix
        Return "Mini Player Plugin"
    End Function

    Public Sub ShowConfig() Implements IPlugin.ShowConfig
        MsgBox("No function.", MsgBoxStyle.Information, "info")
    End Sub

    Public Sub About() Implements IPlugin.About
        Dim text As String = "PelraVex Transcoder Mini Player Plugin" & vbLf
        text &= "(C) 2007 by Jane Doe" & vbLf
        text &= "All rights reserved" & vbLf
        MsgBox(text, MsgBoxStyle.Information, "About")
    End Sub

    Public Function GetFormatLong() As String Implements IPlugin.GetFormatLong
        Return "Mini Player Plugin"
    End Function

    Private Function CreateOGGRule() As String
        Return ""
    End Function
End Class
