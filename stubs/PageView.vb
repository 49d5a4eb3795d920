' Stand-in page engine (not a real renderer), shared by the Skybound.Gecko and WebKit stand-ins.
' It loads http, https and file pages and shows their text, links and images, one word after the
' other; keeps the back and forward history; scrolls and scales the text. There is no script
' engine here: a javascript: address is not run, and a page's scripts and styles are left out.
Imports System.Net
Imports System.Text.RegularExpressions

Namespace StandIn

    Public MustInherit Class PageView
        Inherits Control

        ''' <summary>One word, image or line break of the page, with the link it belongs to.</summary>
        Protected Class PageRun
            Public Text As String
            Public ImageSource As String
            Public Image As Image
            Public Link As String
            Public Target As String
            Public Bounds As Rectangle
        End Class

        Private ReadOnly history As New List(Of Uri)
        Private position As Integer = -1
        Private runs As New List(Of PageRun)
        Private address As Uri
        Private html As String = ""
        Private title As String = ""
        Private status As String = ""
        Private zoom As Single = 1
        Private top As Integer
        Private left As Integer
        Private contentHeight As Integer
        Private contentWidth As Integer
        Private selected As Boolean
        Protected Pointed As PageRun

        Public Sub New()
            SetStyle(ControlStyles.Selectable Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Url As Uri
            Get
                Return address
            End Get
        End Property

        Public ReadOnly Property DocumentTitle As String
            Get
                Return title
            End Get
        End Property

        Public ReadOnly Property StatusText As String
            Get
                Return status
            End Get
        End Property

        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return position > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return position < history.Count - 1
            End Get
        End Property

        ''' <summary>The HTML of the loaded page, as it came.</summary>
        Public ReadOnly Property Source As String
            Get
                Return html
            End Get
        End Property

        Protected ReadOnly Property HasSelection As Boolean
            Get
                Return selected AndAlso runs.Count > 0
            End Get
        End Property

        ''' <summary>The selected text: the whole page after SelectAll, else nothing.</summary>
        Protected ReadOnly Property SelectionText As String
            Get
                ' Selection is all or nothing here: only SelectAll or Ctrl+A selects, and a mouse
                ' drag selects no text, unlike a real browser engine.
                If Not HasSelection Then Return ""
                Dim text As New System.Text.StringBuilder
                For Each run In runs
                    If run.Text Is Nothing AndAlso run.ImageSource Is Nothing Then
                        text.AppendLine()
                    ElseIf run.Text IsNot Nothing Then
                        If text.Length > 0 AndAlso Not text.ToString.EndsWith(vbLf) Then text.Append(" ")
                        text.Append(run.Text)
                    End If
                Next
                Return text.ToString.Trim()
            End Get
        End Property

        Protected Property TextScale As Single
            Get
                Return zoom
            End Get
            Set(ByVal value As Single)
                zoom = value
                Relayout()
            End Set
        End Property

        Protected Property ScrollTop As Integer
            Get
                Return top
            End Get
            Set(ByVal value As Integer)
                top = Math.Max(0, Math.Min(value, ContentSize.Height - ClientSize.Height))
                Invalidate()
            End Set
        End Property

        Protected Property ScrollLeft As Integer
            Get
                Return left
            End Get
            Set(ByVal value As Integer)
                left = Math.Max(0, Math.Min(value, ContentSize.Width - ClientSize.Width))
                Invalidate()
            End Set
        End Property

        ''' <summary>The size of what the page shows, at least the size of the control.</summary>
        Protected ReadOnly Property ContentSize As Size
            Get
                Return New Size(Math.Max(contentWidth, ClientSize.Width), Math.Max(contentHeight, ClientSize.Height))
            End Get
        End Property

        Public Sub Navigate(ByVal target As String)
            If String.IsNullOrEmpty(target) OrElse target.Trim() = "" Then Exit Sub
            target = target.Trim()
            ' No script engine: a javascript: address does nothing.
            If target.StartsWith("javascript:", StringComparison.OrdinalIgnoreCase) Then Exit Sub
            Dim uri As Uri = Nothing
            If Not Uri.TryCreate(target, UriKind.Absolute, uri) OrElse (uri.Scheme = Uri.UriSchemeFile AndAlso Not target.Contains(":")) Then
                uri = New Uri("http://" & target)
            End If
            Load(uri, True)
        End Sub

        Public Sub GoBack()
            If CanGoBack Then
                position -= 1
                Load(history(position), False)
            End If
        End Sub

        Public Sub GoForward()
            If CanGoForward Then
                position += 1
                Load(history(position), False)
            End If
        End Sub

        Protected Sub ReloadPage()
            If address IsNot Nothing Then Load(address, False)
        End Sub

        Public Sub SelectAll()
            selected = True
            Invalidate()
        End Sub

        ''' <summary>Draws what the control shows at its scroll position, as the screen shows it.</summary>
        Public Shadows Sub DrawToBitmap(ByVal bitmap As Bitmap, ByVal targetBounds As Rectangle)
            Using g As Graphics = Graphics.FromImage(bitmap)
                g.SetClip(targetBounds)
                g.TranslateTransform(targetBounds.X, targetBounds.Y)
                Paint(g)
            End Using
        End Sub

        ' Hooks for the engines' own events, in the order a load raises them.
        Protected Overridable Sub OnNavigatingTo(ByVal target As Uri)
        End Sub
        Protected Overridable Sub OnProgress(ByVal current As Integer, ByVal maximum As Integer)
        End Sub
        Protected Overridable Sub OnStatusChanged()
        End Sub
        Protected Overridable Sub OnTitleChanged()
        End Sub
        Protected Overridable Sub OnHistoryChanged(ByVal backChanged As Boolean, ByVal forwardChanged As Boolean)
        End Sub
        Protected Overridable Sub OnLoaded()
        End Sub
        Protected Overridable Sub OnNewWindow(ByVal link As String)
        End Sub
        Protected Overridable Sub OnPageContextMenu(ByVal location As Point)
        End Sub

        ''' <summary>
        ''' The fetch, every image download and the layout all run on the calling thread before Load
        ''' returns, so Navigate, GoBack and GoForward block until OnLoaded has run; Gecko and
        ''' WebKit load asynchronously and raise their events after Navigate returns.
        ''' </summary>
        Private Sub Load(ByVal target As Uri, ByVal record As Boolean)
            Dim couldGoBack As Boolean = CanGoBack, couldGoForward As Boolean = CanGoForward
            OnNavigatingTo(target)
            SetStatus("Loading " & target.ToString & "...")
            OnProgress(0, 100)
            html = Fetch(target)
            address = target
            If record Then
                If position < history.Count - 1 Then history.RemoveRange(position + 1, history.Count - position - 1)
                history.Add(target)
                position = history.Count - 1
            End If
            Dim found As Match = Regex.Match(html, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            title = If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value).Trim(), "")
            runs = Parse(html, target)
            selected = False
            top = 0
            left = 0
            Relayout()
            OnTitleChanged()
            OnProgress(100, 100)
            SetStatus("")
            OnHistoryChanged(couldGoBack <> CanGoBack, couldGoForward <> CanGoForward)
            OnLoaded()
        End Sub

        Private Sub SetStatus(ByVal text As String)
            status = text
            OnStatusChanged()
        End Sub

        ''' <summary>The page's text; a file that isn't text shows as an empty page.</summary>
        Private Shared Function Fetch(ByVal target As Uri) As String
            Try
                Select Case target.Scheme
                    Case "about"
                        ' Every about: address, about:blank or any other, gives an empty page
                        ' here, whereas Gecko shows its own built-in about: pages.
                        Return ""
                    Case Uri.UriSchemeFile
                        Return File.ReadAllText(target.LocalPath)
                    Case Uri.UriSchemeHttp, Uri.UriSchemeHttps
                        Using client As New WebClient
                            Dim data As Byte() = client.DownloadData(target)
                            Dim kind As String = If(client.ResponseHeaders("Content-Type"), "text/html")
                            ' What isn't text (a file, an image) is named by its address, as a browser's title does.
                            If Not kind.StartsWith("text") Then Return "<title>" & WebUtility.HtmlEncode(Path.GetFileName(target.LocalPath)) & "</title>"
                            ' All text is decoded as UTF-8, whatever charset the Content-Type
                            ' header or the page declares, whereas a real browser engine uses the
                            ' declared charset.
                            Return System.Text.Encoding.UTF8.GetString(data)
                        End Using
                    Case Else
                        Return "<title>" & WebUtility.HtmlEncode(target.ToString) & "</title>This address can't be shown here."
                End Select
            Catch ex As Exception
                Return "<title>Problem loading page</title>" & WebUtility.HtmlEncode(ex.Message)
            End Try
        End Function

        Private Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
            Dim found As Match = Regex.Match(tag, "\b" & name & "\s*=\s*(""([^""]*)""|'([^']*)'|([^\s>]+))", RegexOptions.IgnoreCase)
            If Not found.Success Then Return Nothing
            Return WebUtility.HtmlDecode(found.Groups(2).Value & found.Groups(3).Value & found.Groups(4).Value)
        End Function

        Private Shared Function Resolve(ByVal page As Uri, ByVal link As String) As String
            Dim full As Uri = Nothing
            If link IsNot Nothing AndAlso Uri.TryCreate(page, link, full) Then Return full.ToString
            Return link
        End Function

        Private Shared Function LoadImage(ByVal source As String) As Image
            Try
                Dim uri As New Uri(source)
                Dim data As Byte() = If(uri.IsFile, File.ReadAllBytes(uri.LocalPath), New WebClient().DownloadData(uri))
                Return Image.FromStream(New MemoryStream(data))
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Shared Function Parse(ByVal page As String, ByVal base As Uri) As List(Of PageRun)
            Dim result As New List(Of PageRun)
            Dim link As String = Nothing, target As String = Nothing
            page = Regex.Replace(page, "<!--.*?-->|<(script|style|title|head)\b.*?</\1\s*>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            For Each part As Match In Regex.Matches(page, "<(/?)(\w+)([^>]*)>|([^<]+)")
                If part.Groups(4).Success Then
                    For Each word In WebUtility.HtmlDecode(part.Groups(4).Value).Split({" "c, vbTab, vbCr, vbLf, ChrW(160)}, StringSplitOptions.RemoveEmptyEntries)
                        result.Add(New PageRun With {.Text = word, .Link = link, .Target = target})
                    Next
                    Continue For
                End If
                Dim closing As Boolean = part.Groups(1).Value = "/"
                Select Case part.Groups(2).Value.ToLowerInvariant()
                    Case "a"
                        link = If(closing, Nothing, Resolve(base, Attribute(part.Value, "href")))
                        target = If(closing, Nothing, Attribute(part.Value, "target"))
                    Case "img"
                        Dim source As String = Resolve(base, Attribute(part.Value, "src"))
                        result.Add(New PageRun With {.ImageSource = source, .Image = LoadImage(source), .Text = Attribute(part.Value, "alt"), .Link = link, .Target = target})
                    Case "br", "p", "div", "h1", "h2", "h3", "h4", "h5", "h6", "li", "tr", "ul", "ol", "table", "hr", "pre", "blockquote", "form"
                        If result.Count > 0 AndAlso (result(result.Count - 1).Text IsNot Nothing OrElse result(result.Count - 1).ImageSource IsNot Nothing) Then result.Add(New PageRun)
                End Select
            Next
            Return result
        End Function

        Private Sub Relayout()
            Const margin As Integer = 8
            Dim x As Integer = margin, y As Integer = margin, lineHeight As Integer = 0
            Dim width As Integer = Math.Max(ClientSize.Width - 2 * margin, 50)
            contentWidth = 0
            Using font As Font = PageFont(), measure As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(measure)
                Dim space As Integer = font.Height \ 3
                For Each run In runs
                    Dim size As Size
                    If run.ImageSource IsNot Nothing Then
                        size = If(run.Image Is Nothing, New Size(32, 32), run.Image.Size)
                    ElseIf run.Text IsNot Nothing Then
                        size = TextRenderer.MeasureText(g, run.Text, font, Size.Empty, TextFormatFlags.NoPadding)
                    Else
                        x = margin
                        y += Math.Max(lineHeight, font.Height)
                        lineHeight = 0
                        Continue For
                    End If
                    If x > margin AndAlso x + size.Width > margin + width Then
                        x = margin
                        y += Math.Max(lineHeight, font.Height)
                        lineHeight = 0
                    End If
                    run.Bounds = New Rectangle(x, y, size.Width, size.Height)
                    x += size.Width + space
                    lineHeight = Math.Max(lineHeight, size.Height)
                    contentWidth = Math.Max(contentWidth, run.Bounds.Right + margin)
                Next
            End Using
            contentHeight = y + lineHeight + margin
            Invalidate()
        End Sub

        Private Function PageFont() As Font
            Return New Font(Font.FontFamily, Font.Size * Math.Max(zoom, 0.25F))
        End Function

        Private Overloads Sub Paint(ByVal g As Graphics)
            g.Clear(BackColor)
            g.TranslateTransform(-left, -top)
            Using font As Font = PageFont(), linkFont As New Font(font, FontStyle.Underline)
                For Each run In runs
                    If run.ImageSource IsNot Nothing Then
                        If run.Image IsNot Nothing Then
                            g.DrawImage(run.Image, run.Bounds)
                        Else
                            g.DrawRectangle(Pens.Gray, run.Bounds)
                        End If
                    ElseIf run.Text IsNot Nothing Then
                        If selected Then g.FillRectangle(SystemBrushes.Highlight, run.Bounds)
                        Dim color As Color = If(selected, SystemColors.HighlightText, If(run.Link IsNot Nothing, Color.Blue, ForeColor))
                        TextRenderer.DrawText(g, run.Text, If(run.Link IsNot Nothing, linkFont, font), run.Bounds.Location, color, TextFormatFlags.NoPadding)
                    End If
                Next
            End Using
            g.ResetTransform()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Paint(e.Graphics)
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Relayout()
        End Sub

        Private Function RunAt(ByVal location As Point) As PageRun
            For Each run In runs
                If run.Bounds.Contains(location.X + left, location.Y + top) AndAlso (run.Text IsNot Nothing OrElse run.ImageSource IsNot Nothing) Then Return run
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Focus()
            Dim run As PageRun = RunAt(e.Location)
            If e.Button = MouseButtons.Right Then
                Pointed = run
                OnPageContextMenu(e.Location)
            ElseIf e.Button = MouseButtons.Left Then
                selected = False
                Invalidate()
                If run IsNot Nothing AndAlso run.Link IsNot Nothing Then
                    If run.Target = "_blank" Then OnNewWindow(run.Link) Else Navigate(run.Link)
                End If
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If (ModifierKeys And Keys.Control) = 0 Then ScrollTop -= e.Delta
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Control AndAlso e.KeyCode = Keys.A Then SelectAll()
            If e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.PageDown Then ScrollTop += If(e.KeyCode = Keys.Down, 40, ClientSize.Height)
            If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.PageUp Then ScrollTop -= If(e.KeyCode = Keys.Up, 40, ClientSize.Height)
        End Sub
    End Class
End Namespace
