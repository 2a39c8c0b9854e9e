' STAND-IN: a browser engine for Mono's WinForms WebBrowser, loaded by Mono when
' MONO_BROWSER_ENGINE=webkit and mono-webkit.dll sits beside the program (or in MONO_PATH).
' It renders nothing. It fetches each page (http through WebClient, which honours http_proxy;
' local files; about:blank), takes its <title>, keeps a back/forward history and raises the
' load events on the UI thread after Navigate has returned. A failed fetch ends on an error page
' under res://shdoclc.dll/, as Internet Explorer's does.
Namespace Mono.WebKit

    ''' <summary>
    ''' The class Mono creates and casts to IWebBrowser. Visual Basic cannot declare that
    ''' interface's CreateNewWindow event (its delegate returns a value), so this class does not
    ''' implement it: creating it gives a proxy that answers as IWebBrowser and hands each call to
    ''' Motore, member by name. Members Motore lacks are never needed here and do nothing.
    ''' </summary>
    <Inoltro()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Public Class InoltroAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New Inoltro(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Public Class Inoltro
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private motore As New Motore

        Public Sub New(ByVal tipo As Type)
            MyBase.New(tipo)
        End Sub

        Public Overrides Function Invoke(ByVal messaggio As IMessage) As IMessage
            If TypeOf messaggio Is IConstructionCallMessage Then Return New ConstructionResponse(Nothing, Nothing)
            Dim chiamata As IMethodCallMessage = CType(messaggio, IMethodCallMessage)
            Dim metodo As Reflection.MethodInfo = GetType(Motore).GetMethod(chiamata.MethodName, CType(chiamata.MethodSignature, Type()))
            Dim esito As Object = Nothing
            If metodo IsNot Nothing Then esito = metodo.Invoke(motore, chiamata.Args)
            Return New ReturnMessage(esito, Nothing, 0, Nothing, chiamata)
        End Function

        Public Function CanCastTo(ByVal tipo As Type, ByVal oggetto As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return tipo Is GetType(IWebBrowser) Or tipo.IsAssignableFrom(GetType(WebBrowser))
        End Function

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName
    End Class

    ''' <summary>
    ''' The engine: the members of IWebBrowser that the control uses, and its navigation.
    ''' </summary>
    Public Class Motore
        Implements INavigation

        Private controllo As System.Windows.Forms.Control
        Private documento As New Documento
        Private storia As New List(Of String)
        Private posizione As Integer = -1
        ''' <summary>
        ''' Counts the loads started, so that a load overtaken by a newer one raises nothing more.
        ''' </summary>
        Private caricamento As Integer

        Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
            controllo = System.Windows.Forms.Control.FromHandle(handle)
            ' The control gives DocumentTitle only once its Document has been read after a load.
            Dim browser As System.Windows.Forms.WebBrowser = TryCast(controllo, System.Windows.Forms.WebBrowser)
            If browser IsNot Nothing Then AddHandler browser.DocumentCompleted, Sub() browser.Document.ToString()
            Return True
        End Function

        Public ReadOnly Property Document As IDocument
            Get
                Return documento
            End Get
        End Property

        Public ReadOnly Property Navigation As INavigation
            Get
                Return Me
            End Get
        End Property

        Public Sub Go(ByVal url As String) Implements INavigation.Go
            ' A local path becomes a file:// address, which the control's Uri accepts.
            If System.IO.Path.IsPathRooted(url) Then url = New Uri(System.IO.Path.GetFullPath(url)).AbsoluteUri
            If posizione < storia.Count - 1 Then storia.RemoveRange(posizione + 1, storia.Count - posizione - 1)
            storia.Add(url)
            posizione = storia.Count - 1
            Carica(url)
        End Sub

        ''' <summary>
        ''' The flags are ignored and the address loads as a plain Go, whereas a real engine acts on
        ''' them, for instance to bypass the cache or to keep the load out of history.
        ''' </summary>
        Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
            Go(url)
        End Sub

        Public Function Back() As Boolean Implements INavigation.Back
            Return Sposta(posizione - 1)
        End Function

        Public Function Forward() As Boolean Implements INavigation.Forward
            Return Sposta(posizione + 1)
        End Function

        Public Sub Go(ByVal index As Integer) Implements INavigation.Go
            Sposta(index)
        End Sub

        Public Sub Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
            Sposta(If(relative, posizione + index, index))
        End Sub

        ''' <summary>
        ''' Loads the history entry at index, if there is one other than the current.
        ''' </summary>
        Private Function Sposta(ByVal index As Integer) As Boolean
            If index < 0 Or index >= storia.Count Or index = posizione Then Return False
            posizione = index
            Carica(storia(posizione))
            Return True
        End Function

        Public Sub Reload() Implements INavigation.Reload
            If posizione >= 0 Then Carica(storia(posizione))
        End Sub

        ''' <summary>
        ''' The option is ignored, so every kind of reload behaves alike here, whereas a real engine
        ''' uses it to choose how far to bypass the cache.
        ''' </summary>
        Public Sub Reload(ByVal opzione As ReloadOption) Implements INavigation.Reload
            Reload()
        End Sub

        ''' <summary>
        ''' A real engine halts the load in progress, but here nothing is interrupted. Raising the
        ''' counter only makes the current load drop the events it has not yet raised, and a fetch
        ''' already queued on the thread pool still runs to its end.
        ''' </summary>
        Public Sub [Stop]() Implements INavigation.Stop
            Threading.Interlocked.Increment(caricamento)
        End Sub

        Public Sub Home() Implements INavigation.Home
            Go("about:blank")
        End Sub

        Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
            Get
                Return posizione > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
            Get
                Return posizione < storia.Count - 1
            End Get
        End Property

        Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
            Get
                Return storia.Count
            End Get
        End Property

        ''' <summary>
        ''' Loads an address: LoadStarted on the UI thread once Navigate has returned, the fetch on a
        ''' worker thread, then the other events back on the UI thread. A load overtaken by a newer
        ''' one raises nothing more.
        ''' </summary>
        Private Sub Carica(ByVal url As String)
            Dim numero As Integer = Threading.Interlocked.Increment(caricamento)
            controllo.BeginInvoke(
                Sub()
                    If numero <> caricamento Then Exit Sub
                    Dim avvio As New LoadStartedEventArgs(url, "")
                    RaiseEvent LoadStarted(Me, avvio)
                    If Not avvio.Cancel Then Threading.ThreadPool.QueueUserWorkItem(Sub() Scarica(numero, url))
                End Sub)
        End Sub

        Private Sub Scarica(ByVal numero As Integer, ByVal url As String)
            Dim pagina As String
            Dim indirizzo As String = url
            Try
                If url = "about:blank" Then
                    pagina = ""
                ElseIf url.StartsWith("file:") Then
                    pagina = System.IO.File.ReadAllText(New Uri(url).LocalPath)
                Else
                    ' Only the page's own text is fetched, with a new WebClient each time. Unlike
                    ' a real engine, this loads no images, scripts or frames, and no cookies carry
                    ' over from one page to the next.
                    pagina = New System.Net.WebClient().DownloadString(url)
                End If
            Catch ex As System.Exception
                indirizzo = "res://shdoclc.dll/navcancl.htm#" & url
                pagina = "<html><head><title>Impossibile visualizzare la pagina</title></head><body>" & ex.Message & "</body></html>"
            End Try
            Dim titolo As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(pagina, "<title>(.*?)</title>", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline)
            Try
                controllo.BeginInvoke(
                    Sub()
                        If numero <> caricamento Then Exit Sub
                        If indirizzo <> url Then storia(posizione) = indirizzo
                        documento.Url = indirizzo
                        documento.Title = Net.WebUtility.HtmlDecode(titolo.Groups(1).Value.Trim())
                        ' LoadCommited, ProgressChanged and LoadFinished all come together once
                        ' the whole page is in hand, and progress is reported only as 100 of 100,
                        ' whereas a real engine spreads these over the download.
                        RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(indirizzo))
                        RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs(100, 100))
                        RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(indirizzo))
                    End Sub)
            Catch ex As InvalidOperationException
                ' The control has been closed meanwhile: there is no one left to tell.
            End Try
        End Sub

        Public Event LoadStarted As LoadStartedEventHandler
        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event ProgressChanged As ProgressChangedEventHandler
        Public Event LoadFinished As LoadFinishedEventHandler
    End Class

    ''' <summary>
    ''' The loaded page as the control sees it: its address and title; the rest are stubs.
    ''' </summary>
    Public Class Documento
        Implements IDocument

        Public Property Url As String = "about:blank" Implements IDocument.Url
        Public Property Title As String = "" Implements IDocument.Title

        ''' <summary>
        ''' From here on, the document and node members are empty. Properties stay Nothing or their
        ''' initial value, and methods do nothing or return Nothing. Scripts are not run and no
        ''' events are raised, whereas a real engine would expose the page's elements and run its
        ''' script.
        ''' </summary>
        Public ReadOnly Property Active As IElement Implements IDocument.Active
        Public Property ActiveLinkColor As String Implements IDocument.ActiveLinkColor
        Public ReadOnly Property Anchors As IElementCollection Implements IDocument.Anchors
        Public ReadOnly Property Applets As IElementCollection Implements IDocument.Applets
        Public Property Background As String Implements IDocument.Background
        Public Property BackColor As String Implements IDocument.BackColor
        Public ReadOnly Property Body As IElement Implements IDocument.Body
        Public Property Charset As String Implements IDocument.Charset
        Public Property Cookie As String Implements IDocument.Cookie
        Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
        Public ReadOnly Property DocType As IDocumentType Implements IDocument.DocType
        Public ReadOnly Property Domain As String Implements IDocument.Domain
        Public Property ForeColor As String Implements IDocument.ForeColor
        Public ReadOnly Property Forms As IElementCollection Implements IDocument.Forms
        Public ReadOnly Property Images As IElementCollection Implements IDocument.Images
        Public ReadOnly Property Implementation As IDOMImplementation Implements IDocument.Implementation
        Public Property LinkColor As String Implements IDocument.LinkColor
        Public ReadOnly Property Links As IElementCollection Implements IDocument.Links
        Public ReadOnly Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
        Public Property VisitedLinkColor As String Implements IDocument.VisitedLinkColor
        Public ReadOnly Property Window As IWindow Implements IDocument.Window
        Public Function CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute : End Function
        Public Function CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement : End Function
        Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById : End Function
        Public Function GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement : End Function
        Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IDocument.GetElementsByTagName : End Function
        Public Sub Write(ByVal text As String) Implements IDocument.Write : End Sub
        Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript : End Function
        Public Function Codice() As Integer Implements IDocument.GetHashCode, INode.GetHashCode
            Return MyBase.GetHashCode()
        End Function
        Public Function Uguale(ByVal obj As Object) As Boolean Implements INode.Equals
            Return MyBase.Equals(obj)
        End Function
        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped

        Public ReadOnly Property Attributes As IAttributeCollection Implements INode.Attributes
        Public ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
        Public ReadOnly Property FirstChild As INode Implements INode.FirstChild
        Public ReadOnly Property LastChild As INode Implements INode.LastChild
        Public ReadOnly Property LocalName As String Implements INode.LocalName
        Public ReadOnly Property [Next] As INode Implements INode.Next
        Public ReadOnly Property Owner As IDocument Implements INode.Owner
        Public ReadOnly Property Parent As INode Implements INode.Parent
        Public ReadOnly Property Previous As INode Implements INode.Previous
        Public ReadOnly Property Type As NodeType = NodeType.Document Implements INode.Type
        Public Property Value As String Implements INode.Value
        Public ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject
        Public Function InsertBefore(ByVal newChild As INode, ByVal refChild As INode) As INode Implements INode.InsertBefore : End Function
        Public Function ReplaceChild(ByVal newChild As INode, ByVal oldChild As INode) As INode Implements INode.ReplaceChild : End Function
        Public Function RemoveChild(ByVal child As INode) As INode Implements INode.RemoveChild : End Function
        Public Function AppendChild(ByVal child As INode) As INode Implements INode.AppendChild : End Function
        Public Sub FireEvent(ByVal eventName As String) Implements INode.FireEvent : End Sub
        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.AttachEventHandler : End Sub
        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.DetachEventHandler : End Sub
        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.AttachEventHandler : End Sub
        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.DetachEventHandler : End Sub
        Public Event Click As NodeEventHandler Implements INode.Click
        Public Event DoubleClick As NodeEventHandler Implements INode.DoubleClick
        Public Event KeyDown As NodeEventHandler Implements INode.KeyDown
        Public Event KeyPress As NodeEventHandler Implements INode.KeyPress
        Public Event KeyUp As NodeEventHandler Implements INode.KeyUp
        Public Event MouseDown As NodeEventHandler Implements INode.MouseDown
        Public Event MouseEnter As NodeEventHandler Implements INode.MouseEnter
        Public Event MouseLeave As NodeEventHandler Implements INode.MouseLeave
        Public Event MouseMove As NodeEventHandler Implements INode.MouseMove
        Public Event MouseOver As NodeEventHandler Implements INode.MouseOver
        Public Event MouseUp As NodeEventHandler Implements INode.MouseUp
        Public Event OnFocus As NodeEventHandler Implements INode.OnFocus
        Public Event OnBlur As NodeEventHandler Implements INode.OnBlur
    End Class

End Namespace
