' Stand-in for the WebKit engine that Mono's WebBrowser loads (assembly mono-webkit, class
' Mono.WebKit.WebBrowser) under MONO_BROWSER_ENGINE=webkit. It is no browser: it fetches pages over
' HTTP (http_proxy honoured, as WebClient does), knows each element's tag, attributes and form, and
' on a click posts the clicked element's form and loads the answer. No scripts, no rendering.
Imports System.Collections
Imports System.Net
Imports System.Reflection
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

    ' The class Mono's WebBrowser makes. Visual Basic can't declare IWebBrowser's CreateNewWindow event
    ' (its delegate returns a value), so making this class gives the transparent proxy of an Engine,
    ' which answers IWebBrowser's calls.
    <EngineProxy>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Friend Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return New Engine().GetTransparentProxy()
        End Function
    End Class

    Friend Class Engine
        Inherits RealProxy
        Implements INavigation

        Private Page As Node
        Private Context As SynchronizationContext
        Private ReadOnly Handlers As New Dictionary(Of String, [Delegate])

        Public Sub New()
            MyBase.New(GetType(IWebBrowser))
        End Sub

        ' IWebBrowser's events are kept by name; its other members are this class's public members of
        ' the same name, and those that are missing do nothing.
        Public Overrides Function Invoke(message As IMessage) As IMessage
            If TypeOf message Is IConstructionCallMessage Then Return EnterpriseServicesHelper.CreateConstructionReturnMessage(message, GetTransparentProxy())
            Dim msgCall As IMethodCallMessage = message
            Dim name As String = msgCall.MethodName
            Dim result As Object = Nothing
            If name.StartsWith("add_") Then
                Handlers(name.Substring(4)) = [Delegate].Combine(Handler(name.Substring(4)), msgCall.Args(0))
            ElseIf name.StartsWith("remove_") Then
                Handlers(name.Substring(7)) = [Delegate].Remove(Handler(name.Substring(7)), msgCall.Args(0))
            Else
                Dim method As MethodInfo = GetType(Engine).GetMethod(name, msgCall.MethodSignature)
                Try
                    If method IsNot Nothing Then result = method.Invoke(Me, msgCall.Args)
                Catch ex As TargetInvocationException
                    Return New ReturnMessage(ex.InnerException, msgCall)
                End Try
            End If
            Return New ReturnMessage(result, Nothing, 0, msgCall.LogicalCallContext, msgCall)
        End Function

        Private Function Handler(name As String) As [Delegate]
            Dim found As [Delegate] = Nothing
            Handlers.TryGetValue(name, found)
            Return found
        End Function

        Public Function Load(handle As IntPtr, width As Integer, height As Integer) As Boolean
            Context = SynchronizationContext.Current
            Return True
        End Function

        Public ReadOnly Property Initialized As Boolean
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property Document As IDocument
            Get
                Return Page
            End Get
        End Property

        Public ReadOnly Property Navigation As INavigation
            Get
                Return Me
            End Get
        End Property

        Public Sub Go(url As String) Implements INavigation.Go
            Open(url, Nothing)
        End Sub

        Public Sub Go(url As String, flags As LoadFlags) Implements INavigation.Go
            Open(url, Nothing)
        End Sub

        ' Posts the form of the clicked element: its named fields (of the buttons only the clicked one), urlencoded.
        Friend Sub Submit(clicked As Node)
            If clicked.Form Is Nothing Then Exit Sub
            Dim fields As New List(Of String)
            For Each field As Node In Page.Elements
                Dim name As String = field.GetAttribute("name")
                Dim type As String = field.GetAttribute("type").ToLowerInvariant()
                ' Every named element of the form is sent with its value attribute, apart from
                ' buttons other than the clicked one. A browser also leaves out disabled controls
                ' and unchecked checkboxes and radio buttons, and sends a textarea's text and a
                ' select's chosen option, which no value attribute holds.
                If field.Form Is clicked.Form AndAlso name <> "" AndAlso (field Is clicked OrElse Not (field.TagName = "BUTTON" OrElse type = "submit" OrElse type = "button")) Then
                    ' Spaces go out as %20 here, where a browser encoding a form as
                    ' application/x-www-form-urlencoded writes them as +.
                    fields.Add(Uri.EscapeDataString(name) & "=" & Uri.EscapeDataString(field.GetAttribute("value")))
                End If
            Next
            ' The form is always posted, whatever its method attribute says. A browser sends a
            ' form that has no method, or has method get, as a GET with the fields in the query
            ' string.
            Open(New Uri(New Uri(Page.Url), clicked.Form.GetAttribute("action")).ToString(), String.Join("&", fields))
        End Sub

        ' Loads the page later on the window's thread, as a browser does, then raises the load events.
        Private Sub Open(url As String, postData As String)
            Context.Post(Sub() Show(url, postData), Nothing)
        End Sub

        Private Sub Show(url As String, postData As String)
            Dim html As String = ""
            Using client As New WebClient With {.Encoding = Encoding.UTF8}
                ' WebClient throws for a 4xx or 5xx answer, so such a page loads here as an empty
                ' page, with the load events raised as for any other page. A browser shows the
                ' body that the server sent with the error status.
                Try
                    If postData Is Nothing Then
                        html = client.DownloadString(url)
                    Else
                        client.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
                        html = client.UploadString(url, "POST", postData)
                    End If
                Catch ex As WebException
                End Try
            End Using
            ' LoadStarted is raised here only after the answer has come, just before LoadCommited.
            ' A browser engine raises it when the request begins.
            Handler("LoadStarted")?.DynamicInvoke(GetTransparentProxy(), New LoadStartedEventArgs(url, ""))
            Page = Node.Parse(html, url, Me)
            Handler("LoadCommited")?.DynamicInvoke(GetTransparentProxy(), New LoadCommitedEventArgs(url))
            Handler("LoadFinished")?.DynamicInvoke(GetTransparentProxy(), New LoadFinishedEventArgs(url))
        End Sub

        Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack, INavigation.CanGoForward
            Get
                Return False
            End Get
        End Property
        Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
            Get
                Return 0
            End Get
        End Property
        Public Function Back() As Boolean Implements INavigation.Back, INavigation.Forward
            Return False
        End Function
        Public Sub Home() Implements INavigation.Home, INavigation.Reload, INavigation.Stop
            Throw New NotSupportedException()
        End Sub
        ' Mono's WebBrowser asks for this (ReloadOption.None: only if expired) whenever a dialog disables
        ' or enables its window, and drops its document until the page has loaded. No page expires here:
        ' the same page is loaded again at once.
        Public Sub Reload(opt As ReloadOption) Implements INavigation.Reload
            If opt <> ReloadOption.None Then Throw New NotSupportedException()
            If Page IsNot Nothing Then Handler("LoadFinished")?.DynamicInvoke(GetTransparentProxy(), New LoadFinishedEventArgs(Page.Url))
        End Sub
        Public Sub Go(offset As Integer) Implements INavigation.Go
            Throw New NotSupportedException()
        End Sub
        Public Sub Go(offset As Integer, relative As Boolean) Implements INavigation.Go
            Throw New NotSupportedException()
        End Sub
    End Class

    ' The page and each of its elements. The page holds the elements; an element's Owner is the
    ' element itself, so that Mono's InvokeMember("click"), which runs its script on the Owner, knows
    ' what was clicked.
    Friend Class Node
        Implements IDocument, IElement

        Private Shared ReadOnly TagPattern As New Regex("<(/?)([A-Za-z][\w-]*)((?:[^>""']|""[^""]*""|'[^']*')*)>")
        Private Shared ReadOnly AttributePattern As New Regex("([^\s=/]+)(?:\s*=\s*(?:""([^""]*)""|'([^']*)'|([^\s>]+)))?")

        Friend Page As Node
        Friend Browser As Engine
        Friend Form As Node
        Friend Elements As New Nodes
        Private ReadOnly Tag As String
        Private ReadOnly Attributes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly Address As String

        Private Sub New(tag As String, address As String)
            Me.Tag = tag.ToUpperInvariant()
            Me.Address = address
        End Sub

        Friend Shared Function Parse(html As String, url As String, browser As Engine) As Node
            Dim page As New Node("html", url) With {.Browser = browser}
            page.Page = page
            Dim form As Node = Nothing
            ' Tags are found by a pattern run over the whole text, so tags written inside HTML
            ' comments or script text also become elements here, where a browser's parser treats
            ' them as text. The elements are kept flat, in document order.
            For Each found As Match In TagPattern.Matches(html)
                Dim tag As String = found.Groups(2).Value.ToLowerInvariant()
                If found.Groups(1).Value = "/" Then
                    If tag = "form" Then form = Nothing
                    Continue For
                End If
                Dim element As New Node(tag, url) With {.Page = page}
                For Each attribute As Match In AttributePattern.Matches(found.Groups(3).Value)
                    element.Attributes(attribute.Groups(1).Value) = WebUtility.HtmlDecode(attribute.Groups(2).Value & attribute.Groups(3).Value & attribute.Groups(4).Value)
                Next
                ' A form tag met inside an open form starts a new form here. A browser's parser
                ' ignores a form start tag nested in another form, so the fields after it stay
                ' with the outer form.
                If tag = "form" Then form = element
                element.Form = form
                page.Elements.Add(element)
            Next
            Return page
        End Function

        Public Function GetAttribute(name As String) As String Implements IElement.GetAttribute
            Dim value As String = Nothing
            Return If(Attributes.TryGetValue(name, value), value, "")
        End Function

        Public Sub SetAttribute(name As String, value As String) Implements IElement.SetAttribute
            Attributes(name) = value
        End Sub

        Public Function HasAttribute(name As String) As Boolean Implements IElement.HasAttribute
            Return Attributes.ContainsKey(name)
        End Function

        Public Function GetElementById(id As String) As IElement Implements IDocument.GetElementById
            For Each element As Node In Page.Elements
                If element.GetAttribute("id") = id Then Return element
            Next
            Return Nothing
        End Function

        Public Function InvokeScript(script As String) As String Implements IDocument.InvokeScript
            If script = "eval ('click()');" AndAlso Me IsNot Page Then
                Page.Browser.Submit(Me)
            Else
                Throw New NotSupportedException(script)
            End If
            Return ""
        End Function

        Public ReadOnly Property TagName As String Implements IElement.TagName, INode.LocalName
            Get
                Return Tag
            End Get
        End Property

        Public ReadOnly Property Url As String Implements IDocument.Url
            Get
                Return Address
            End Get
        End Property

        Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
            Get
                Return Page
            End Get
        End Property

        Public ReadOnly Property All As IElementCollection Implements IElement.All
            Get
                If Me IsNot Page Then Throw New NotSupportedException()
                Return Elements
            End Get
        End Property

        Public ReadOnly Property Owner As IDocument Implements INode.Owner
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Type As NodeType Implements INode.Type
            Get
                Return If(Me Is Page, NodeType.Document, NodeType.Element)
            End Get
        End Property

        Public Overrides Function GetHashCode() As Integer Implements INode.GetHashCode, IDocument.GetHashCode, IElement.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        Public Overrides Function Equals(other As Object) As Boolean Implements INode.Equals
            Return MyBase.Equals(other)
        End Function

        ' What no caller reaches.
        Public Event NodeEvent As NodeEventHandler Implements INode.Click, INode.DoubleClick, INode.KeyDown, INode.KeyPress, INode.KeyUp, INode.MouseDown, INode.MouseEnter, INode.MouseLeave, INode.MouseMove, INode.MouseOver, INode.MouseUp, INode.OnFocus, INode.OnBlur
        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped

        Private Property Text As String Implements IDocument.ActiveLinkColor, IDocument.Background, IDocument.BackColor, IDocument.Charset, IDocument.Cookie, IDocument.Domain, IDocument.ForeColor, IDocument.LinkColor, IDocument.Title, IDocument.VisitedLinkColor, IElement.InnerText, IElement.InnerHTML, IElement.OuterText, IElement.OuterHTML, IElement.Style, INode.Value
            Get
                Throw New NotSupportedException()
            End Get
            Set(value As String)
                Throw New NotSupportedException()
            End Set
        End Property
        Private Property Number As Integer Implements IElement.ClientWidth, IElement.ClientHeight, IElement.ScrollHeight, IElement.ScrollWidth, IElement.ScrollLeft, IElement.ScrollTop, IElement.OffsetHeight, IElement.OffsetWidth, IElement.OffsetLeft, IElement.OffsetTop, IElement.TabIndex
            Get
                Throw New NotSupportedException()
            End Get
            Set(value As Integer)
                Throw New NotSupportedException()
            End Set
        End Property
        Private Property Disabled As Boolean Implements IElement.Disabled
            Get
                Throw New NotSupportedException()
            End Get
            Set(value As Boolean)
                Throw New NotSupportedException()
            End Set
        End Property
        Private ReadOnly Property OtherElement As IElement Implements IDocument.Active, IDocument.Body, IElement.OffsetParent
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property OtherElements As IElementCollection Implements IDocument.Anchors, IDocument.Applets, IDocument.Forms, IDocument.Images, IDocument.Links, IElement.Children
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property OtherNode As INode Implements INode.FirstChild, INode.LastChild, INode.Next, INode.Parent, INode.Previous
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property DocType As IDocumentType Implements IDocument.DocType
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property Implementation As IDOMImplementation Implements IDocument.Implementation
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property Window As IWindow Implements IDocument.Window
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property AttributeNodes As IAttributeCollection Implements INode.Attributes
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private ReadOnly Property ContentStream As IO.Stream Implements IElement.ContentStream
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Private Function CreateAttribute(name As String) As IAttribute Implements IDocument.CreateAttribute
            Throw New NotSupportedException()
        End Function
        Private Function CreateElement(tagName As String) As IElement Implements IDocument.CreateElement
            Throw New NotSupportedException()
        End Function
        Private Function GetElement(x As Integer, y As Integer) As IElement Implements IDocument.GetElement
            Throw New NotSupportedException()
        End Function
        Private Function GetElementsByTagName(name As String) As IElementCollection Implements IDocument.GetElementsByTagName, IElement.GetElementsByTagName
            Throw New NotSupportedException()
        End Function
        Private Sub Write(text As String) Implements IDocument.Write
            Throw New NotSupportedException()
        End Sub
        Private Function AppendChild(child As IElement) As IElement Implements IElement.AppendChild
            Throw New NotSupportedException()
        End Function
        Private Function AppendChild(child As INode) As INode Implements INode.AppendChild, INode.RemoveChild
            Throw New NotSupportedException()
        End Function
        Private Function InsertBefore(child As INode, other As INode) As INode Implements INode.InsertBefore, INode.ReplaceChild
            Throw New NotSupportedException()
        End Function
        Private Sub Focus() Implements IElement.Focus, IElement.Blur
            Throw New NotSupportedException()
        End Sub
        Private Sub ScrollIntoView(alignWithTop As Boolean) Implements IElement.ScrollIntoView
            Throw New NotSupportedException()
        End Sub
        Private Sub FireEvent(name As String) Implements INode.FireEvent
            Throw New NotSupportedException()
        End Sub
        Private Sub AttachEventHandler(name As String, handler As EventHandler) Implements INode.AttachEventHandler, INode.DetachEventHandler
            Throw New NotSupportedException()
        End Sub
        Private Sub AttachEventHandler(name As String, handler As [Delegate]) Implements INode.AttachEventHandler, INode.DetachEventHandler
            Throw New NotSupportedException()
        End Sub
    End Class

    Friend Class Nodes
        Inherits ArrayList
        Implements IElementCollection

        Private Property Element(index As Integer) As IElement Implements IElementCollection.Item
            Get
                Return MyBase.Item(index)
            End Get
            Set(value As IElement)
                MyBase.Item(index) = value
            End Set
        End Property

        Private Property Node(index As Integer) As INode Implements INodeList.Item
            Get
                Return MyBase.Item(index)
            End Get
            Set(value As INode)
                MyBase.Item(index) = value
            End Set
        End Property

        Public Overrides Function GetHashCode() As Integer Implements INodeList.GetHashCode, IElementCollection.GetHashCode
            Return MyBase.GetHashCode()
        End Function
    End Class

End Namespace
