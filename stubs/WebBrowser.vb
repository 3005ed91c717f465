' Stand-in for the browser engine that Mono's WebBrowser control loads when MONO_BROWSER_ENGINE is
' webkit. It renders nothing: each address it is sent is written to standard output and reported as
' started and committed, so that the control raises Navigating and Navigated and takes it as its Url.
' Visual Basic cannot declare IWebBrowser's CreateNewWindow event (its delegate returns a value), so
' each new WebBrowser is handed out as a proxy that answers the calls of IWebBrowser and INavigation.
<WebBrowser.Engine>
Public Class WebBrowser
    Inherits ContextBoundObject

    ' Hands each new WebBrowser out as an EngineProxy.
    <AttributeUsage(AttributeTargets.Class)>
    Public Class Engine
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return New EngineProxy().GetTransparentProxy()
        End Function
    End Class
End Class

' Answers the engine's calls: the ones the control needs to navigate, and a default for the rest.
Friend Class EngineProxy
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private loadStarted As LoadStartedEventHandler
    Private loadCommited As LoadCommitedEventHandler

    Public Sub New()
        MyBase.New(GetType(WebBrowser))
    End Sub

    Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType Is GetType(IWebBrowser) OrElse fromType Is GetType(INavigation)
    End Function

    Public Overrides Function Invoke(message As IMessage) As IMessage
        If TypeOf message Is IConstructionCallMessage Then
            Return EnterpriseServicesHelper.CreateConstructionReturnMessage(message, GetTransparentProxy())
        End If
        Dim engineCall As IMethodCallMessage = message
        Dim result As Object = Nothing
        Select Case engineCall.MethodName
            Case "Load", "get_Initialized"
                result = True
            Case "get_Navigation"
                result = GetTransparentProxy()
            Case "add_LoadStarted"
                loadStarted = [Delegate].Combine(loadStarted, engineCall.Args(0))
            Case "add_LoadCommited"
                loadCommited = [Delegate].Combine(loadCommited, engineCall.Args(0))
            Case "Go"
                If engineCall.ArgCount = 1 AndAlso TypeOf engineCall.Args(0) Is String Then Go(engineCall.Args(0))
            Case Else
                ' Every other member does nothing and returns its default: there is no page.
                Dim member As Reflection.MethodInfo = engineCall.MethodBase
                Dim returnType As Type = member.ReturnType
                If returnType.IsValueType AndAlso returnType IsNot GetType(Void) Then result = Activator.CreateInstance(returnType)
        End Select
        Return New ReturnMessage(result, Nothing, 0, engineCall.LogicalCallContext, engineCall)
    End Function

    Private Sub Go(url As String)
        Console.WriteLine(url)
        loadStarted?.Invoke(GetTransparentProxy(), New LoadStartedEventArgs(url, Nothing))
        loadCommited?.Invoke(GetTransparentProxy(), New LoadCommitedEventArgs(url))
    End Sub
End Class
