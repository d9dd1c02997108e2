''' <summary>
''' The contract between the transcoder host and its add-ins. A format add-in turns
''' strSourceFile into strDestinationFile; the host reads the rest to list and configure it.
''' </summary>
Namespace AddIns.Interfaces

    ''' <summary>
    ''' The host that loads the add-ins. No add-in calls back into it, so it has no members.
    ''' </summary>
    Public Interface IHost
    End Interface

    Public Interface IFormat
        Property strSourceFile() As String
        Property strDestinationFile() As String
        Function processFile() As Boolean
        Function GetSuffix() As String
        Function GetFormatLong() As String
    End Interface

    Public Interface IPlugin
        Inherits IFormat
        Sub Initialize(ByVal Host As IHost)
        Function TypeOfAddIn() As String
        ReadOnly Property Name() As String
        Sub ShowConfig()
        Sub About()
    End Interface

End Namespace
