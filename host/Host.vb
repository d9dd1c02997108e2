Imports AddIns.Interfaces

''' <summary>
''' Example host. The transcoder program that loads these add-ins is not part of the project;
''' this class does its part: it loads an add-in's assembly from the program's folder, creates
''' the add-in and hands itself in as the IHost.
''' </summary>
Public Class Host
    Implements IHost

    ''' <summary>
    ''' Creates the class that implements IPlugin in the assembly named dll, beside the program.
    ''' </summary>
    Public Function Load(ByVal dll As String) As IPlugin
        Dim assembly As Reflection.Assembly = Reflection.Assembly.LoadFrom(IO.Path.Combine(My.Application.Info.DirectoryPath, dll))
        Dim addInType As Type = assembly.GetTypes().First(Function(t) t.IsClass AndAlso Not t.IsAbstract AndAlso GetType(IPlugin).IsAssignableFrom(t))
        Dim addIn As IPlugin = CType(Activator.CreateInstance(addInType), IPlugin)
        addIn.Initialize(Me)
        Return addIn
    End Function
End Class
