''' <summary>
''' Runs one browser tab: it ties the toolbar, address box, status panel, find panel, context menu
''' and text zoom to the events and methods of wb. When the form is first shown it navigates from
''' UrlToGoOnStartup, which may become a search, or else from UrlToGoDirectlyOnStartup, so callers
''' set these fields before the tab is shown. Navigating shows the requested URL and can pass it to
''' a download form in a new tab. A finished non-blank page is added to AppManager.historydatatable
''' with a thumbnail. The link handlers of the context menu read linkContextMenuURL, which the
''' menu-opening handler fills.
''' </summary>
Public Class frmBrowser
    ''' <summary>
    ''' Start text that takes priority over UrlToGoDirectlyOnStartup when it is not empty; it goes
    ''' through the same search-or-address test as text typed into the address box.
    ''' </summary>
    Public UrlToGoOnStartup As String = ""
    ''' <summary>
    ''' Address navigated as given when UrlToGoOnStartup is empty; the new-tab, new-window and
    ''' new-window handlers set only this field.
    ''' </summary>
    Public UrlToGoDirectlyOnStartup As String = ""
    Public IsPrivateBrowsing As Boolean = False
    ''' <summary>
    ''' Set to the finished document's URL in DocumentCompleted; nothing else in this class reads
    ''' it.
    ''' </summary>
    Public CurrentURL As String
    Dim oElement As HtmlElement
    ''' <summary>
    ''' Filled from e.AssociatedLink only when the menu opens over a link, so after a right-click
    ''' elsewhere it still holds the previous link.
    ''' </summary>
    Public linkContextMenuURL As String
    Public imageContextMenuURL As String

    Private Sub wb_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.CanGoBackChanged
        ' Mirrors the history state onto btnBack; the context-menu Back item reaches the same
        ' action through btnBack.PerformClick.
        If (wb.CanGoBack) Then
            btnBack.Enabled = True
        Else
            btnBack.Enabled = False
        End If
    End Sub

    Private Sub wb_CanGoForwardChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.CanGoForwardChanged
        If (wb.CanGoForward) Then
            btnForward.Enabled = True
        Else
            btnForward.Enabled = False
        End If
    End Sub

    Private Sub wb_CreateWindow(ByVal sender As Object, ByVal e As Skybound.Gecko.GeckoCreateWindowEventArgs) Handles wb.CreateWindow
        ' The page asked for a new window. The engine gets the wb of a fresh frmBrowser through
        ' e.WebBrowser and loads the content there, so it opens as a tab. The form's start fields
        ' stay empty.
        Dim newfrmBrowser As New frmBrowser
        Dim newTabPage As New TabPage(newfrmBrowser)
        e.WebBrowser = newfrmBrowser.wb
        AppManager.AddTab(newTabPage, "")
    End Sub

    Private Sub wb_DocumentCompleted(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.DocumentCompleted
        Try
            Me.Text = wb.DocumentTitle
            txtAddress.Text = wb.Document.Url.ToString
            ' Only the https prefix triggers the shading. The colours are set here and in
            ' wb_Navigating and nowhere in this class are they set back.
            If txtAddress.Text.StartsWith("https://") Then
                txtAddress.BackColor = Color.FromName("Info")
                txtAddress.ForeColor = Color.Green
            End If
            CurrentURL = wb.Document.Url.ToString
            ' Blank pages are left out, so empty new tabs add no history rows or thumbnails.
            If wb.Document.Url.ToString <> "about:blank" Then
                ' 17-digit key laid out as yyyyMMddHHmmssfff with zero padding; month 3 becomes 03
                ' and millisecond 7 becomes 007. It names the thumbnail file and fills
                ' InternalReference, which links each row to its image.
                Dim TimeStampString = Format(My.Computer.Clock.LocalTime.Year, "0000") & Format(My.Computer.Clock.LocalTime.Month, "00") & Format(My.Computer.Clock.LocalTime.Day, "00") & Format(My.Computer.Clock.LocalTime.Hour, "00") & Format(My.Computer.Clock.LocalTime.Minute, "00") & Format(My.Computer.Clock.LocalTime.Second, "00") & Format(My.Computer.Clock.LocalTime.Millisecond, "000")
                Dim newHistoryUrlDataRow As DataRow = AppManager.historydatatable.NewRow
                newHistoryUrlDataRow("URL") = wb.Document.Url.ToString
                newHistoryUrlDataRow("Title") = wb.DocumentTitle
                ' Readable form of the same moment, laid out as yyyy/MM/dd HH:mm:ss.fff. The clock
                ' is read again for each part.
                newHistoryUrlDataRow("DateTime") = Format(My.Computer.Clock.LocalTime.Year, "0000") & "/" & Format(My.Computer.Clock.LocalTime.Month, "00") & "/" & Format(My.Computer.Clock.LocalTime.Day, "00") & " " & Format(My.Computer.Clock.LocalTime.Hour, "00") & ":" & Format(My.Computer.Clock.LocalTime.Minute, "00") & ":" & Format(My.Computer.Clock.LocalTime.Second, "00") & "." & Format(My.Computer.Clock.LocalTime.Millisecond, "000")
                newHistoryUrlDataRow("InternalReference") = TimeStampString
                Dim thumb As Bitmap = AppManager.TakePageThumbnail(wb)
                ' Creating an existing directory does nothing, so this runs on every page and
                ' ensures the folder exists before Save.
                IO.Directory.CreateDirectory(System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\WeltaTor\Thumbnails\")
                ' The file name is the bare timestamp with no extension, matching
                ' InternalReference.
                thumb.Save(System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/WeltaTor/Thumbnails/" & TimeStampString)
                ' Releases the bitmap's GDI resources once it is on disk.
                thumb.Dispose()
                ' The row is added only after the thumbnail is saved. If any earlier step throws,
                ' the catch skips the row, so no row points at a missing image.
                AppManager.historydatatable.Rows.Add(newHistoryUrlDataRow)
                ' The whole table is written again on each page load, so the XML file always holds
                ' the full history in memory.
                AppManager.historydatatable.WriteXml(System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\weltator_history.xml")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub wb_DocumentTitleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.DocumentTitleChanged
        ' Setting Me.Text also fires frmBrowser_TextChanged, which copies the title to the main
        ' window.
        Me.Text = wb.DocumentTitle
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        wb.GoBack()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click

        wb.GoForward()

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        wb.Reload()
    End Sub

    Private Sub wb_Navigating(ByVal sender As Object, ByVal e As Skybound.Gecko.GeckoNavigatingEventArgs) Handles wb.Navigating
        Try
            Dim reqURL As String = e.Uri.ToString
            ' The address box shows the requested URL before loading ends; DocumentCompleted later
            ' replaces it with the final document URL, which may differ after redirects.
            txtAddress.Text = reqURL
            If txtAddress.Text.StartsWith("https://") Then
                txtAddress.BackColor = Color.FromName("Info")
                txtAddress.ForeColor = Color.Green
            End If
            ' Each configured extension is tested as a suffix. With type zip, an address ending in
            ' a.zip matches, but a.zip?x=1 and A.ZIP do not, because EndsWith here is
            ' case-sensitive. Each matching entry opens its own downloader tab, so entries gz and
            ' tar.gz both fire for x.tar.gz.
            If My.Settings.AllowDownloads Then
                For Each type In My.Settings.FileTypesToDownload
                    If reqURL.EndsWith("." & type) Then

                        Dim nfrmMain As New MyDownloader.App.UI.MainForm
                        Dim nFrmMainTabPage As New TabPage(nfrmMain)
                        ' The URL must be set before the tab is added and before NewFileDownload
                        ' runs, since the downloader form reads it from this field.
                        nfrmMain.newDownloadAtStartupURL = reqURL
                        AppManager.AddTab(nFrmMainTabPage, "")
                        nfrmMain.NewFileDownload()
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress.KeyDown
        Try
            ' Only Enter acts; other keys just edit the text.
            If e.KeyCode = Keys.Enter Then
                ' The about: notices are only messages; the text then goes through the normal
                ' search-or-address branch below.
                If txtAddress.Text = "about:config" Then
                    MsgBox("WeltaTor detected that you are trying to access the advanced configuractions page (about:config)" & vbLf & "Some of the settings in this page do not apply to WeltaTor since this is not Mozilla Firefox." & vbLf & "Don't forget: [Editing about:config] This might void your warranty!")
                End If
                If txtAddress.Text = "about:robots" Then
                    MsgBox("WeltaTor detected that you are trying to access a pot of fun." & vbLf & "Why is this happening? Here are some reasons: you did a internet search about Mozilla Easter Eggs, or Firefox Easter Eggs, or simply Easter Eggs; You are visiting http://www.eggs.com; You were trying about: addresses just for fun." & vbLf & "Since this is not the Quick Brown Fox that Jumps Over The Lazy IE (oh sorry, I meant Dog), you are unable to get the about:robots page." & vbLf & vbLf & "Just a question... do you have a «Plastic Pal Who's Fun To Be With»? If yes, please send an email to feedback<at>mail<dot>example, preferably with pictures of you and your 'friend'.")
                End If
                ' A search runs only if the provider template has the {searchterms} placeholder;
                ' without it, Enter does nothing.
                If AppManager.IsASearch(txtAddress.Text) = True Then
                    If My.Settings.SelectedSearchProvider.Contains("{searchterms}") Then
                        Dim resultant As String = My.Settings.SelectedSearchProvider
                        Dim query As String = txtAddress.Text
                        ' Only spaces are swapped for the provider's separator; other characters
                        ' go in unchanged. With separator + and input red fox, the placeholder
                        ' becomes red+fox.
                        query = query.Replace(" ", My.Settings.SelectedSearchProviderTermSeparator)
                        resultant = resultant.Replace("{searchterms}", query)
                        wb.Navigate(resultant)
                    End If
                Else
                    wb.Navigate(txtAddress.Text)
                End If
            End If
        Catch ex As Exception
            ' Reports the error without ending the key handling; the False flag is passed through
            ' to AppManager.
            AppManager.ReportError(ex, False)
        End Try
    End Sub

    Private Sub frmBrowser_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Keeps AppManager.CurrentFormBrowser pointed at the tab that last had focus, for code
        ' outside this form.
        AppManager.CurrentFormBrowser = Me
    End Sub

    Private Sub frmBrowser_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cleared before the disposal below so nothing outside keeps using a form that is being
        ' torn down.
        AppManager.CurrentFormBrowser = Nothing
        Try
            ' Disposes the child controls, wb among them, then the form itself. Any exception ends
            ' the loop and is ignored.
            For Each ctl In Me.Controls
                ctl.Dispose()
            Next ctl
            Me.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmBrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Mono sizes a ToolStripTextBox to its text at each layout: keep the designed width.
        txtAddress.Control.MinimumSize = New Size(480, 0) : txtAddress.Control.MaximumSize = New Size(480, 0) : ToolStrip1.PerformLayout()
        ' The status panel starts hidden; progress or status text shows it later.
        pnlStatus.Hide()
        ' Processes pending window messages so the layout change is applied before loading
        ' continues.
        Application.DoEvents()
    End Sub

    Private Sub wb_ProgressChanged(ByVal sender As Object, ByVal e As Skybound.Gecko.GeckoProgressEventArgs) Handles wb.ProgressChanged
        ' Converts progress to a percent; 30 of 120 gives 25.
        prgStatus.Value = (e.CurrentProgress / e.MaximumProgress) * 100
        ' The bar is hidden only at exactly 100, so it shows through every partial step.
        If prgStatus.Value = 100 Then
            prgStatus.Hide()
        Else
            prgStatus.Show()
        End If
        ' The panel stays visible while loading or while status text is present.
        ' wb_StatusTextChanged uses the same test, so whichever event fires last decides.
        If prgStatus.Value = 100 And txtStatus.Text = "" Then
            pnlStatus.Hide()
        Else
            pnlStatus.Show()
        End If
    End Sub

    Private Sub wb_ShowContextMenu(ByVal sender As Object, ByVal e As Skybound.Gecko.GeckoContextMenuEventArgs) Handles wb.ShowContextMenu
        ' Clearing e.ContextMenu drops the engine's own menu; normalContext is shown in its place
        ' at the end.
        e.ContextMenu = Nothing
        ' Each group of items follows the matching Can* check on wb, so the menu shows only
        ' actions that fit where the user clicked.
        If wb.CanCopyLinkLocation Then
            linkContextMenuURL = e.AssociatedLink
            OpenLinkInNewTabToolStripMenuItem.Visible = True
            OpenLinkInNewWindowToolStripMenuItem.Visible = True
            CopyLinkAddressToolStripMenuItem1.Visible = True
            linkSeparator.Visible = True
        Else
            OpenLinkInNewTabToolStripMenuItem.Visible = False
            OpenLinkInNewWindowToolStripMenuItem.Visible = False
            CopyLinkAddressToolStripMenuItem1.Visible = False
            linkSeparator.Visible = False
        End If

        If wb.CanCopyImageLocation Then
            CopyImageToolStripMenuItem1.Visible = True
            CopyImageURLToolStripMenuItem1.Visible = True
            OpenImageInANewTabToolStripMenuItem1.Visible = True
            imageSeparator.Visible = True
        Else
            CopyImageToolStripMenuItem1.Visible = False
            CopyImageURLToolStripMenuItem1.Visible = False
            OpenImageInANewTabToolStripMenuItem1.Visible = False
            imageSeparator.Visible = False
        End If
        ' The edit separator shows when at least one of Copy, Cut or Paste below is visible.
        If wb.CanCopySelection Or wb.CanCutSelection Or wb.CanPaste Then
            editSeparator.Visible = True
        Else
            editSeparator.Visible = False
        End If
        If wb.CanCopySelection Then
            CopyToolStripMenuItem.Visible = True
        Else
            CopyToolStripMenuItem.Visible = False
        End If
        If wb.CanCutSelection Then
            CutToolStripMenuItem.Visible = True
        Else
            CutToolStripMenuItem.Visible = False
        End If
        If wb.CanPaste Then
            PasteToolStripMenuItem.Visible = True
        Else
            PasteToolStripMenuItem.Visible = False
        End If
        ' e.Location is passed with wb, so the menu opens where the click happened.
        normalContext.Show(wb, e.Location)
    End Sub

    Private Sub wb_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.StatusTextChanged
        txtStatus.Text = wb.StatusText
        ' Empty status text hides the label; the panel test below then decides whether the whole
        ' panel hides.
        If txtStatus.Text = "" Then
            txtStatus.Hide()
        Else
            txtStatus.Show()
        End If
        If prgStatus.Value = 100 And txtStatus.Text = "" Then
            pnlStatus.Hide()
        Else
            pnlStatus.Show()
        End If
    End Sub

    Private Sub CortarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CortarToolStripMenuItem.Click
        wb.CutSelection()
    End Sub

    Private Sub CopiarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem1.Click
        wb.CopySelection()
    End Sub

    Private Sub ColarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColarToolStripMenuItem1.Click
        wb.Paste()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        wb.SelectAll()
    End Sub

    Private Sub ProcurarNaPáginaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcurarNaPáginaToolStripMenuItem.Click
        ' Only shows the find panel; Button2 hides it again.
        pnlFind.Show()
    End Sub

    Private Sub VerCódigoFonteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerCódigoFonteToolStripMenuItem.Click
        wb.ViewSource()
    End Sub

    Private Sub GuardarPáginaComoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarPáginaComoToolStripMenuItem.Click
        Try
            Dim sfd As New SaveFileDialog
            sfd.Filter = "HTML File (*.html)|*.html|HTML File (*.htm)|*.htm|All files (*.*)|*.*"
            sfd.Title = "Select a folder and insert a file name to save web page"
            ' The dialog result is not checked. After a cancel, the empty FileName reaches
            ' SaveDocument, and an error from any cause leads to the single message in the catch.
            sfd.ShowDialog()
            wb.SaveDocument(sfd.FileName)
        Catch ex As Exception
            MsgBox("Page saving aborted, due to an error or user cancelling.")
        End Try
    End Sub

    Private Sub GravarTodasAsImagensToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GravarTodasAsImagensToolStripMenuItem.Click
        Dim newfrmScrapeImages As New frmScrapeImages
        ' The scraper form gets a reference to this tab's wb.
        newfrmScrapeImages.SenderWebBrowser = wb
        newfrmScrapeImages.Show()
    End Sub

    Private Sub ExplorarDocumentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExplorarDocumentoToolStripMenuItem.Click
        ' On Error Resume Next skips any failing statement, so a failure partway can leave the
        ' explorer unloaded or not added.
        On Error Resume Next
        Dim newfrmDocExplorer As New frmDocExplorer
        newfrmDocExplorer.deWB.Navigate(wb.Url.ToString)
        ' Adds the tab straight to tc1 of the default frmMain rather than through
        ' AppManager.AddTab.
        frmMain.tc1.TabPages.Add(newfrmDocExplorer)
    End Sub

    Private Sub PropriedadesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropriedadesToolStripMenuItem.Click
        frmModernProperties.Show()
    End Sub

    Private Sub OldViewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OldViewToolStripMenuItem.Click
        wb.ShowPageProperties()
    End Sub

    Private Sub VisualizarPropriedadesAvançadasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisualizarPropriedadesAvançadasToolStripMenuItem.Click
        Dim sfrmProperties As New frmProperties
        ' oElement is never assigned in this class, so it is passed on as it stands.
        sfrmProperties.obj = oElement
        sfrmProperties.Show()
    End Sub

    Private Sub frmBrowser_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Hides the status panel on every repaint; the progress and status handlers show it again
        ' when needed.
        pnlStatus.Hide()
    End Sub

    Private Sub frmBrowser_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Registers the tab here as well as in Activated, so it counts as current even before it
        ' is first activated.
        AppManager.CurrentFormBrowser = Me
        ' Lets pending messages run before navigation begins, so the new tab is drawn first.
        Application.DoEvents()
        ' A non-empty UrlToGoOnStartup always wins, even if it is a search the provider template
        ' cannot build. In that case nothing loads and UrlToGoDirectlyOnStartup is ignored.
        If UrlToGoOnStartup <> "" Then
            If AppManager.IsASearch(UrlToGoOnStartup) = True Then
                If My.Settings.SelectedSearchProvider.Contains("{searchterms}") Then
                    Dim resultant As String = My.Settings.SelectedSearchProvider
                    Dim query As String = UrlToGoOnStartup
                    query = query.Replace(" ", My.Settings.SelectedSearchProviderTermSeparator)
                    resultant = resultant.Replace("{searchterms}", query)
                    wb.Navigate(resultant)
                End If
            Else
                wb.Navigate(UrlToGoOnStartup)
            End If
        Else
            wb.Navigate(UrlToGoDirectlyOnStartup)
        End If
    End Sub

    Private Sub frmBrowser_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        ' Always writes to the default frmMain, even when this tab sits in another frmMain opened
        ' by the new-window handlers.
        frmMain.Text = Me.Text & " - WeltaTor"
    End Sub

    Private Sub TakeScreenshotOfThePageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TakeScreenshotOfThePageToolStripMenuItem.Click
        Dim newFrmScreenshot As New frmScreenshot
        ' The False flag is passed to frmScreenshot, and the screenshot form is left to work out
        ' its source.
        newFrmScreenshot.IsWrowser = False
        newFrmScreenshot.Show()
    End Sub

    Private Sub ProgramadorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramadorToolStripMenuItem.Click
    End Sub

    Private Sub JavaScriptConsoleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JavaScriptConsoleToolStripMenuItem.Click
        Dim newFrmBrowser As New frmBrowser
        ' The start field is read when the tab is first shown, so it is set before the tab is
        ' added.
        newFrmBrowser.UrlToGoDirectlyOnStartup = "chrome://global/content/console.xul"
        MsgBox("A new tab will show up with a JavaScript console, along with a list of errors, warnings and informations about this XULRunner's navigation session." & vbLf & _
               "This funcion is in early beta stage, and it wasn't properly tested. As far as I (devuser) know, the informations listed refer to all the Gecko tabs opened." & vbLf & _
               "This console wasn't developed by us; it makes part of XULRunner (by Mozilla). Since then, we are not responsible by any bugs existent in this JS console.")
        ' Added directly to the default frmMain's tc1, like the document explorer.
        frmMain.tc1.TabPages.Add(newFrmBrowser)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Menu entries forward to the toolbar buttons and other menu items through PerformClick,
        ' so each action lives in one handler.
        btnBack.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        btnForward.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        btnRefresh.PerformClick()
    End Sub

    Private Sub SavePageAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePageAsToolStripMenuItem.Click
        GuardarPáginaComoToolStripMenuItem.PerformClick()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ImprimirToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ViewSourceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewSourceToolStripMenuItem.Click
        VerCódigoFonteToolStripMenuItem.PerformClick()
    End Sub

    Private Sub PropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem.Click
        PropriedadesToolStripMenuItem.PerformClick()
    End Sub

    Private Sub OpenLinkInNewTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenLinkInNewTabToolStripMenuItem.Click
        ' Closes the menu first, before the new tab is built.
        normalContext.Close()
        Dim newFrmBrowser As New frmBrowser
        ' Both engine forms are built and given the link, but the DefaultBrowserIsGecko setting
        ' decides which one is added; the other is never shown.
        Dim newTabPage As TabPage
        Dim newFrmWrowser As New frmWrowser
        newTabPage = New TabPage(newFrmBrowser)
        Dim newWebkitTabPage As New TabPage(newFrmWrowser)
        newFrmBrowser.UrlToGoDirectlyOnStartup = linkContextMenuURL
        newFrmWrowser.wUrlToGoDirectlyOnStartup = linkContextMenuURL
        If My.Settings.DefaultBrowserIsGecko = True Then
            AppManager.AddTab(newTabPage, "")
        Else
            AppManager.AddTab(newWebkitTabPage, "")
        End If
    End Sub

    Private Sub GeckoTabToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeckoTabToolStripMenuItem1.Click
        ' Opens the link in a tab of this engine whatever the default setting.
        Dim newFrmBrowser As New frmBrowser
        Dim newTabPage As TabPage
        newTabPage = New TabPage(newFrmBrowser)
        newFrmBrowser.UrlToGoDirectlyOnStartup = linkContextMenuURL
        AppManager.AddTab(newTabPage, "")
    End Sub

    Private Sub WebkitTabToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebKitTabToolStripMenuItem1.Click
        ' Opens the link in a frmWrowser tab whatever the default setting.
        Dim newFrmWrowser As New frmWrowser
        Dim newWebkitTabPage As New TabPage(newFrmWrowser)
        newFrmWrowser.wUrlToGoDirectlyOnStartup = linkContextMenuURL
        AppManager.AddTab(newWebkitTabPage, "")
    End Sub

    Private Sub OpenLinkInNewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenLinkInNewWindowToolStripMenuItem.Click
        normalContext.Close()
        ' A new main window gets one tab for the link, chosen by DefaultBrowserIsGecko, and is
        ' then shown.
        Dim newFrmMain As New frmMain
        Dim newFrmBrowser As New frmBrowser
        Dim newFrmWrowser As New frmWrowser
        newFrmBrowser.UrlToGoDirectlyOnStartup = linkContextMenuURL
        newFrmWrowser.wUrlToGoDirectlyOnStartup = linkContextMenuURL
        If My.Settings.DefaultBrowserIsGecko = True Then
            newFrmMain.tc1.TabPages.Add(newFrmBrowser)
        Else
            newFrmMain.tc1.TabPages.Add(newFrmWrowser)
        End If
        newFrmMain.Show()
    End Sub

    Private Sub GeckoTabInNewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeckoTabInNewWindowToolStripMenuItem.Click
        Dim newFrmMain As New frmMain
        Dim newFrmBrowser As New frmBrowser
        newFrmBrowser.UrlToGoDirectlyOnStartup = linkContextMenuURL
        newFrmMain.tc1.TabPages.Add(newFrmBrowser)
        newFrmMain.Show()
    End Sub

    Private Sub WebKitTabInNewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebKitTabInNewWindowToolStripMenuItem.Click
        Dim newFrmMain As New frmMain
        Dim newFrmWrowser As New frmWrowser
        ' Unlike the other link handlers, this one sets wUrlToGoOnStartup on the frmWrowser.
        newFrmWrowser.wUrlToGoOnStartup = linkContextMenuURL
        newFrmMain.tc1.TabPages.Add(newFrmWrowser)
        newFrmMain.Show()
    End Sub

    Private Sub CopyLinkAddressToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyLinkAddressToolStripMenuItem1.Click
        wb.CopyLinkLocation()
    End Sub

    Private Sub CopyImageURLToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyImageURLToolStripMenuItem1.Click
        wb.CopyImageLocation()
    End Sub

    Private Sub CopyImageToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyImageToolStripMenuItem1.Click
        wb.CopyImageContents()
    End Sub

    Private Sub OpenImageInANewTabToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenImageInANewTabToolStripMenuItem1.Click
        Dim newfrmBrowser As New frmBrowser
        Dim newTabPage As New TabPage(newfrmBrowser)
        ' The order matters. The user's text clipboard is saved, the image URL is copied and read
        ' back as the start address, and then the saved text is restored. If the clipboard held no
        ' text, an empty string is put back.
        Dim userClipboardContent As String = ""
        If Clipboard.GetDataObject.GetDataPresent(DataFormats.Text) Then
            userClipboardContent = Clipboard.GetDataObject.GetData(DataFormats.Text).ToString
        End If
        wb.CopyImageLocation()
        If Clipboard.GetDataObject.GetDataPresent(DataFormats.Text) Then
            newfrmBrowser.UrlToGoDirectlyOnStartup = Clipboard.GetDataObject.GetData(DataFormats.Text).ToString
        End If
        ' The True argument keeps the restored data on the clipboard after the application exits.
        Clipboard.SetDataObject(userClipboardContent, True)
        AppManager.AddTab(newTabPage, "")
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        wb.CutSelection()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        wb.CopySelection()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        wb.Paste()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        pnlFind.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Backslashes are escaped before quotes, so the backslashes added for quotes are not
        ' doubled again. a"b becomes a\"b and a\b becomes a\\b, which keeps the JavaScript string
        ' literal closed correctly.
        Dim resultant As String = txtFind.Text.Replace("\", "\\").Replace("""", "\""")
        ' Runs window.find in the page: not case-sensitive, forwards, with wrap-around, not
        ' whole-word, searching frames, and without a dialog. The void(0) keeps the page from
        ' being replaced by the script's result.
        wb.Navigate("javascript:window.find(""" & resultant & """, false, false, true, false, true, false); void(0);")
    End Sub

    Private Sub txtFind_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFind.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the find box runs the same escaped search as Button1.
            Dim resultant As String = txtFind.Text.Replace("\", "\\").Replace("""", "\""")
            wb.Navigate("javascript:window.find(""" & resultant & """, false, false, true, false, true, false); void(0);")
        End If
    End Sub

    Private Sub ImprimirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripMenuItem.Click
        ' Printing runs through the page's own window.print, using the same javascript: navigation
        ' as find.
        wb.Navigate("javascript:window.print(); void(0);")
    End Sub

    Private Sub MaiorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaiorToolStripMenuItem.Click
        ' Grows in 0.25 steps and stops once TextZoom is 1.5 or more; from 1 it takes two clicks,
        ' 1.25 and then 1.5.
        If wb.Window.TextZoom >= 1.5 Then
            Exit Sub
        Else
            wb.Window.TextZoom += 0.25
        End If
    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        ' Resets the text zoom to 1, the value the step handlers count from.
        wb.Window.TextZoom = 1
    End Sub

    Private Sub MaisPequenoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaisPequenoToolStripMenuItem.Click
        ' Shrinks in 0.25 steps until TextZoom is -1.5 or below; from 1 that takes ten clicks.
        If wb.Window.TextZoom <= -1.5 Then
            Exit Sub
        Else
            wb.Window.TextZoom -= 0.25
        End If
    End Sub

    Private Sub wb_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles wb.MouseWheel
        Dim senderBrowser As Skybound.Gecko.GeckoWebBrowser
        senderBrowser = sender
        ' The wheel zooms only while Ctrl is held, in finer 0.1 steps, with the same caps as the
        ' menu items. The sign of Delta picks the direction, and a zero Delta does nothing.
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.Delta > 0 Then
                If wb.Window.TextZoom >= 1.5 Then
                    Exit Sub
                Else
                    wb.Window.TextZoom += 0.1F
                End If
            ElseIf e.Delta < 0 Then
                If wb.Window.TextZoom <= -1.5 Then
                    Exit Sub
                Else
                    wb.Window.TextZoom -= 0.1F
                End If
            End If
        End If
    End Sub

End Class
