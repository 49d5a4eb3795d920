' Opens local pages in a Gecko tab through OpenGecko and drives frmBrowser's address box, buttons
' and menus. The tests check titles, addresses, tab counts, the clipboard, the saved history and
' downloaded files. The main window already has one tab when shown, so after OpenGecko it holds
' two, and tab counts below include both. The page engine runs no scripts, so find and print leave
' the page exactly as it was.
Imports WeltaTor.My

''' <summary>The Gecko tab (frmBrowser), its page menu, its context menu and its downloads.</summary>
Public Class GeckoTabTests
    Inherits BrowserJob

    <Fact>
    Public Sub AddressBarBackForwardReload_FollowThePages()
        UseLocalSearch()
        Dim browser As frmBrowser = OpenGecko("one.html", "One")

        Enter(browser.txtAddress, Url("two.html"))
        ' Checked with no wait, so the test expects the page to have loaded by the time Enter
        ' returns.
        Assert.Equal("Two", browser.Text)
        ' The main window's title is the page title followed by " - WeltaTor".
        Assert.Equal("Two - WeltaTor", main.Text)
        Assert.True(browser.btnBack.Enabled)

        browser.btnBack.PerformClick()
        Assert.Equal("One", browser.Text)
        Assert.Equal(Url("one.html"), browser.txtAddress.Text)
        Assert.True(browser.btnForward.Enabled)
        browser.btnForward.PerformClick()
        Assert.Equal("Two", browser.Text)
        browser.btnRefresh.PerformClick()
        ' Reloading keeps the address the forward step led to.
        Assert.Equal(Url("two.html"), browser.CurrentURL)

        ' Text that is not an address goes to the search provider set by UseLocalSearch.
        Enter(browser.txtAddress, "red fox")
        Assert.Equal(Url("search?q=red+fox"), browser.wb.Url.ToString)
    End Sub

    <Fact>
    Public Sub CompletedPage_IsWrittenToTheHistoryWithItsThumbnail()
        OpenGecko("one.html", "One")

        Dim row As String = Assert.Single(HistoryRows())
        Assert.StartsWith(Url("one.html") & " One ", row)
        ' The reference is the row's last word, a 17-digit number, and the thumbnail file carries
        ' that same name.
        Dim reference As String = row.Split(" "c).Last()
        Assert.Matches("^\d{17}$", reference)
        Assert.True(File.Exists(Path.Combine(Thumbnails, reference)))
    End Sub

    <Fact>
    Public Sub PageMenu_ZoomFindPrintSelectAllAndCopy()
        Dim browser As frmBrowser = OpenGecko("one.html", "One")
        For i As Integer = 1 To 3
            browser.MaiorToolStripMenuItem.PerformClick()
        Next
        ' Three steps up take the text zoom from 1 to 1.5. Normal and one step down then give
        ' 0.75.
        Assert.Equal(1.5F, browser.wb.Window.TextZoom)
        browser.NormalToolStripMenuItem.PerformClick()
        browser.MaisPequenoToolStripMenuItem.PerformClick()
        Assert.Equal(0.75F, browser.wb.Window.TextZoom)

        browser.ProcurarNaPáginaToolStripMenuItem.PerformClick()
        Assert.True(browser.pnlFind.Visible)
        browser.txtFind.Text = "First"
        browser.Button1.PerformClick()
        browser.ImprimirToolStripMenuItem.PerformClick()
        ' Find and print reach no script here, so the check is only that the tab still shows the
        ' same page.
        Assert.Equal("One", browser.Text)
        browser.Button2.PerformClick()
        Assert.False(browser.pnlFind.Visible)

        browser.ToolStripMenuItem4.PerformClick()
        browser.CopiarToolStripMenuItem1.PerformClick()
        ' After selecting all and copying, the clipboard must hold the page's text.
        Assert.Contains("First page", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub DeveloperMenu_ViewSourceExploreDocumentAndConsole()
        Dim browser As frmBrowser = OpenGecko("one.html", "One")
        browser.VerCódigoFonteToolStripMenuItem.PerformClick()
        ' Exactly one window with this title, the one ViewSource builds; its first control is the
        ' read-only source box.
        Dim source As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "Source of " & Url("one.html"))
        Assert.Contains("<title>One</title>", source.Controls(0).Text)

        browser.ExplorarDocumentoToolStripMenuItem.PerformClick()
        Assert.Equal(Url("one.html"), Current(Of frmDocExplorer)().deWB.Url.ToString)

        Dim answers = AnswerMessageBoxes(DialogResult.OK)
        browser.JavaScriptConsoleToolStripMenuItem.PerformClick()
        answers.Stop()
        Assert.Contains("JavaScript console", MessageBoxTexts.Single())
        ' The console item shows one message box, answered with OK, and then opens a Gecko tab on
        ' the console address.
        Assert.Equal("chrome://global/content/console.xul", Current(Of frmBrowser)().UrlToGoDirectlyOnStartup)
    End Sub

    <Fact>
    Public Sub PropertiesAndSaveAllImages_ShowThePage()
        Dim browser As frmBrowser = OpenGecko("one.html", "One")
        browser.PropriedadesToolStripMenuItem.PerformClick()
        ' The properties window is the My.Forms default instance; the test waits until it is
        ' shown.
        WaitUntil(Function() MyProject.Forms.frmModernProperties.Visible)
        Assert.Equal(Url("one.html"), MyProject.Forms.frmModernProperties.lblAddress.Text)
        Assert.Equal("One", MyProject.Forms.frmModernProperties.lblTitle.Text)

        browser.VisualizarPropriedadesAvançadasToolStripMenuItem.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of frmProperties))

        browser.GravarTodasAsImagensToolStripMenuItem.PerformClick()
        Dim images As frmScrapeImages = Application.OpenForms.OfType(Of frmScrapeImages).Single()
        Assert.Equal({Url("red.png")}, images.lstImages.Items.Cast(Of String).ToArray())
        ' The program's own fetch must return the served PNG at its 40×30 size.
        Assert.Equal(New Size(40, 30), AppManager.GetWebImage(Url("red.png")).Size)
    End Sub

    <Fact>
    Public Sub ContextMenuOverALink_OpensItInTabsAndWindowsAndCopiesIt()
        Dim browser As frmBrowser = OpenGecko("one.html", "One")
        ' A right click over the link in one.html. Link entries must be offered and image entries
        ' hidden.
        ClickAt(browser.wb, MouseButtons.Right, 12, 12)
        Assert.Equal(Url("two.html"), browser.linkContextMenuURL)
        Assert.True(browser.OpenLinkInNewTabToolStripMenuItem.Available)
        Assert.False(browser.CopyImageURLToolStripMenuItem1.Available)

        browser.CopyLinkAddressToolStripMenuItem1.PerformClick()
        Assert.Equal(Url("two.html"), Clipboard.GetText())
        browser.GeckoTabToolStripMenuItem1.PerformClick()
        OpenedTab(Of frmBrowser)("Two")
        browser.WebKitTabToolStripMenuItem1.PerformClick()
        OpenedTab(Of frmWrowser)("Two")
        browser.OpenLinkInNewTabToolStripMenuItem.PerformClick()
        OpenedTab(Of frmBrowser)("Two")
        ' Five tabs: the starting one, One, and the three opened from the menu.
        Assert.Equal(5, main.tc1.TabCount)

        browser.GeckoTabInNewWindowToolStripMenuItem.PerformClick()
        browser.WebKitTabInNewWindowToolStripMenuItem.PerformClick()
        Dim windows = Application.OpenForms.OfType(Of frmMain).Where(Function(f) f IsNot main).ToList()
        Assert.Equal(2, windows.Count)
        ' Each new main window must end up with a single tab showing Two.
        WaitUntil(Function() windows.All(Function(w) w.tc1.TabCount = 1 AndAlso w.tc1.SelectedTab.Text = "Two"))
    End Sub

    <Fact>
    Public Sub ContextMenuOverAnImage_CopiesItAndOpensItInATab()
        Dim browser As frmBrowser = OpenGecko("image.html", "Image")
        ClickAt(browser.wb, MouseButtons.Right, 12, 12)
        Assert.True(browser.CopyImageURLToolStripMenuItem1.Available)
        Assert.False(browser.OpenLinkInNewTabToolStripMenuItem.Available)

        browser.CopyImageURLToolStripMenuItem1.PerformClick()
        Assert.Equal(Url("red.png"), Clipboard.GetText())
        browser.CopyImageToolStripMenuItem1.PerformClick()
        ' Mono's clipboard tells that it holds an image, but does not hand it back.
        Assert.True(Clipboard.ContainsImage())

        ' Setting a known text shows that opening the image in a tab leaves the clipboard alone.
        Clipboard.SetText("mine")
        ClickAt(browser.wb, MouseButtons.Right, 12, 12)
        browser.OpenImageInANewTabToolStripMenuItem1.PerformClick()
        WaitUntil(Function() Current(Of frmBrowser)() IsNot browser AndAlso Current(Of frmBrowser)().CurrentURL = Url("red.png"))
        Assert.Equal("mine", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub NewWindowRequest_OpensTheLinkInATab()
        Dim browser As frmBrowser = OpenGecko("blank.html", "Blank")
        ' A left click on the target="_blank" link asks for a new window; the program opens it as
        ' a new tab and Blank stays where it was.
        ClickAt(browser.wb, MouseButtons.Left, 12, 12)

        OpenedTab(Of frmBrowser)("Two")
        Assert.Equal("Blank", browser.Text)
        ' The starting tab, Blank, and the tab for Two.
        Assert.Equal(3, main.tc1.TabCount)
    End Sub

    <Fact>
    Public Sub AddressOfAFileTypeToDownload_OpensTheDownloadTabAndSavesTheFile()
        server.Pages("files/pack.zip") = {1, 2, 3, 4, 5}
        ' The file lands in the user's Downloads folder. It is deleted first, so the bytes read
        ' below come from this run.
        Dim target As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads", "pack.zip")
        File.Delete(target)
        Dim browser As frmBrowser = OpenGecko("one.html", "One")
        Enter(browser.txtAddress, Url("files/pack.zip"))

        ' A zip address opens a download tab instead of loading the address as a page.
        Dim downloads = Current(Of MyDownloader.App.UI.MainForm)()
        Assert.Equal(Url("files/pack.zip"), downloads.newDownloadAtStartupURL)
        WaitUntil(Function() downloads.Text = "pack.zip downloaded")
        Assert.Equal({1, 2, 3, 4, 5}, File.ReadAllBytes(target).Select(Function(b) CInt(b)).ToArray())
    End Sub

    <Fact>
    Public Sub Downloads_OnlyForTheListedTypesWhenAllowed()
        server.Pages("files/pack.zip") = {1}
        Dim browser As frmBrowser = OpenGecko("one.html", "One")
        ' The server ignores the query string, so this is the same file. With a tab count of 2 at
        ' the end, neither this address nor the one after AllowDownloads is turned off opens a
        ' download tab.
        Enter(browser.txtAddress, Url("files/pack.zip?x=1"))
        MySettings.Default.AllowDownloads = False
        Enter(browser.txtAddress, Url("files/pack.zip"))

        Assert.Equal(2, main.tc1.TabCount)
    End Sub
End Class
