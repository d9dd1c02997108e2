Imports AddIns.Interfaces

''' <summary>
''' Example host. The transcoder program that loads these add-ins is not part of the project;
''' this class does its part: it finds every add-in in the assemblies beside the program,
''' creates it and hands itself in as the IHost.
''' </summary>
Public Class Host
    Implements IHost

    Public Function LoadAddIns() As List(Of IPlugin)
        Dim addIns As New List(Of IPlugin)
        For Each dll As String In IO.Directory.GetFiles(My.Application.Info.DirectoryPath, "*.dll")
            Dim types() As Type
            Try
                types = Reflection.Assembly.LoadFrom(dll).GetTypes()
            Catch ex As Exception
                Continue For
            End Try
            For Each t As Type In types
                If t.IsClass AndAlso Not t.IsAbstract AndAlso GetType(IPlugin).IsAssignableFrom(t) Then
                    Dim addIn As IPlugin = CType(Activator.CreateInstance(t), IPlugin)
                    addIn.Initialize(Me)
                    addIns.Add(addIn)
                End If
            Next
        Next
        Return addIns
    End Function

    ''' <summary>
    ''' The add-in whose suffix or class name is key, ignoring case; Nothing when none is.
    ''' </summary>
    Public Function Find(ByVal key As String) As IPlugin
        For Each addIn As IPlugin In LoadAddIns()
            If String.Equals(addIn.GetSuffix(), key, StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(addIn.GetType().Name, key, StringComparison.OrdinalIgnoreCase) Then
                Return addIn
            End If
        Next
        Return Nothing
    End Function
End Class
