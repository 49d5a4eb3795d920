' Runs the start page of a tabbed browser. It offers a search-or-address text box, six shortcuts
' to the most recent history entries, and a grid of favourites. Every way out of the page builds a
' frmBrowser and a frmWrowser. The webkit check box decides which of the two is wrapped in a
' TabPage and passed to AppManager.AddTab, and then this form closes itself. The shared state is
' AppManager.historydatatable, which Shown reloads from disk, and the Tag of each lblLinkN label,
' which holds either that slot's URL or the sentinel "NOLINK". The picture and icon handlers read
' that Tag instead of the table, so Shown must fill the slots before any click can act on them.
Imports System.Resources
Public Class frmStart

    ''' <summary>
    ''' Strings are read from the embedded resource "WeltaTor.frmStartStrings". The keys
    ''' strTypeToSearchOrNavigate, strSearchForThis and strNavigateToThis must exist there.
    ''' </summary>
    Dim LocRM As ResourceManager = New ResourceManager("WeltaTor.frmStartStrings", GetType(frmStart).Assembly)

    ''' <summary>
    ''' On closing, each control in Me.Controls is disposed and then the form itself. Any exception
    ''' thrown along the way is caught and ignored, so it never interrupts the close that is under
    ''' way.
    ''' </summary>
    Private Sub frmStart_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            For Each o As Object In Me.Controls
                o.Dispose()
            Next
            Me.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Puts the localized placeholder into the text box and binds the favourites grid to the shared
    ''' AppManager.favsdatatable. Because the grid is data-bound, rows added to or removed from that
    ''' table elsewhere show up in the grid without further code here.
    ''' </summary>
    Private Sub frmStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox1.Text = LocRM.GetString("strTypeToSearchOrNavigate")
        ' The grey colour marks the text as placeholder rather than user input. GotFocus switches
        ' it back to black, and LostFocus restores this grey whenever it puts the placeholder
        ' back.
        TextBox1.ForeColor = Color.FromArgb(255, 85, 85, 85)
        dtgFavs.DataSource = AppManager.favsdatatable

    End Sub

    Public Thumbnail As Drawing.Image

    ''' <summary>
    ''' Clears whatever is in the box, not only the placeholder, so leaving the box and returning
    ''' drops typed text. The Clear raises TextChanged with an empty string, which hides Panel8.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus

        TextBox1.ForeColor = Color.Black
        TextBox1.Clear()

    End Sub

    ''' <summary>
    ''' Enter in the text box opens a tab for the typed text, unless the box still holds the
    ''' placeholder. Other keys fall through both empty Else branches and do nothing.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown

        ' The guard compares against the placeholder only. An empty box passes it, so Enter on an
        ' empty box still opens a tab, with an empty string as its start address.
        If TextBox1.Text <> LocRM.GetString("strTypeToSearchOrNavigate") Then

            If e.KeyCode = Keys.Enter Then

                ' Both browser forms and both tab pages are created on every Enter. Only the one
                ' picked by the webkit check box is passed to AppManager.AddTab.
                Dim bro As frmBrowser = New frmBrowser
                Dim wro As frmWrowser = New frmWrowser
                Dim tab As TabPage = New TabPage(bro)
                Dim wtab As TabPage = New TabPage(wro)

                ' This path sets UrlToGoOnStartup and wUrlToGoOnStartup. The buttons, history
                ' slots and favourites set the ...Directly... properties instead, so typed text
                ' reaches the new tab through a different property than those paths.
                wro.wUrlToGoOnStartup = TextBox1.Text
                bro.UrlToGoOnStartup = TextBox1.Text

                ' Checked adds the frmWrowser tab; unchecked adds the frmBrowser tab. The form
                ' closes in both branches.
                If webkit.Checked = True Then
                    AppManager.AddTab(wtab, "")
                    Me.Close()
                Else
                    AppManager.AddTab(tab, "")
                    Me.Close()
                End If

            Else

            End If


        Else
        End If

    End Sub

    ''' <summary>
    ''' Restores the placeholder only when the box is empty, so typed text survives losing focus.
    ''' Writing the placeholder raises TextChanged, which hides Panel8 again.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus

        If TextBox1.Text = "" Then
            TextBox1.Text = LocRM.GetString("strTypeToSearchOrNavigate")
            TextBox1.ForeColor = Color.FromArgb(255, 85, 85, 85)
        End If

    End Sub

    ''' <summary>
    ''' Keeps Panel8, which holds the search and navigate buttons, in step with the box. The
    ''' buttons' captions are rebuilt from the resource templates on every change.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        ' Both the empty text and the placeholder count as no input. VB's Or evaluates both sides,
        ' so the resource lookup runs even when the box is empty.
        If TextBox1.Text = "" Or TextBox1.Text = LocRM.GetString("strTypeToSearchOrNavigate") Then
            Panel8.Visible = False
        Else
            Panel8.Visible = True
            ' Each "%s" in the template is replaced with the raw text. For example, a template
            ' "Search for %s" and the text "cats" give the caption "Search for cats". A template
            ' with no "%s" shows unchanged.
            Button1.Text = LocRM.GetString("strSearchForThis").Replace("%s", TextBox1.Text)
            Button2.Text = LocRM.GetString("strNavigateToThis").Replace("%s", TextBox1.Text)
        End If

    End Sub

    ''' <summary>
    ''' Builds a search URL from the selected search provider's settings and opens it in a new tab
    ''' of the kind chosen by the webkit check box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim bro As frmBrowser = New frmBrowser
        Dim wro As frmWrowser = New frmWrowser
        Dim tab As TabPage = New TabPage(bro)
        Dim wtab As TabPage = New TabPage(wro)

        ' SelectedSearchProvider is a URL template. If it has no "{searchterms}" marker, no direct
        ' URL is set on either form, yet a tab is still added below and this form still closes.
        If My.Settings.SelectedSearchProvider.Contains("{searchterms}") Then
            Dim theURL As String = My.Settings.SelectedSearchProvider
            Dim SEARCHTERMS As String = TextBox1.Text
            ' Only spaces are rewritten; other characters pass through unchanged. For example,
            ' with the separator "+", the text "red fox" and the template "s?q={searchterms}", the
            ' loop produces "red+fox" and the URL "s?q=red+fox".
            SEARCHTERMS = SEARCHTERMS.Replace(" ", My.Settings.SelectedSearchProviderTermSeparator)

            theURL = theURL.Replace("{searchterms}", SEARCHTERMS)

            bro.UrlToGoDirectlyOnStartup = theURL
            wro.wUrlToGoDirectlyOnStartup = theURL
        End If

        ' The tab is chosen the same way as in KeyDown: checked gives the frmWrowser tab,
        ' unchecked the frmBrowser tab, and the form closes in either case.
        If webkit.Checked = True Then
            AppManager.AddTab(wtab, "")
            Me.Close()
        Else
            AppManager.AddTab(tab, "")
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Navigates to the box's text exactly as typed, with no search template applied. Both forms
    ''' receive it, and the webkit check box picks which tab is added.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim bro As frmBrowser = New frmBrowser
        Dim wro As frmWrowser = New frmWrowser
        Dim tab As TabPage = New TabPage(bro)
        Dim wtab As TabPage = New TabPage(wro)

        bro.UrlToGoDirectlyOnStartup = TextBox1.Text
        wro.wUrlToGoDirectlyOnStartup = TextBox1.Text

        If webkit.Checked = True Then
            AppManager.AddTab(wtab, "")
            Me.Close()
        Else
            AppManager.AddTab(tab, "")
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Runs after Load, so the placeholder set there already exists when the focus call below
    ''' clears it. It then reloads history from disk and fills the six shortcut slots, each with its
    ''' own Try blocks.
    ''' </summary>
    Private Sub frmStart_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        TextBox1.Focus()

        Try
            ' Clears the shared table before reading, so rows are not duplicated across showings.
            ' Any failure, such as a missing weltator_history.xml in the roaming AppData folder,
            ' is swallowed, and a missing file leaves the table empty.
            AppManager.historydatatable.Clear()
            AppManager.historydatatable.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\weltator_history.xml")
        Catch ex As Exception

        End Try

        '#1
        Try
            ' Slot n reads row Rows.Count - n, so slot 1 is the last row, the most recent entry.
            ' With 4 rows, slots 1 to 4 get rows 3, 2, 1 and 0. Slots 5 and 6 ask for rows -1 and
            ' -2, which throw, so the Catch fills them in.
            lblLink1.Text = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 1).Item("Title").ToString
            lblLink1.Tag = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 1).Item("URL").ToString
        Catch ex As Exception
            ' "NOLINK" is the sentinel that every click handler for this slot checks before
            ' opening anything. A failure while reading the title or URL, including a missing
            ' column, also lands here.
            lblLink1.Text = "(no link)"
            lblLink1.Tag = "NOLINK"
        End Try

        Try
            ' The thumbnail file is the row's InternalReference under
            ' %AppData%\WeltaTor\Thumbnails. This Try is separate from the title one, so a slot
            ' can show a link with the No_thumbnail image. Image.FromFile keeps the file open for
            ' as long as the image is in use.
            pbLink1.Image = Image.FromFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/WeltaTor/Thumbnails/" & AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 1).Item("InternalReference").ToString)
        Catch ex As Exception
            pbLink1.Image = My.Resources.No_thumbnail
        End Try

        '#2
        Try
            ' Slot 2 is the second-most-recent row and needs at least two rows. It follows the
            ' same label, Tag and thumbnail pattern as slot 1.
            lblLink2.Text = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 2).Item("Title").ToString
            lblLink2.Tag = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 2).Item("URL").ToString
        Catch ex As Exception
            lblLink2.Text = "(no link)"
            lblLink2.Tag = "NOLINK"
        End Try

        Try
            pbLink2.Image = Image.FromFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/WeltaTor/Thumbnails/" & AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 2).Item("InternalReference").ToString)
        Catch ex As Exception
            pbLink2.Image = My.Resources.No_thumbnail
        End Try

        '#3
        Try
            ' Slots 3 to 6 repeat the pattern with offsets 3 to 6. Each slot's label and thumbnail
            ' fail over independently of the others and of each other.
            lblLink3.Text = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 3).Item("Title").ToString
            lblLink3.Tag = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 3).Item("URL").ToString
        Catch ex As Exception
            lblLink3.Text = "(no link)"
            lblLink3.Tag = "NOLINK"
        End Try

        Try
            pbLink3.Image = Image.FromFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/WeltaTor/Thumbnails/" & AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 3).Item("InternalReference").ToString)
        Catch ex As Exception
            pbLink3.Image = My.Resources.No_thumbnail
        End Try

        '#4
        Try
            lblLink4.Text = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 4).Item("Title").ToString
            lblLink4.Tag = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 4).Item("URL").ToString
        Catch ex As Exception
            lblLink4.Text = "(no link)"
            lblLink4.Tag = "NOLINK"
        End Try

        Try
            pbLink4.Image = Image.FromFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/WeltaTor/Thumbnails/" & AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 4).Item("InternalReference").ToString)
        Catch ex As Exception
            pbLink4.Image = My.Resources.No_thumbnail
        End Try

        '#5
        Try
            lblLink5.Text = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 5).Item("Title").ToString
            lblLink5.Tag = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 5).Item("URL").ToString
        Catch ex As Exception
            lblLink5.Text = "(no link)"
            lblLink5.Tag = "NOLINK"
        End Try

        Try
            pbLink5.Image = Image.FromFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/WeltaTor/Thumbnails/" & AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 5).Item("InternalReference").ToString)
        Catch ex As Exception
            pbLink5.Image = My.Resources.No_thumbnail
        End Try

        '#6
        Try
            lblLink6.Text = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 6).Item("Title").ToString
            lblLink6.Tag = AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 6).Item("URL").ToString
        Catch ex As Exception
            lblLink6.Text = "(no link)"
            lblLink6.Tag = "NOLINK"
        End Try

        Try
            pbLink6.Image = Image.FromFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/WeltaTor/Thumbnails/" & AppManager.historydatatable.Rows(AppManager.historydatatable.Rows.Count - 6).Item("InternalReference").ToString)
        Catch ex As Exception
            pbLink6.Image = My.Resources.No_thumbnail
        End Try

    End Sub

#Region "Links and images"
    ''' <summary>
    ''' Opens the history page in a new tab through AppManager.AddTab and closes the start page.
    ''' This handler ignores the webkit check box.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Dim histui As New frmHistory
        Dim tab As New TabPage(histui)

        AppManager.AddTab(tab, "")
        tab.Dispose()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Label, picture and icon clicks for a slot all read the label's Tag. A slot whose Tag is
    ''' "NOLINK" ignores the click and the form stays open.
    ''' </summary>
    Private Sub lblLink1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblLink1.LinkClicked

        If Not lblLink1.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            ' The stored URL goes to both forms' direct-start properties, so whichever tab the
            ' check box picks will open it.
            bro.UrlToGoDirectlyOnStartup = lblLink1.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink1.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            ' Close runs only after a tab has been added. When the guard above fails, the start
            ' page stays on screen.
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Clicking the thumbnail behaves exactly like clicking slot 1's label, because it reads
    ''' lblLink1.Tag rather than anything on the picture box.
    ''' </summary>
    Private Sub pbLink1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLink1.Click

        If Not lblLink1.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink1.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink1.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' The slot 1 icon also relies on lblLink1.Tag. Changing how Shown fills that Tag changes all
    ''' three entry points at once.
    ''' </summary>
    Private Sub iconLink1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconLink1.Click

        If Not lblLink1.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink1.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink1.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    '//// 2
    Private Sub lblLink2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblLink2.LinkClicked

        ' Slot 2's label, picture and icon handlers mirror slot 1's and read lblLink2.Tag.
        If Not lblLink2.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink2.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink2.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub pbLink2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLink2.Click

        If Not lblLink2.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink2.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink2.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub iconLink2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconLink2.Click

        If Not lblLink2.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink2.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink2.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    '//// 3
    Private Sub lblLink3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblLink3.LinkClicked

        ' Slot 3 handlers read lblLink3.Tag, which points at the third-most-recent history row.
        If Not lblLink3.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink3.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink3.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub pbLink3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLink3.Click

        If Not lblLink3.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink3.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink3.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub iconLink3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconLink3.Click

        If Not lblLink3.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink3.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink3.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    '//// 4
    Private Sub lblLink4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblLink4.LinkClicked

        ' Slot 4 handlers read lblLink4.Tag. Fewer than four history rows leave it "NOLINK".
        If Not lblLink4.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink4.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink4.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub pbLink4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLink4.Click

        If Not lblLink4.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink4.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink4.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub iconLink4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconLink4.Click

        If Not lblLink4.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink4.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink4.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    '///// 5
    Private Sub lblLink5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblLink5.LinkClicked

        ' Slot 5 handlers read lblLink5.Tag. Fewer than five history rows leave it "NOLINK".
        If Not lblLink5.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink5.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink5.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub pbLink5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLink5.Click

        If Not lblLink5.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink5.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink5.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub iconLink5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconLink5.Click

        If Not lblLink5.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink5.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink5.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    '//// 6
    Private Sub lblLink6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblLink6.LinkClicked

        ' Slot 6 handlers read lblLink6.Tag, the oldest of the six shortcuts. Fewer than six
        ' history rows leave it "NOLINK".
        If Not lblLink6.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink6.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink6.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub pbLink6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLink6.Click

        If Not lblLink6.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink6.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink6.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

    Private Sub iconLink6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconLink6.Click

        If Not lblLink6.Tag = "NOLINK" Then

            Dim bro As frmBrowser = New frmBrowser
            Dim wro As frmWrowser = New frmWrowser
            Dim tab As TabPage = New TabPage(bro)
            Dim wtab As TabPage = New TabPage(wro)

            bro.UrlToGoDirectlyOnStartup = lblLink6.Tag
            wro.wUrlToGoDirectlyOnStartup = lblLink6.Tag

            If webkit.Checked = True Then
                AppManager.AddTab(wtab, "")
            Else
                AppManager.AddTab(tab, "")
            End If

            Me.Close()

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Opens the double-clicked favourite in a new tab. The browser kind comes from the
    ''' DefaultBrowserIsGecko setting, not from the webkit check box, so this path can disagree with
    ''' the check box shown on the page.
    ''' </summary>
    Private Sub dtgFavs_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dtgFavs.CellMouseDoubleClick

        ' Acts as the True case label in the Select below. The setting False matches Case False,
        ' and True matches Case usebrowser.
        Dim usebrowser As Boolean = True

        Try
            ' The row comes from the first selected cell, not from e.RowIndex. No selection, a
            ' missing "URL" column or a null cell value throws here, and the Catch reports the
            ' error.
            Dim url As String = dtgFavs.Rows(dtgFavs.SelectedCells(0).RowIndex).Cells("URL").Value.ToString

            ' False creates only a frmWrowser tab and True creates only a frmBrowser tab. Unlike
            ' the other handlers, only the needed form is built here.
            Select Case My.Settings.DefaultBrowserIsGecko

                Case False

                    Dim wro As frmWrowser = New frmWrowser
                    Dim wtab As TabPage = New TabPage(wro)
                    wro.wUrlToGoDirectlyOnStartup = url
                    AppManager.AddTab(wtab, "")

                Case usebrowser

                    Dim bro As frmBrowser = New frmBrowser
                    Dim tab As TabPage = New TabPage(bro)
                    bro.UrlToGoDirectlyOnStartup = url
                    AppManager.AddTab(tab, "")

            End Select

            ' Reached only when adding the tab succeeded. After an exception the start page stays
            ' open.
            Me.Close()

        Catch ex As Exception

            ' Hands the exception to the shared error reporter with False as its second argument,
            ' so no tab is opened and the form stays open.
            AppManager.ReportError(ex, False)

        End Try

    End Sub

End Class
