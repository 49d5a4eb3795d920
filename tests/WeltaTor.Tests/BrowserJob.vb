' The constructor serves four HTML pages, a search page and a 40×30 red PNG, then clears the saved
' history and thumbnails and resets the settings. It then loads the tables and shows the default
' main window. The helpers look into the main window's tab control, open pages, and act as the
' user would. PressKey and ClickAt call Control's protected OnKeyDown and OnMouseClick through
' reflection, so the handlers run without real input. HistoryRows reads back the history file the
' program saved. Dispose closes every open form and then stops the server.
Imports System.Reflection
Imports WeltaTor.My

''' <summary>
''' What every browsing test starts from: a saved history emptied, the tables loaded as the start
''' loads them, WeltaTor's main window shown, and pages served on 127.0.0.1.
''' </summary>
Public MustInherit Class BrowserJob
    Implements IDisposable

    Protected ReadOnly server As New LocalServer
    Protected ReadOnly AppData As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    Protected ReadOnly Thumbnails As String = Path.Combine(AppData, "WeltaTor", "Thumbnails")
    Protected ReadOnly main As frmMain

    Public Sub New()
        ' Tests right-click or click at (12,12) and expect the first element of a page, here the
        ' link, to be under the pointer.
        server.Add("one.html", "<html><head><title>One</title></head><body><a href=""two.html"">Two</a><p>First page</p><img src=""red.png""></body></html>")
        server.Add("two.html", "<html><head><title>Two</title></head><body><p>Second page</p></body></html>")
        ' target="_blank" makes a left click on this link ask for a new window.
        server.Add("blank.html", "<html><head><title>Blank</title></head><body><a href=""two.html"" target=""_blank"">Two</a></body></html>")
        server.Add("image.html", "<html><head><title>Image</title></head><body><img src=""red.png""></body></html>")
        server.Add("search", "<html><head><title>Results</title></head><body>Found</body></html>")
        ' The tests check this image's 40×30 size after the program fetches it.
        Using red As New Bitmap(40, 30), stream As New MemoryStream
            Graphics.FromImage(red).Clear(Color.Red)
            red.Save(stream, Imaging.ImageFormat.Png)
            server.Pages("red.png") = stream.ToArray()
        End Using
        ' Removing the history file and the thumbnails gives each test an empty history, so
        ' HistoryRows holds only the pages that test opened.
        File.Delete(Path.Combine(AppData, "weltator_history.xml"))
        If Directory.Exists(Thumbnails) Then Directory.Delete(Thumbnails, True)
        ' Resetting first means settings changed by one test, such as AllowDownloads or the search
        ' provider, do not reach the next test.
        MySettings.Default.Reset()
        MyApplication.LoadTables()
        ' My.Forms gives the default instance. Once Dispose has closed it, the next test's access
        ' creates a new one.
        main = MyProject.Forms.frmMain
        main.Show()
    End Sub

    Protected Function Url(ByVal page As String) As String
        Return server.Url & page
    End Function

    ''' <summary>Searches go to the local server's "search" page, terms joined by "+".</summary>
    Protected Sub UseLocalSearch()
        ' The {searchterms} placeholder takes the typed words joined by the separator, so "red
        ' fox" becomes search?q=red+fox.
        MySettings.Default.SelectedSearchProvider = Url("search?q={searchterms}")
        MySettings.Default.SelectedSearchProviderTermSeparator = "+"
    End Sub

    ''' <summary>The form in the selected tab of the main window.</summary>
    Protected Function Current(Of T As Form)() As T
        ' TryCast gives Nothing when the selected tab holds a form of another type.
        Return TryCast(CType(main.tc1.SelectedTab, MdiTabControl.TabPage).Form, T)
    End Function

    Protected Function TabForms() As List(Of Form)
        Return main.tc1.Controls.Cast(Of MdiTabControl.TabPage).Select(Function(page) page.Form).ToList()
    End Function

    ''' <summary>Waits until the selected tab holds a T whose title is the given one.</summary>
    Protected Function OpenedTab(Of T As Form)(ByVal title As String) As T
        ' The tab is selected before its page has loaded, so the wait also checks the title.
        WaitUntil(Function() Current(Of T)() IsNot Nothing AndAlso Current(Of T)().Text = title)
        Return Current(Of T)()
    End Function

    ''' <summary>Opens a page in a new Gecko tab, as the program's openers do.</summary>
    Protected Function OpenGecko(ByVal page As String, ByVal title As String) As frmBrowser
        ' The tab is added with an empty title; the page comes from UrlToGoDirectlyOnStartup when
        ' the form starts.
        AppManager.AddTab(New MdiTabControl.TabPage(New frmBrowser With {.UrlToGoDirectlyOnStartup = Url(page)}), "")
        Return OpenedTab(Of frmBrowser)(title)
    End Function

    Protected Shared Sub PressKey(ByVal control As Control, ByVal key As Keys)
        ' Invoking through Control's method still dispatches to the control's overrides, because
        ' OnKeyDown is overridable.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Types into an address box and presses Enter.</summary>
    Protected Shared Sub Enter(ByVal box As ToolStripTextBox, ByVal text As String)
        box.Text = text
        ' The key goes to the TextBox hosted inside the ToolStripTextBox, which is the control
        ' that raises the key events.
        PressKey(box.Control, Keys.Enter)
    End Sub

    Protected Shared Sub ClickAt(ByVal control As Control, ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        ' A single click at (x, y) with no wheel movement.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    Protected Function HistoryRows() As List(Of String)
        ' The columns are declared as text before ReadXml, so the file's rows fill these named
        ' columns even without a schema.
        Dim saved As New DataTable("history")
        For Each column In {"URL", "Title", "DateTime", "InternalReference"}
            saved.Columns.Add(column)
        Next
        saved.ReadXml(Path.Combine(AppData, "weltator_history.xml"))
        ' Each row becomes "URL Title InternalReference" joined by spaces; tests take the last
        ' word as the reference.
        Return saved.Rows.Cast(Of DataRow).Select(Function(row) CStr(row("URL")) & " " & CStr(row("Title")) & " " & CStr(row("InternalReference"))).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied before the loop, because closing forms changes OpenForms. Forms are
        ' closed newest first.
        For Each form As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            form.Close()
        Next
        ' Lets the close messages be handled before the server goes away.
        Application.DoEvents()
        server.Dispose()
    End Sub
End Class
