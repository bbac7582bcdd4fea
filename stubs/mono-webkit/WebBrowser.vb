' Stand-in for the browser engine: Mono's WebBrowser control hands its work to the class WebBrowser
' below when MONO_BROWSER_ENGINE=webkit. It keeps the history of addresses and raises the load events
' that the control listens to; it fetches and draws nothing.
'
' Visual Basic cannot declare the event IWebBrowser.CreateNewWindow (its delegate returns a value), so
' WebBrowser answers for IWebBrowser through a remoting proxy: each call goes to the member of Engine
' with the same name and parameters, and a member that Engine lacks does nothing.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

<EngineProxy>
Public Class WebBrowser
    Inherits ContextBoundObject
End Class

<AttributeUsage(AttributeTargets.Class)>
Friend Class EngineProxyAttribute
    Inherits ProxyAttribute

    Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
        Return New EngineProxy(serverType).GetTransparentProxy()
    End Function
End Class

Friend Class EngineProxy
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly engine As New Engine()

    Public Sub New(serverType As Type)
        MyBase.New(serverType)
    End Sub

    Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType Is GetType(IWebBrowser) OrElse fromType.IsAssignableFrom(GetProxiedType())
    End Function

    Public Overrides Function Invoke(msg As IMessage) As IMessage
        Dim construction = TryCast(msg, IConstructionCallMessage)
        If construction IsNot Nothing Then
            Return EnterpriseServicesHelper.CreateConstructionReturnMessage(construction, GetTransparentProxy())
        End If
        Dim called = DirectCast(msg, IMethodCallMessage)
        Dim method = DirectCast(called.MethodBase, MethodInfo)
        Dim target = GetType(Engine).GetMethod(called.MethodName, Array.ConvertAll(method.GetParameters(), Function(p) p.ParameterType))
        Dim result As Object = Nothing
        If target IsNot Nothing Then
            result = target.Invoke(engine, called.Args)
        ElseIf method.ReturnType.IsValueType AndAlso method.ReturnType IsNot GetType(Void) Then
            result = Activator.CreateInstance(method.ReturnType)
        End If
        Return New ReturnMessage(result, Nothing, 0, called.LogicalCallContext, called)
    End Function
End Class

Public Class Engine
    Implements INavigation

    Private ReadOnly history As New List(Of String)
    Private position As Integer = -1

    Public Event LoadStarted As LoadStartedEventHandler
    Public Event LoadCommited As LoadCommitedEventHandler

    ''' <summary>
    ''' Load ignores the handle and size and reports success without attaching any view, whereas
    ''' Mono's browser engines create their rendering inside the given window handle.
    ''' </summary>
    Public Function Load(handle As IntPtr, width As Integer, height As Integer) As Boolean
        Return True
    End Function

    Public ReadOnly Property Navigation As INavigation
        Get
            Return Me
        End Get
    End Property

    Public Sub Go(url As String) Implements INavigation.Go
        If Starts(url) Then
            history.RemoveRange(position + 1, history.Count - position - 1)
            history.Add(url)
            Commit(history.Count - 1)
        End If
    End Sub

    Public Function Back() As Boolean Implements INavigation.Back
        Return MoveTo(position - 1)
    End Function

    Public Function Forward() As Boolean Implements INavigation.Forward
        Return MoveTo(position + 1)
    End Function

    Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
        Get
            Return position > 0
        End Get
    End Property

    Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
        Get
            Return position < history.Count - 1
        End Get
    End Property

    Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
        Get
            Return history.Count
        End Get
    End Property

    Private Function MoveTo(index As Integer) As Boolean
        If index < 0 OrElse index >= history.Count OrElse Not Starts(history(index)) Then Return False
        Commit(index)
        Return True
    End Function

    Private Function Starts(url As String) As Boolean
        Dim e As New LoadStartedEventArgs(url, "")
        RaiseEvent LoadStarted(Me, e)
        Return Not e.Cancel
    End Function

    Private Sub Commit(index As Integer)
        position = index
        RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(history(index)))
    End Sub

    ' The members below do nothing in this stand-in.
    Public Sub Go(index As Integer) Implements INavigation.Go
    End Sub
    Public Sub Go(index As Integer, relative As Boolean) Implements INavigation.Go
    End Sub
    Public Sub Go(url As String, flags As LoadFlags) Implements INavigation.Go
    End Sub
    Public Sub Home() Implements INavigation.Home
    End Sub
    Public Sub Reload() Implements INavigation.Reload
    End Sub
    Public Sub Reload(options As ReloadOption) Implements INavigation.Reload
    End Sub
    Public Sub [Stop]() Implements INavigation.Stop
    End Sub
End Class
