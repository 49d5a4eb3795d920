' Stand-in for Skybound.Gecko (GeckoFX, the Gecko browser engine): a plain stand-in, not the
' renderer. The page engine is StandIn.PageView (PageView.vb): it shows a page's text, links and
' images and runs no scripts, so javascript: addresses (find in page, print) do nothing here.
Imports System.Text.RegularExpressions

Namespace Skybound.Gecko

    Public Class GeckoWebBrowser
        Inherits StandIn.PageView

        Public Event CanGoBackChanged As EventHandler
        Public Event CanGoForwardChanged As EventHandler
        Public Event CreateWindow As EventHandler(Of GeckoCreateWindowEventArgs)
        Public Event DocumentCompleted As EventHandler
        Public Event DocumentTitleChanged As EventHandler
        Public Event Navigating As EventHandler(Of GeckoNavigatingEventArgs)
        Public Event ProgressChanged As EventHandler(Of GeckoProgressEventArgs)
        Public Event ShowContextMenu As EventHandler(Of GeckoContextMenuEventArgs)
        Public Event StatusTextChanged As EventHandler

        Private ReadOnly pageWindow As New GeckoWindow(Me)

        Public ReadOnly Property Document As GeckoDocument
            Get
                Return New GeckoDocument(Me)
            End Get
        End Property

        Public ReadOnly Property Window As GeckoWindow
            Get
                Return pageWindow
            End Get
        End Property

        Public Sub Reload()
            ReloadPage()
        End Sub

        Public ReadOnly Property CanCopySelection As Boolean
            Get
                Return HasSelection
            End Get
        End Property

        ''' <summary>Pages here are never editable, so nothing can be cut or pasted.</summary>
        Public ReadOnly Property CanCutSelection As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property CanPaste As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property CanCopyLinkLocation As Boolean
            Get
                Return Pointed IsNot Nothing AndAlso Pointed.Link IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property CanCopyImageLocation As Boolean
            Get
                Return Pointed IsNot Nothing AndAlso Pointed.ImageSource IsNot Nothing
            End Get
        End Property

        Public Sub CopySelection()
            If HasSelection Then Clipboard.SetText(SelectionText)
        End Sub

        Public Sub CutSelection()
        End Sub

        Public Sub Paste()
        End Sub

        Public Sub CopyLinkLocation()
            If CanCopyLinkLocation Then Clipboard.SetText(Pointed.Link)
        End Sub

        Public Sub CopyImageLocation()
            If CanCopyImageLocation Then Clipboard.SetText(Pointed.ImageSource)
        End Sub

        Public Sub CopyImageContents()
            If CanCopyImageLocation AndAlso Pointed.Image IsNot Nothing Then Clipboard.SetImage(Pointed.Image)
        End Sub

        ''' <summary>Shows the page's HTML in a window of its own.</summary>
        Public Sub ViewSource()
            Dim viewer As New Form With {.Text = "Source of " & If(Url IsNot Nothing, Url.ToString, ""), .Size = New Size(700, 500)}
            viewer.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Text = Source})
            viewer.Show()
        End Sub

        Public Sub SaveDocument(ByVal filename As String)
            File.WriteAllText(filename, Source)
        End Sub

        Public Sub ShowPageProperties()
            MessageBox.Show("Address: " & If(Url IsNot Nothing, Url.ToString, "") & vbLf & "Title: " & DocumentTitle, "Page properties")
        End Sub

        Protected Overrides Sub OnNavigatingTo(ByVal target As Uri)
            RaiseEvent Navigating(Me, New GeckoNavigatingEventArgs(target))
        End Sub

        Protected Overrides Sub OnProgress(ByVal current As Integer, ByVal maximum As Integer)
            RaiseEvent ProgressChanged(Me, New GeckoProgressEventArgs(current, maximum))
        End Sub

        Protected Overrides Sub OnStatusChanged()
            RaiseEvent StatusTextChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTitleChanged()
            RaiseEvent DocumentTitleChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnHistoryChanged(ByVal backChanged As Boolean, ByVal forwardChanged As Boolean)
            If backChanged Then RaiseEvent CanGoBackChanged(Me, EventArgs.Empty)
            If forwardChanged Then RaiseEvent CanGoForwardChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnLoaded()
            RaiseEvent DocumentCompleted(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The handler hands back the browser that shows the new window's page.</summary>
        Protected Overrides Sub OnNewWindow(ByVal link As String)
            Dim e As New GeckoCreateWindowEventArgs
            RaiseEvent CreateWindow(Me, e)
            If e.WebBrowser IsNot Nothing Then e.WebBrowser.Navigate(link)
        End Sub

        Protected Overrides Sub OnPageContextMenu(ByVal location As Point)
            Dim e As New GeckoContextMenuEventArgs With {.Location = location, .AssociatedLink = If(Pointed IsNot Nothing, Pointed.Link, Nothing)}
            RaiseEvent ShowContextMenu(Me, e)
            If e.ContextMenu IsNot Nothing Then e.ContextMenu.Show(Me, location)
        End Sub

        Friend Function ReadScroll(ByVal vertical As Boolean) As Integer
            Return If(vertical, ScrollTop, ScrollLeft)
        End Function

        Friend Sub WriteScroll(ByVal vertical As Boolean, ByVal value As Integer)
            If vertical Then ScrollTop = value Else ScrollLeft = value
        End Sub

        Friend ReadOnly Property PageSize As Size
            Get
                Return ContentSize
            End Get
        End Property

        Friend Property Zoom As Single
            Get
                Return TextScale
            End Get
            Set(ByVal value As Single)
                TextScale = value
            End Set
        End Property
    End Class

    Public Class GeckoWindow
        Private ReadOnly browser As GeckoWebBrowser

        Friend Sub New(ByVal owner As GeckoWebBrowser)
            browser = owner
        End Sub

        Public Property TextZoom As Single
            Get
                Return browser.Zoom
            End Get
            Set(ByVal value As Single)
                browser.Zoom = value
            End Set
        End Property
    End Class

    Public Class GeckoDocument
        Private ReadOnly browser As GeckoWebBrowser

        Friend Sub New(ByVal owner As GeckoWebBrowser)
            browser = owner
        End Sub

        Public ReadOnly Property Url As Uri
            Get
                Return browser.Url
            End Get
        End Property

        Public ReadOnly Property DocumentElement As GeckoElement
            Get
                ' Built with no attributes, so GetAttribute on this element, or on Body below,
                ' gives Nothing even when the page's tag has attributes. GeckoFX reads them from
                ' the document.
                Return New GeckoElement(browser, "html", Nothing)
            End Get
        End Property

        Public ReadOnly Property Body As GeckoElement
            Get
                Return New GeckoElement(browser, "body", Nothing)
            End Get
        End Property

        ''' <summary>The page's elements of that tag, with their attributes as the HTML writes them.</summary>
        Public Function GetElementsByTagName(ByVal tagName As String) As List(Of GeckoElement)
            Dim found As New List(Of GeckoElement)
            ' The elements come from a regular expression over the page's HTML source, not from a
            ' parsed document as in GeckoFX. A tag written inside a comment or script text is
            ' found too.
            For Each tag As Match In Regex.Matches(browser.Source, "<" & Regex.Escape(tagName) & "\b([^>]*)>", RegexOptions.IgnoreCase)
                Dim attributes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                ' Only attributes written with a value are kept. A bare attribute such as checked
                ' is left out, where GeckoFX reports it with an empty value. When a name repeats,
                ' the last value wins, where an HTML parser keeps the first.
                For Each pair As Match In Regex.Matches(tag.Groups(1).Value, "([\w-]+)\s*=\s*(""([^""]*)""|'([^']*)'|([^\s>]+))")
                    attributes(pair.Groups(1).Value) = Net.WebUtility.HtmlDecode(pair.Groups(3).Value & pair.Groups(4).Value & pair.Groups(5).Value)
                Next
                found.Add(New GeckoElement(browser, tagName, attributes))
            Next
            Return found
        End Function
    End Class

    ''' <summary>An element of the page. Its scroll values and sizes are those of the whole page.</summary>
    Public Class GeckoElement
        Private ReadOnly browser As GeckoWebBrowser
        Private ReadOnly attributes As Dictionary(Of String, String)
        Public ReadOnly TagName As String

        Friend Sub New(ByVal owner As GeckoWebBrowser, ByVal tag As String, ByVal values As Dictionary(Of String, String))
            browser = owner
            TagName = tag
            attributes = If(values, New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase))
        End Sub

        ''' <summary>
        ''' Changes only this object's own dictionary; the shown page and its source stay as they
        ''' were. In GeckoFX, setting an attribute changes the element in the document.
        ''' </summary>
        Public Sub SetAttribute(ByVal name As String, ByVal value As String)
            attributes(name) = value
        End Sub

        Public Function GetAttribute(ByVal name As String) As String
            Dim value As String = Nothing
            attributes.TryGetValue(name, value)
            Return value
        End Function

        Public ReadOnly Property ScrollHeight As Integer
            Get
                Return browser.PageSize.Height
            End Get
        End Property

        Public ReadOnly Property ScrollWidth As Integer
            Get
                Return browser.PageSize.Width
            End Get
        End Property

        Public ReadOnly Property ClientHeight As Integer
            Get
                Return browser.ClientSize.Height
            End Get
        End Property

        Public ReadOnly Property ClientWidth As Integer
            Get
                Return browser.ClientSize.Width
            End Get
        End Property

        Public Property ScrollTop As Integer
            Get
                Return browser.ReadScroll(True)
            End Get
            Set(ByVal value As Integer)
                browser.WriteScroll(True, value)
            End Set
        End Property

        Public Property ScrollLeft As Integer
            Get
                Return browser.ReadScroll(False)
            End Get
            Set(ByVal value As Integer)
                browser.WriteScroll(False, value)
            End Set
        End Property
    End Class

    Public Class GeckoCreateWindowEventArgs
        Inherits EventArgs
        Public WebBrowser As GeckoWebBrowser
    End Class

    Public Class GeckoNavigatingEventArgs
        Inherits EventArgs
        Public ReadOnly Uri As Uri

        Public Sub New(ByVal target As Uri)
            Uri = target
        End Sub
    End Class

    Public Class GeckoProgressEventArgs
        Inherits EventArgs
        Public ReadOnly CurrentProgress As Integer
        Public ReadOnly MaximumProgress As Integer

        Public Sub New(ByVal current As Integer, ByVal maximum As Integer)
            CurrentProgress = current
            MaximumProgress = maximum
        End Sub
    End Class

    Public Class GeckoContextMenuEventArgs
        Inherits EventArgs
        Public ContextMenu As ContextMenu
        Public AssociatedLink As String
        Public Location As Point
    End Class
End Namespace
