' Stand-in for the browser engine that Mono's WebBrowser control loads when MONO_BROWSER_ENGINE is
' "webkit" (the assembly "mono-webkit", type Mono.WebKit.WebBrowser): no renderer can be had here.
' It draws nothing and fetches nothing. It reports each navigation as started, committed and
' finished, and keeps the HTML that a program writes into the page, so that WebBrowser.ReadyState
' and DocumentText behave as with a real engine; every other call gets an empty answer.
' Visual Basic cannot declare IWebBrowser's CreateNewWindow event (its delegate returns a value),
' so the engine and its page answer the interfaces' calls as RealProxy objects.
Namespace Mono.WebKit

    ''' <summary>
    ''' The engine's type, as Mono's WebBrowser control creates it: each New gives an Engine.
    ''' </summary>
    <EngineProxy()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New Engine().GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    ''' <summary>
    ''' Answers a call on the interfaces that it stands for, and an empty value to any call that
    ''' Answer leaves.
    ''' </summary>
    Public MustInherit Class StandIn
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly interfaces() As Type

        Protected Sub New(ByVal proxiedType As Type, ByVal ParamArray interfaces() As Type)
            MyBase.New(proxiedType)
            Me.interfaces = interfaces
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return Array.Exists(interfaces, Function(t) fromType.IsAssignableFrom(t))
        End Function

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim methodCall As IMethodCallMessage = CType(msg, IMethodCallMessage)
            Dim returnType As Type = CType(methodCall.MethodBase, MethodInfo).ReturnType
            Dim result As Object = Answer(methodCall)
            If result Is Nothing AndAlso returnType.IsValueType AndAlso returnType IsNot GetType(Void) Then
                result = Activator.CreateInstance(returnType)
            End If
            Return New ReturnMessage(result, Nothing, 0, Nothing, methodCall)
        End Function

        Protected MustOverride Function Answer(ByVal methodCall As IMethodCallMessage) As Object
    End Class

    ''' <summary>
    ''' IWebBrowser and INavigation: a navigation to a URL opens a new, empty page and raises
    ''' LoadStarted, LoadCommited and LoadFinished to the control's handlers.
    ''' </summary>
    Public Class Engine
        Inherits StandIn

        Private ReadOnly handlers As New Dictionary(Of String, [Delegate])
        Private page As Object

        Public Sub New()
            MyBase.New(GetType(WebBrowser), GetType(IWebBrowser), GetType(INavigation))
        End Sub

        Protected Overrides Function Answer(ByVal methodCall As IMethodCallMessage) As Object
            Dim name As String = methodCall.MethodName
            If name.StartsWith("add_") Then
                handlers(name.Substring(4)) = [Delegate].Combine(Handler(name.Substring(4)), CType(methodCall.Args(0), [Delegate]))
            ElseIf name = "Load" Then
                Return True
            ElseIf name = "get_Navigation" Then
                Return GetTransparentProxy()
            ElseIf name = "get_Document" Then
                Return page
            ElseIf name = "Go" AndAlso TypeOf methodCall.Args(0) Is String Then
                Dim url As String = CStr(methodCall.Args(0))
                page = New Page().GetTransparentProxy()
                Raise("LoadStarted", New LoadStartedEventArgs(url, ""))
                Raise("LoadCommited", New LoadCommitedEventArgs(url))
                Raise("LoadFinished", New LoadFinishedEventArgs(url))
            End If
            Return Nothing
        End Function

        Private Function Handler(ByVal eventName As String) As [Delegate]
            Dim value As [Delegate] = Nothing
            handlers.TryGetValue(eventName, value)
            Return value
        End Function

        Private Sub Raise(ByVal eventName As String, ByVal e As EventArgs)
            Dim value As [Delegate] = Handler(eventName)
            If value IsNot Nothing Then value.DynamicInvoke(GetTransparentProxy(), e)
        End Sub
    End Class

    ''' <summary>
    ''' IDocument and IElement: the page is its own root element, whose OuterHTML is the HTML that
    ''' was written into it.
    ''' </summary>
    Public Class Page
        Inherits StandIn

        Private html As String = ""

        Public Sub New()
            MyBase.New(GetType(IDocument), GetType(IElement))
        End Sub

        Protected Overrides Function Answer(ByVal methodCall As IMethodCallMessage) As Object
            Select Case methodCall.MethodName
                Case "get_DocumentElement"
                    Return GetTransparentProxy()
                Case "get_OuterHTML"
                    Return html
                Case "set_OuterHTML"
                    html = CStr(methodCall.Args(0))
            End Select
            Return Nothing
        End Function
    End Class
End Namespace
