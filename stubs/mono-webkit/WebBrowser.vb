' Stand-in for the browser engine. Mono's WebBrowser control loads this assembly when
' MONO_BROWSER_ENGINE=webkit is set. It renders nothing and reaches no network: it keeps the
' history, raises the load events that set WebBrowser.Url, and prints each address it loads.
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

    ' The class that Mono creates. Visual Basic can't declare IWebBrowser.CreateNewWindow, an event
    ' whose delegate returns a value, so this class can't implement IWebBrowser: the proxy that
    ' Mono gets in its place answers for it and hands each call on to an Engine.
    <EngineProxy()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New EngineProxy(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Friend Class EngineProxy
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly engine As New Engine()

        Public Sub New(ByVal serverType As Type)
            MyBase.New(serverType)
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType Is GetType(IWebBrowser) OrElse fromType.IsInstanceOfType(engine)
        End Function

        ' A member that Engine lacks, such as CreateNewWindow, Document or Render, does nothing and
        ' answers Nothing.
        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then Return EnterpriseServicesHelper.CreateConstructionReturnMessage(msg, GetTransparentProxy())
            Dim c As IMethodCallMessage = msg
            Dim m = GetType(Engine).GetMethod(c.MethodName, c.MethodSignature)
            Return New ReturnMessage(If(m Is Nothing, Nothing, m.Invoke(engine, c.Args)), Nothing, 0, c.LogicalCallContext, c)
        End Function
    End Class

    ' The IWebBrowser members that answer something or raise the load events, and the navigation
    ' with its history.
    Public Class Engine
        Implements INavigation

        Private ReadOnly history As New List(Of String)
        Private current As Integer = -1

        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event LoadStarted As LoadStartedEventHandler

        Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
            Return True
        End Function

        Public ReadOnly Property Initialized As Boolean
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property Navigation As INavigation
            Get
                Return Me
            End Get
        End Property

        Public Property Offline As Boolean

        ' Like a browser's address bar, an address typed without a scheme is taken as http; one
        ' that is no address even so isn't loaded.
        Public Sub Go(ByVal url As String) Implements INavigation.Go
            Dim address As Uri = Nothing
            If Not Uri.TryCreate(url, UriKind.Absolute, address) Then url = "http://" & url
            If Not Uri.TryCreate(url, UriKind.Absolute, address) Then Return
            history.RemoveRange(current + 1, history.Count - current - 1)
            history.Add(url)
            current = history.Count - 1
            Open()
        End Sub

        Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
            Go(url)
        End Sub

        Public Function Back() As Boolean Implements INavigation.Back
            If Not CanGoBack Then Return False
            current -= 1
            Open()
            Return True
        End Function

        Public Function Forward() As Boolean Implements INavigation.Forward
            If Not CanGoForward Then Return False
            current += 1
            Open()
            Return True
        End Function

        Public Sub Reload() Implements INavigation.Reload
            If current >= 0 Then Open()
        End Sub

        Public Sub Reload(ByVal opt As ReloadOption) Implements INavigation.Reload
            Reload()
        End Sub

        Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
            Get
                Return current > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
            Get
                Return current < history.Count - 1
            End Get
        End Property

        Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
            Get
                Return history.Count
            End Get
        End Property

        Private Sub Open()
            Dim url As String = history(current)
            Console.WriteLine(url)
            RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(url, ""))
            RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(url))
        End Sub

        Public Sub Go(ByVal index As Integer) Implements INavigation.Go
        End Sub

        Public Sub Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
        End Sub

        Public Sub Home() Implements INavigation.Home
        End Sub

        Public Sub [Stop]() Implements INavigation.Stop
        End Sub
    End Class
End Namespace
