' Stand-in for mono-webkit, the web engine behind Mono's WebBrowser control, which Debian doesn't
' package. Mono.WebBrowser's Manager loads it when MONO_BROWSER_ENGINE=webkit. It renders nothing:
' it fetches each page (http, https, file) off the UI thread, keeps the history, reads the page's
' title and raises the load events on the control's thread.
Namespace Mono.WebKit
    ''' <summary>
    ''' The class that the Manager creates. Visual Basic can't implement IWebBrowser (its
    ''' CreateNewWindow event returns a value), so creating this class gives a proxy that stands for
    ''' IWebBrowser and INavigation and passes their calls on to an Engine.
    ''' </summary>
    <EngineProxy>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Dim engine As New Engine
            ' The proxy is the engine's INavigation too.
            engine.Navigation = New Forwarder(serverType, engine).GetTransparentProxy()
            Return CType(engine.Navigation, MarshalByRefObject)
        End Function
    End Class

    ''' <summary>
    ''' Passes each call made through an interface to the target's member of the same name and
    ''' parameters; a member that the target lacks does nothing and answers the default value.
    ''' </summary>
    Friend Class Forwarder
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly target As Object

        Public Sub New(type As Type, target As Object)
            MyBase.New(type)
            Me.target = target
        End Sub

        Public Overrides Function Invoke(message As IMessage) As IMessage
            If TypeOf message Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(message, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim invocation = CType(message, IMethodCallMessage)
            Dim result As Object = Nothing
            Dim member = target.GetType().GetMethod(invocation.MethodName, CType(invocation.MethodSignature, Type()))
            If member IsNot Nothing Then result = member.Invoke(target, invocation.Args)
            Dim answer = TryCast(invocation.MethodBase, MethodInfo)?.ReturnType
            If result Is Nothing AndAlso answer IsNot Nothing AndAlso answer.IsValueType AndAlso answer IsNot GetType(Void) Then
                result = Activator.CreateInstance(answer)
            End If
            Return New ReturnMessage(result, Nothing, 0, invocation.LogicalCallContext, invocation)
        End Function

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.IsInterface OrElse fromType.IsAssignableFrom(GetProxiedType())
        End Function

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName
    End Class

    ''' <summary>The engine of one WebBrowser control, and the document of its page.</summary>
    Public Class Engine
        Private owner As Control
        Private ReadOnly history As New List(Of String)
        Private current As Integer = -1

        Public Event LoadStarted As LoadStartedEventHandler
        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event LoadFinished As LoadFinishedEventHandler

        Public Property Navigation As Object
        Public Property Title As String = ""

        Public ReadOnly Property Url As String
            Get
                Return If(current < 0, Nothing, Shown(history(current)))
            End Get
        End Property

        Public ReadOnly Property Document As Object
            Get
                Return New Forwarder(GetType(IDocument), Me).GetTransparentProxy()
            End Get
        End Property

        Public Function Load(handle As IntPtr, width As Integer, height As Integer) As Boolean
            owner = Control.FromHandle(handle)
            Dim browser = CType(owner, System.Windows.Forms.WebBrowser)
            ' Mono's WebBrowser builds the document that DocumentTitle reads only when Document is
            ' read, so this handler, added before the program's own, reads it.
            AddHandler browser.DocumentCompleted, Sub() browser.Document.GetType()
            ' The control's finalizer would only shut this engine down, which holds nothing to free;
            ' run at the process's end, its call through the proxy fails and ends the process badly.
            GC.SuppressFinalize(browser)
            Return True
        End Function

        Public Sub Go(url As String)
            If Not url.Contains("://") Then url = If(url = "", "about:blank", "http://" & url)
            ' Text that no address can be made of is kept as it is, and its load fails.
            Dim parsed As Uri = Nothing
            Dim address = If(Uri.TryCreate(url, UriKind.Absolute, parsed), parsed.AbsoluteUri, url)
            history.RemoveRange(current + 1, history.Count - current - 1)
            history.Add(address)
            current = history.Count - 1
            Open(address)
        End Sub

        Public Function Back() As Boolean
            If Not CanGoBack Then Return False
            current -= 1
            Open(history(current))
            Return True
        End Function

        Public Function Forward() As Boolean
            If Not CanGoForward Then Return False
            current += 1
            Open(history(current))
            Return True
        End Function

        Public Sub Reload()
            If current >= 0 Then Open(history(current))
        End Sub

        Public Sub Reload(reloadOption As ReloadOption)
            Reload()
        End Sub

        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return current > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return current < history.Count - 1
            End Get
        End Property

        Public ReadOnly Property HistoryCount As Integer
            Get
                Return history.Count
            End Get
        End Property

        Private Sub Open(address As String)
            RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(Shown(address), ""))
            Threading.ThreadPool.QueueUserWorkItem(Sub() Fetch(address))
        End Sub

        Private Sub Fetch(address As String)
            Dim pageTitle As String = ""
            Try
                ' The blank page has nothing to fetch.
                If address = "about:blank" Then Exit Try
                Using response = WebRequest.Create(address).GetResponse(), reader As New StreamReader(response.GetResponseStream())
                    Dim found = Regex.Match(reader.ReadToEnd(), "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                    pageTitle = WebUtility.HtmlDecode(found.Groups(1).Value).Trim()
                End Using
            Catch ex As System.Exception
                ' As a browser shows its error page, a failed load still finishes, titled by the error.
                pageTitle = ex.Message
            End Try
            If owner.IsHandleCreated Then owner.BeginInvoke(Sub() Finish(address, pageTitle))
        End Sub

        Private Sub Finish(address As String, pageTitle As String)
            ' A load that a later navigation has replaced, or whose control is gone, is dropped.
            If owner.IsDisposed OrElse history(current) <> address Then Return
            Title = pageTitle
            RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(Shown(address)))
            RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(Shown(address)))
        End Sub

        ''' <summary>
        ''' The address that the events and the document give for a page: one that no address could
        ''' be made of shows as the blank page, which stands for its error page.
        ''' </summary>
        Private Shared Function Shown(address As String) As String
            Return If(Uri.TryCreate(address, UriKind.Absolute, Nothing), address, "about:blank")
        End Function
    End Class
End Namespace
