' Tests the WebKit tab, the screenshot window, the history window, the error report and the file
' browser, each opened the way the main window or a menu opens it. OpenWebKit adds a frmWrowser
' tab that loads a page on startup and waits for its title. Shoot fills in the screenshot form and
' presses Start, then returns the form: a successful capture leaves it disposed, while an error
' leaves it open. Screenshot tests write into a new GUID-named temp folder, so folder listings
' contain only their own output. Message boxes are answered through AnswerMessageBoxes, and their
' texts are read back from MessageBoxTexts.
Imports System.Drawing.Imaging

''' <summary>The WebKit tab, the screenshot window, the history, the error report and the file browser.</summary>
Public Class WindowTests
    Inherits BrowserJob

    Private Function OpenWebKit(ByVal page As String, ByVal title As String) As frmWrowser
        ' The tab is added with an empty title. OpenedTab then waits until a tab with the page's
        ' own title appears.
        AppManager.AddTab(New MdiTabControl.TabPage(New frmWrowser With {.wUrlToGoDirectlyOnStartup = Url(page)}), "")
        Return OpenedTab(Of frmWrowser)(title)
    End Function

    ''' <summary>
    ''' The format is the text typed into ComboBox1, for example "PNG", and a thumbnail is requested
    ''' unless the caller says otherwise.
    ''' </summary>
    Private Function Shoot(ByVal webKit As Boolean, ByVal file As String, ByVal format As String, Optional ByVal thumbnail As Boolean = True) As frmScreenshot
        Dim shot As New frmScreenshot With {.IsWrowser = webKit}
        shot.Show()
        shot.txtPath.Text = file
        shot.ComboBox1.Text = format
        shot.chkThumbnail.Checked = thumbnail
        shot.btnStart.PerformClick()
        Return shot
    End Function

    <Fact>
    Public Sub WebKitTab_NavigatesRecordsHistoryAndOpensNewWindowsInTabs()
        UseLocalSearch()
        Dim browser As frmWrowser = OpenWebKit("one.html", "One")
        Enter(browser.txtAddress, Url("two.html"))
        Assert.Equal("Two", browser.Text)
        browser.btnBack.PerformClick()
        Assert.Equal(Url("one.html"), browser.txtAddress.Text)
        browser.btnForward.PerformClick()
        browser.btnRefresh.PerformClick()
        Assert.Equal(Url("two.html"), browser.CurrentURL)
        Enter(browser.txtAddress, "red fox")
        Assert.Equal("Results", browser.Text)

        Dim rows As List(Of String) = HistoryRows()
        ' There are six rows, one for each load above: the first page, the typed page, back,
        ' forward, refresh and the search.
        Assert.Equal(6, rows.Count)
        ' The last space-separated part of a history row names its thumbnail, and that file must
        ' exist in the thumbnail folder.
        Assert.True(File.Exists(Path.Combine(Thumbnails, rows(0).Split(" "c).Last())))

        ' The larger-text item sets the WebKit TextSize to 1.5, and the normal item resets it to
        ' 1.0.
        browser.MaiorToolStripMenuItem.PerformClick()
        Assert.Equal(1.5F, browser.wb.TextSize)
        browser.NormalToolStripMenuItem.PerformClick()
        Assert.Equal(1.0F, browser.wb.TextSize)

        ' In WebKit mode, find-in-page only shows a notice, which is answered with OK.
        Dim answers = AnswerMessageBoxes(DialogResult.OK)
        browser.ProcurarNaPáginaToolStripMenuItem.PerformClick()
        answers.Stop()
        Assert.Contains("not yet working on webkit mode", MessageBoxTexts.Single())

        Enter(browser.txtAddress, Url("blank.html"))
        ' The page opened by clicking at (12, 12) on blank.html arrives as a new tab titled Two,
        ' while this tab keeps showing Blank.
        ClickAt(browser.wb, MouseButtons.Left, 12, 12)
        OpenedTab(Of frmWrowser)("Two")
        Assert.Equal("Blank", browser.Text)
    End Sub

    <Fact>
    Public Sub Screenshot_VisiblePartInEachFormatGdiPlusWritesHere()
        OpenGecko("one.html", "One")
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        ' Each of the nine format names must produce a capture that closes the form, because only
        ' a successful save disposes it.
        For Each kind In {"JPEG", "GIF", "PNG", "TIFF", "WMF", "BMP", "EMF", "ICO", "EXIF"}
            Dim shot As frmScreenshot = Shoot(False, Path.Combine(folder, kind), kind)
            Assert.True(shot.IsDisposed, kind)
        Next
        ' Files are named from the typed path plus the format's extension, and the thumbnail adds
        ' "_thumbnail" before the extension. The picture matches the browser control's size, so
        ' only the visible part is captured, and the thumbnail is 120x90.
        Using picture As Image = Image.FromFile(Path.Combine(folder, "PNG.png")), thumbnail As Image = Image.FromFile(Path.Combine(folder, "PNG_thumbnail.png"))
            Assert.Equal(AppManager.CurrentFormBrowser.wb.Size, picture.Size)
            Assert.Equal(New Size(120, 90), thumbnail.Size)
        End Using
        ' The JPEG format saves with the .jpg extension, and TIFF with .tiff.
        Assert.Equal(ImageFormat.Jpeg, Image.FromFile(Path.Combine(folder, "JPEG.jpg")).RawFormat)
        Assert.Equal(ImageFormat.Tiff, Image.FromFile(Path.Combine(folder, "TIFF_thumbnail.tiff")).RawFormat)
        ' GDI+ here has no encoder for WMF, EMF, ICO and EXIF: it writes PNG data under their names.
        Assert.Equal(ImageFormat.Png, Image.FromFile(Path.Combine(folder, "WMF.wmf")).RawFormat)
    End Sub

    <Fact>
    Public Sub Screenshot_FileNames_KeepATypedExtension()
        OpenGecko("one.html", "One")
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Shoot(False, Path.Combine(folder, "shot.png"), "PNG")
        Shoot(False, Path.Combine(folder, "shot.JPG"), "JPEG")

        ' An extension that already matches is kept as typed: "shot.png" with PNG stays
        ' "shot.png". "shot.JPG" with JPEG differs in case, so ".jpg" is appended. Thumbnails
        ' append "_thumbnail" plus the extension to the full kept name. The ordinal sort puts "J"
        ' before "p".
        Assert.Equal({"shot.JPG.jpg", "shot.JPG_thumbnail.jpg", "shot.png", "shot.png_thumbnail.png"}, Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f, StringComparer.Ordinal).ToArray())
    End Sub

    <Fact>
    Public Sub Screenshot_WebKitTabAndWholeGeckoPage()
        ' Eighty paragraphs make the page taller than the browser control, so a whole-page capture
        ' must come out taller than the control.
        Dim lines As String = String.Concat(Enumerable.Range(1, 80).Select(Function(i) "<p>Line " & i & "</p>"))
        server.Add("long.html", "<html><head><title>Long</title></head><body>" & lines & "</body></html>")
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim webKit As frmWrowser = OpenWebKit("one.html", "One")
        ' The WebKit menu item opens a screenshot form with IsWrowser set. The form is closed, and
        ' Shoot repeats the capture with the same setting.
        webKit.TakeScreenshotOfThePageToolStripMenuItem.PerformClick()
        Dim shot As frmScreenshot = Application.OpenForms.OfType(Of frmScreenshot).Single()
        Assert.True(shot.IsWrowser)
        shot.Close()
        Shoot(True, Path.Combine(folder, "webkit"), "PNG")
        Using picture As Image = Image.FromFile(Path.Combine(folder, "webkit.png"))
            Assert.Equal(webKit.wb.Size, picture.Size)
        End Using

        Dim gecko As frmBrowser = OpenGecko("long.html", "Long")
        Dim whole As New frmScreenshot
        whole.Show()
        whole.txtPath.Text = Path.Combine(folder, "whole")
        whole.ComboBox1.Text = "PNG"
        whole.chkWholePage.Checked = True
        ' The zoom box defaults to "1".
        Assert.Equal("1", whole.cmbZoom.Text)
        whole.chkShowURL.Checked = True
        whole.chkShowGuides.Checked = True
        whole.btnStart.PerformClick()
        Using picture As Image = Image.FromFile(Path.Combine(folder, "whole.png"))
            Assert.True(picture.Height > gecko.wb.Height)
        End Using

        Dim answers = AnswerMessageBoxes(DialogResult.OK)
        ' An empty format is rejected with a message, and the form stays open.
        Dim none As frmScreenshot = Shoot(False, Path.Combine(folder, "none"), "")
        answers.Stop()
        Assert.Contains("You didn't select any option for the image format!", MessageBoxTexts.Single())
        Assert.False(none.IsDisposed)
    End Sub

    <Fact>
    Public Sub History_ListsVisitsOpensThumbnailsAndClears()
        OpenGecko("one.html", "One")
        OpenGecko("two.html", "Two")
        main.HistoryToolStripMenuItem.PerformClick()
        Dim history As frmHistory = Current(Of frmHistory)()
        ' The two pages opened above are counted as two entries.
        Assert.Equal("Number of history entries: 2", history.Label3.Text)

        ' Selecting the second row loads its thumbnail into the picture box. The menu items then
        ' show that thumbnail in frmImage and reopen the row's page, which is Two.
        history.dtgHistory.CurrentCell = history.dtgHistory.Rows(1).Cells(0)
        history.dtgHistory.Rows(1).Selected = True
        Assert.NotNull(history.pbThumbnail.Image)
        history.ViewPagesThumbnailToolStripMenuItem.PerformClick()
        Assert.True(WeltaTor.My.MyProject.Forms.frmImage.Visible)
        history.VisitThisPageToolStripMenuItem.PerformClick()
        OpenedTab(Of frmBrowser)("Two")

        ' Visiting a page selected another tab, so the history tab is selected again before its
        ' refresh button updates the count to three, which includes the revisit.
        main.tc1.SelectedTab = main.tc1.Controls.Cast(Of MdiTabControl.TabPage).First(Function(page) page.Form Is history)
        history.ToolStripButton1.PerformClick()
        Assert.Equal("Number of history entries: 3", history.Label3.Text)

        ' Clearing asks for confirmation. No keeps all three rows, and Yes empties the saved
        ' history, the thumbnail folder and the in-memory table.
        Dim answers = AnswerMessageBoxes(DialogResult.No)
        history.ToolStripButton2.PerformClick()
        answers.Stop()
        Assert.Equal(3, HistoryRows().Count)
        answers = AnswerMessageBoxes(DialogResult.Yes)
        history.ToolStripButton2.PerformClick()
        answers.Stop()
        Assert.Empty(HistoryRows())
        Assert.Empty(Directory.GetFiles(Thumbnails))
        Assert.Equal(0, AppManager.historydatatable.Rows.Count)
    End Sub

    <Fact>
    Public Sub ErrorInAJob_OpensTheFilledErrorReport()
        OpenGecko("one.html", "One")
        ' Saving into a folder that does not exist throws inside btnStart_Click. The report then
        ' shows the message, the stack trace, Gecko as the default browser and a four-part version
        ' number.
        Shoot(False, Path.Combine(Path.GetTempPath(), "missing-folder", "shot"), "PNG", False)

        Dim report As frmError = Application.OpenForms.OfType(Of frmError).Single()
        Assert.NotEqual("", report.lblErrorMessage.Text)
        Assert.Contains("btnStart_Click", report.lblErrorStackTrace.Text)
        Assert.Equal("Gecko", report.lblGBDefaultBrowser.Text)
        Assert.Matches("^\d+\.\d+\.\d+\.\d+$", report.lblGBVersion.Text)
        Assert.NotEqual("", report.lblClosingRequired.Text)
    End Sub

    <Fact>
    Public Sub FileBrowser_OpensInATabFromTheMainWindow()
        main.FileBrowserToolStripMenuItem.PerformClick()
        Dim files As frmFileBrowser = Current(Of frmFileBrowser)()
        ' The file browser opens as a second tab beside the start page.
        Enter(files.txtAddress, "/tmp")

        ' WinForms' WebBrowser has no engine under Mono: nothing loads and the box keeps what was typed.
        Assert.Equal("/tmp", files.txtAddress.Text)
        Assert.Equal(2, main.tc1.TabCount)
    End Sub
End Class
