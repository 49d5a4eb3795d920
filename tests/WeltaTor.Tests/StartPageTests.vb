' Tests the start page that the main window opens, driving it much as a user would and checking
' the tabs and windows it opens. SaveHistory writes history rows and their thumbnails to disk
' before LoadTables or a fresh start page reads them back. StartPage waits until the page has
' filled its slots, so assertions don't race the filling. Protected event raisers (OnClick,
' OnCellMouseDoubleClick, OnLinkClicked) are called through reflection to raise the events a real
' click would. Several tests check that the tab count stays at one, which shows the opened page
' takes the start page's place instead of adding a tab.
Imports System.Reflection
Imports WeltaTor.My

''' <summary>The start and the start page, as the main window opens it.</summary>
Public Class StartPageTests
    Inherits BrowserJob

    ''' <summary>
    ''' Waits for the first recent-page label to carry a Tag, not just for the form to exist,
    ''' because the slots are filled after the form appears.
    ''' </summary>
    Private Function StartPage() As frmStart
        ' The page fills its slots when it is shown.
        WaitUntil(Function() Current(Of frmStart)() IsNot Nothing AndAlso Current(Of frmStart)().lblLink1.Tag IsNot Nothing)
        Return Current(Of frmStart)()
    End Function

    ''' <summary>Writes a history of the given titles, oldest first, each with a 33x22 thumbnail.</summary>
    Private Sub SaveHistory(ByVal ParamArray titles As String())
        Directory.CreateDirectory(Thumbnails)
        For i As Integer = 0 To titles.Length - 1
            ' Row i gets seconds digit i and thumbnail name "ref" & i. For ("Older", "Newer"),
            ' Older is stamped :00 with ref0 and Newer :01 with ref1, so the later title is the
            ' newer visit.
            AppManager.historydatatable.Rows.Add(Url("one.html"), titles(i), "2026/01/01 00:00:0" & i, "ref" & i)
            Using thumbnail As New Bitmap(33, 22)
                ' The file keeps the bare reference name with no extension. RecentSlots checks
                ' that a slot image is 33x22, which shows the page loads this file.
                thumbnail.Save(Path.Combine(Thumbnails, "ref" & i))
            End Using
        Next
        ' The table goes to disk so that LoadTables in the first test has a saved file to read.
        AppManager.historydatatable.WriteXml(Path.Combine(AppData, "weltator_history.xml"))
    End Sub

    <Fact>
    Public Sub Start_ReadsTheSavedTablesAndOpensTheStartPage()
        SaveHistory("Saved")
        AppManager.favsdatatable.Rows.Add("Fav", Url("one.html"), "1")
        AppManager.favsdatatable.WriteXml(Path.Combine(AppData, "weltator_favorites.xml"))

        ' Reads both saved XML files back into the tables. The asserts also check that the main
        ' window then holds a single tab with the start page.
        MyApplication.LoadTables()

        Assert.Equal("Saved", AppManager.historydatatable.Rows(0)("Title"))
        Assert.Equal("Fav", AppManager.favsdatatable.Rows(0)("Title"))
        Assert.Equal(1, main.tc1.TabCount)
        Assert.NotNull(StartPage())
        File.Delete(Path.Combine(AppData, "weltator_favorites.xml"))
    End Sub

    <Fact>
    Public Sub Enter_OpensTheAddressInAGeckoTabInPlaceOfTheStartPage()
        Dim start As frmStart = StartPage()
        start.TextBox1.Text = Url("one.html")
        PressKey(start.TextBox1, Keys.Enter)

        OpenedTab(Of frmBrowser)("One")
        ' Still one tab: the Gecko browser replaced the start page, and the window caption became
        ' "<page title> - WeltaTor".
        Assert.Equal(1, main.tc1.TabCount)
        Assert.Equal("One - WeltaTor", main.Text)
        Assert.Equal("One", main.tc1.SelectedTab.Text)
    End Sub

    <Fact>
    Public Sub Enter_WithWebKitChecked_OpensAWebKitTab()
        Dim start As frmStart = StartPage()
        ' Checking this box makes Enter open a frmWrowser (WebKit) tab instead of a frmBrowser
        ' tab.
        start.webkit.Checked = True
        start.TextBox1.Text = Url("one.html")
        PressKey(start.TextBox1, Keys.Enter)

        Assert.Equal(Url("one.html"), OpenedTab(Of frmWrowser)("One").wb.Url.ToString)
    End Sub

    <Fact>
    Public Sub Enter_TextWithASpace_SearchesThroughTheProvider()
        UseLocalSearch()
        Dim start As frmStart = StartPage()
        ' Text containing a space is sent to the search provider instead of being loaded as an
        ' address. UseLocalSearch points the provider at the local server, so "red fox" becomes
        ' search?q=red+fox.
        start.TextBox1.Text = "red fox"
        PressKey(start.TextBox1, Keys.Enter)

        Assert.Equal(Url("search?q=red+fox"), OpenedTab(Of frmBrowser)("Results").wb.Url.ToString)
    End Sub

    <Fact>
    Public Sub Buttons_NameTheTextAndSearchOrNavigate()
        UseLocalSearch()
        Dim start As frmStart = StartPage()
        start.TextBox1.Text = Url("one.html")
        ' Typing shows Panel8, and both buttons repeat the typed text in their captions. Button2
        ' loads it as an address, while Button1 searches even for "red", which has no space.
        Assert.True(start.Panel8.Visible)
        Assert.Contains(Url("one.html"), start.Button1.Text)
        Assert.Contains(Url("one.html"), start.Button2.Text)

        start.Button2.PerformClick()
        OpenedTab(Of frmBrowser)("One")

        ' The previous start page has already been replaced, so a new tab supplies a fresh one to
        ' search from.
        main.NewTabToolStripMenuItem.PerformClick()
        start = StartPage()
        start.TextBox1.Text = "red"
        start.Button1.PerformClick()
        Assert.Equal(Url("search?q=red"), OpenedTab(Of frmBrowser)("Results").wb.Url.ToString)
    End Sub

    <Fact>
    Public Sub RecentSlots_ShowTheLastPagesNewestFirstAndOpenThem()
        SaveHistory("Older", "Newer")
        main.NewTabToolStripMenuItem.PerformClick()
        Dim start As frmStart = StartPage()
        ' History was written oldest first, and the slots reverse it: slot 1 shows Newer and slot
        ' 2 shows Older.
        WaitUntil(Function() start.lblLink1.Text = "Newer")

        Assert.Equal("Older", start.lblLink2.Text)
        Assert.Equal(New Size(33, 22), start.pbLink1.Image.Size)
        ' Slots past the saved entries show "(no link)", carry the Tag "NOLINK" and use the
        ' built-in No_thumbnail image.
        Assert.Equal("(no link)", start.lblLink3.Text)
        Assert.Equal("NOLINK", start.lblLink6.Tag)
        Assert.Equal(WeltaTor.My.Resources.Resources.No_thumbnail.Size, start.pbLink6.Image.Size)

        ' Raises Click on the first slot's picture box. That slot's entry points at one.html, so a
        ' tab titled One opens.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(start.pbLink1, {EventArgs.Empty})
        OpenedTab(Of frmBrowser)("One")
    End Sub

    <Fact>
    Public Sub Favorite_DoubleClick_OpensIt()
        ' The row is only added to the in-memory table and never written to disk, yet the new
        ' start page lists it.
        AppManager.favsdatatable.Rows.Add("Fav", Url("two.html"), "1")
        main.NewTabToolStripMenuItem.PerformClick()
        Dim start As frmStart = StartPage()
        start.dtgFavs.Rows(0).Selected = True
        ' The arguments describe a left-button double click (two clicks) on column 1 of row 0.
        Dim args As New DataGridViewCellMouseEventArgs(1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(start.dtgFavs, {args})

        OpenedTab(Of frmBrowser)("Two")
    End Sub

    <Fact>
    Public Sub HistoryLink_OpensTheHistoryInPlaceOfTheStartPage()
        SaveHistory("Saved")
        Dim start As frmStart = StartPage()
        Dim link As LinkLabel = start.LinkLabel7
        ' Raises LinkClicked for the first link of the history link label.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})

        WaitUntil(Function() Current(Of frmHistory)() IsNot Nothing)
        ' The history window replaces the start page instead of adding a tab.
        Assert.Equal(1, main.tc1.TabCount)
    End Sub
End Class
