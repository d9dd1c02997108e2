Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Windows.Forms
Imports AxAUDIOGENIELib
Imports Xunit

''' <summary>
''' Each of the wrapper's members either forwards to the control's member of the same name, or,
''' while there is no control, raises InvalidActiveXStateException naming itself. Mono creates no
''' ActiveX control, so a new wrapper has none; the forwarding is followed on a control interface
''' that records its calls, put where AttachInterfaces puts the control's.
''' </summary>
Public Class AxAudioGenieTests

    Private ReadOnly properties() As PropertyInfo = GetType(AxAudioGenie).GetProperties(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
    Private ReadOnly methods() As MethodInfo = GetType(AxAudioGenie).GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(m) Not m.IsSpecialName).ToArray()

    ''' <summary>
    ''' The control's interface: each call is recorded as name(arguments), and answers with the
    ''' member's name when it returns a string, else 7.
    ''' </summary>
    Private Class RecordingControl
        Inherits RealProxy

        Public ReadOnly Calls As New List(Of String)

        Public Sub New()
            MyBase.New(GetType(AUDIOGENIELib._DAudioGenie))
        End Sub

        Public Overrides Function Invoke(ByVal message As IMessage) As IMessage
            Dim called As IMethodCallMessage = CType(message, IMethodCallMessage)
            Calls.Add(called.MethodName & "(" & String.Join(",", called.Args) & ")")
            Return New ReturnMessage(Answer(CType(called.MethodBase, MethodInfo).ReturnType, called.MethodName), Nothing, 0, called.LogicalCallContext, called)
        End Function
    End Class

    Private Shared Function Answer(ByVal type As Type, ByVal name As String) As Object
        If type Is GetType(Void) Then Return Nothing
        Return If(type Is GetType(String), name, Convert.ChangeType(7, type))
    End Function

    Private Shared Function Arguments(ByVal method As MethodInfo) As Object()
        Return method.GetParameters().Select(Function(p, i) If(p.ParameterType Is GetType(String), "text" & i, Convert.ChangeType(i + 3, p.ParameterType))).ToArray()
    End Function

    ''' <summary>
    ''' The exception the call raised; Mono's InvalidActiveXStateException prints as kind:name, a method call as Invoke:name.
    ''' </summary>
    Private Shared Function Raised(ByVal target As Object, ByVal method As MethodInfo, ByVal args() As Object) As String
        Dim thrown As TargetInvocationException = Assert.Throws(Of TargetInvocationException)(Function() method.Invoke(target, args))
        Return Assert.IsType(Of AxHost.InvalidActiveXStateException)(thrown.InnerException).ToString()
    End Function

    <Fact>
    Public Sub EveryMemberRaisesInvalidActiveXStateWhileThereIsNoControl()
        Dim wrapper As New AxAudioGenie(Guid.NewGuid().ToString())
        Assert.Equal(135, properties.Length)
        For Each p As PropertyInfo In properties
            Assert.Equal("PropertyGet:" & p.Name, Raised(wrapper, p.GetGetMethod(), {}))
            Assert.Equal("PropertySet:" & p.Name, Raised(wrapper, p.GetSetMethod(), {Answer(p.PropertyType, "value")}))
        Next
        For Each m As MethodInfo In methods
            Assert.Equal("Invoke:" & m.Name, Raised(wrapper, m, Arguments(m)))
        Next
    End Sub

    <Fact>
    Public Sub EveryMemberForwardsToTheControlsMemberOfTheSameName()
        Dim wrapper As New AxAudioGenie(Guid.NewGuid().ToString())
        Dim control As New RecordingControl()
        GetType(AxAudioGenie).GetField("ocx", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(wrapper, control.GetTransparentProxy())
        For Each p As PropertyInfo In properties
            Assert.Equal(Answer(p.PropertyType, "get_" & p.Name), p.GetValue(wrapper))
            p.SetValue(wrapper, Answer(p.PropertyType, "value"))
            Assert.Equal({"get_" & p.Name & "()", "set_" & p.Name & "(" & Answer(p.PropertyType, "value").ToString() & ")"}, control.Calls)
            control.Calls.Clear()
        Next
        For Each m As MethodInfo In methods
            Dim args() As Object = Arguments(m)
            Assert.Equal(Answer(m.ReturnType, m.Name), m.Invoke(wrapper, args))
            Assert.Equal({m.Name & "(" & String.Join(",", args) & ")"}, control.Calls)
            control.Calls.Clear()
        Next
    End Sub

End Class
