' Drives a multi-page first-run wizard. Button1 checks the current page by its index and fills a
' summary page. On the working page it saves the search-provider, effect and web-service settings,
' rebuilds the favorites XML file and empties the history XML file. Every page change in this code
' goes through GoToTab, which calls CheckTabPageAndUpdateButtons so the back image and the
' Next/Finish caption follow the selected index. PictureBox2 acts as the back button, and its Tag
' is the state its click and mouse handlers share. The importers fill favsdatatable, which the
' finishing step writes to disk.
Imports ImportMozilla
Imports System.Environment
Imports System.Runtime.InteropServices

Partial Public Class frmFirstRunWizard
    Inherits System.Windows.Forms.Form

    Public tvFavs As System.Windows.Forms.TreeView
    ''' <summary>
    ''' Pages are moved by setting SelectedIndex or SelectedTab from GoToTab, never directly by the
    ''' user in this code.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControlWithoutHeader.Dotnetrix.Samples.VB.TabControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents rbKeepFavs As System.Windows.Forms.RadioButton
    Friend WithEvents rbDoNotImport As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbBrowsers As System.Windows.Forms.ComboBox
    Friend WithEvents rbImport As System.Windows.Forms.RadioButton
    Friend WithEvents rbAsk As System.Windows.Forms.RadioButton
    Friend WithEvents rbBing As System.Windows.Forms.RadioButton
    Friend WithEvents rbYahoo As System.Windows.Forms.RadioButton
    Friend WithEvents rbGoogle As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblBrowserImport As System.Windows.Forms.Label
    Friend WithEvents lblImport As System.Windows.Forms.Label
    Friend WithEvents lblSearchProviderSeparator As System.Windows.Forms.Label
    Friend WithEvents lblSearchProviderString As System.Windows.Forms.Label
    Friend WithEvents pnlWait As System.Windows.Forms.Panel
    Friend WithEvents lblDoingWhat As System.Windows.Forms.Label

    ''' <summary>
    ''' Captions swapped onto Button1 by SetNextButtonToNext and SetNextButtonToFinish; whatever
    ''' they hold at that moment becomes the button text.
    ''' </summary>
    Dim LanguageTexts_Next As String
    Dim LanguageTexts_Finish As String

    'Aero and Glass frame
    Dim AeroEnabled
    ''' <summary>
    ''' Only the top margin is set, from ExtendTop, so the glass frame extends downward from the
    ''' title area by that many pixels and the other three sides stay unextended.
    ''' </summary>
    Dim Margins As AeroWizardDWM.MARGINS
    Dim ExtendTop As Integer
    ''' <summary>
    ''' Glass is applied before MyBase.OnLoad, so the frame is already extended when the Load event
    ''' handlers run.
    ''' </summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        ' Composition is only queried on OS major version 6 or higher; on older versions
        ' AeroEnabled keeps its default value and the whole glass block below is skipped.
        If Environment.OSVersion.Version.Major >= 6 Then AeroEnabled = AeroWizardDWM.DwmIsCompositionEnabled()
        If AeroEnabled Then
            Margins = New AeroWizardDWM.MARGINS
            Margins.Top = ExtendTop
            Margins.Left = 0
            Margins.Right = 0
            Margins.Bottom = 0
            AeroWizardDWM.DwmExtendFrameIntoClientArea(Handle, Margins)
            Dim WINDOWTHEMEATTIBUTES As New DWM.WTA_OPTIONS
            ' Flags and Mask both carry the two values, so the call changes only the caption-text
            ' and icon drawing in the non-client area and leaves other theme attributes as they
            ' are.
            WINDOWTHEMEATTIBUTES.Flags = DWM.WTNCA_NODRAWCAPTION Or DWM.WTNCA_NODRAWICON
            WINDOWTHEMEATTIBUTES.Mask = DWM.WTNCA_NODRAWCAPTION Or DWM.WTNCA_NODRAWICON
            DWM.SetWindowThemeAttribute(Me.Handle, DWM.WindowThemeAttributeType.WTA_NONCLIENT, WINDOWTHEMEATTIBUTES, CUInt(Marshal.SizeOf(GetType(DWM.WTA_OPTIONS))))
        End If
        MyBase.OnLoad(e)
    End Sub

    'End of initialising part

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Answering No leaves everything untouched and the wizard stays on its current page.
        If MsgBox("Do you really want to exit WeltaTor's First Run Wizard?" & Chr(10) & Chr(10) & "You won't be able to use WeltaTor until you complete this wizard." & Chr(10) & Chr(10) & "If you select Yes and exit this wizard now, it'll start from the zero next time you start WeltaTor.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' FirstRun is stored as True, saved and reloaded before exiting, so the next start
            ' shows the wizard again from its first page.
            My.Settings.FirstRun = True
            My.Settings.Save()
            My.Settings.Reload()
            Close()
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Button1 does double duty: its Tag says whether it is currently Finish or Next, and on Next
    ''' the checks below run in page order before a single GoToTab(1) at the end.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'Check if its a button that will say "Next" or "Finish"
        If Button1.Tag = "finish" Then
            ' Finish ends this instance and restarts the application, so the new run reads the
            ' settings saved by the working page.
            Dispose()
            Close()
            Application.Restart()
        Else

            'Else, if it's a normal one proceed
            'FIRST, check if settings are correctly putted in each screen

            'SCREEN 2: IMPORT FAVORITES
            If cmbBrowsers.Text = "" And rbDoNotImport.Checked = False And rbKeepFavs.Checked = False And TabControl1.SelectedIndex = 1 Then
                ' Yes advances one page here and exits, skipping the shared GoToTab(1) at the end
                ' so the page is not advanced twice; No exits without moving.
                If MsgBox("If you leave the browser selection box blank and don't select any other option than 'Import Favorites', favorites will not be imported." & Chr(10) & "Do you want to continue anyway?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    GoToTab(1)
                    Exit Sub
                Else
                    Exit Sub
                End If
            End If

            'SCREEN 3: SEARCH PROVIDER

            If TabControl1.SelectedIndex = 2 Then
                ' An empty search string format blocks leaving page index 2; choosing one of the
                ' provider radio buttons fills it automatically.
                If TextBox1.Text = "" Then
                    MsgBox("You need to choose a search provider or fill the field «Search String Format» with your favorite search provider!", MsgBoxStyle.Exclamation, "Fill this field!")
                    Exit Sub
                End If
            End If

            'If we are at screen 4 (Ready to setup), put text in summary screen
            If TabControl1.SelectedIndex = 4 Then
                'Search provider
                lblSearchProviderString.Text = "Search String Format: " & TextBox1.Text
                ' The summary is rebuilt every time the user leaves page index 4, so going back,
                ' changing options and returning shows the current values.
                lblSearchProviderSeparator.Text = "Search String Term Separator: " & TextBox2.Text
                'Browser Import
                If rbImport.Checked = False Then
                    ' Both Keep and Do-not-import count as NO here, since only rbImport being
                    ' checked gives YES.
                    lblImport.Text = "Import: NO"
                    lblBrowserImport.Visible = False
                Else
                    lblImport.Text = "Import: YES"
                    lblBrowserImport.Text = "Browser to import favorites from: " & cmbBrowsers.Text
                    lblBrowserImport.Visible = True
                End If
                'Performance
                If chkUseAero.Checked = True Then
                    lblAllowAero.Text = "Allow the use of Aero effects on WeltaTor: YES"
                Else
                    lblAllowAero.Text = "Allow the use of Aero effects on WeltaTor: NO"
                End If
                'Web Services
                lblTwitterUsername.Text = "Twitter - account username: " & txtTwitterUsername.Text
            End If

            ' Leaving page index 5 performs the actual setup. Any exception not caught by an inner
            ' Try reaches the outer Catch, which reports it and restarts the application before
            ' FirstRun is set to False.
            If TabControl1.SelectedIndex = 5 Then
                'FIRST RUN WIZARD IS FINISHING...
                'Do the magic here

                Try


                    '1. First: put the wait panel over the form
                    pnlWait.Dock = DockStyle.Fill
                    ' The wait panel is docked to fill the form and covers the wizard pages while
                    ' the setup work runs on the UI thread.
                    pnlWait.Show()
                    Me.lblDoingWhat.Text = "Setting Search Provider settings"
                    ' The work runs on the UI thread, so DoEvents is needed to repaint the status
                    ' label between steps.
                    Application.DoEvents()

                    '2. Save settings
                    My.Settings.SelectedSearchProvider = TextBox1.Text
                    My.Settings.SelectedSearchProviderTermSeparator = TextBox2.Text

                    Me.lblDoingWhat.Text = "Importing Favorites"
                    Application.DoEvents()

                    ' The combo text picks the import source. Each importer replaces favsdatatable
                    ' with a new table; text matching no case leaves favsdatatable as it was.
                    Select Case cmbBrowsers.Text
                        Case "Microsoft Internet Explorer"
                            LoadIEFavorites()
                        Case "Mozilla Firefox"
                            LoadFFFavorites()
                        Case ""
                            ' With no browser chosen, an empty favorites table with the same three
                            ' columns as the importers is created.
                            favsdatatable = New DataTable("favorites")
                            favsdatatable.Columns.Add("Title")
                            favsdatatable.Columns.Add("URL")
                            favsdatatable.Columns.Add("Visits")
                            favsdatatable.Clear()

                            ' Keep-favorites reloads the existing file into the empty table, so
                            ' the write below rewrites its current content instead of blanking it;
                            ' a read failure is reported without stopping the setup.
                            If rbKeepFavs.Checked = True Then
                                If IO.File.Exists(Environment.GetFolderPath(SpecialFolder.ApplicationData) & "\weltator_favorites.xml") = True Then
                                    Try
                                        favsdatatable.ReadXml(Environment.GetFolderPath(SpecialFolder.ApplicationData) & "\weltator_favorites.xml")
                                    Catch ex As Exception
                                        ReportError(ex, False)
                                    End Try
                                End If
                            End If
                    End Select


                    'Save bookmarks database, even if it's blank
                    Try
                        ' Written on every path, so the favorites file exists afterwards even when
                        ' nothing was imported, which the check further down relies on.
                        favsdatatable.WriteXml(Environment.GetFolderPath(SpecialFolder.ApplicationData) & "\weltator_favorites.xml")
                    Catch ex As Exception
                        ReportError(ex, False)
                    End Try

                    '4. Clear History
                    Try
                        ' History is reset by writing a table with no rows over any existing
                        ' history file.
                        historydatatable = New DataTable("history")
                        historydatatable.Columns.Add("URL")
                        historydatatable.Columns.Add("Title")
                        historydatatable.Columns.Add("DateTime")
                        historydatatable.Columns.Add("InternalReference")
                        historydatatable.Clear()
                        historydatatable.WriteXml(Environment.GetFolderPath(SpecialFolder.ApplicationData) & "\weltator_history.xml")
                    Catch ex As Exception
                        ReportError(ex, False)
                    End Try

                    Application.DoEvents()

                    '5. Other settings
                    Me.lblDoingWhat.Text = "Setting performance and other settings..."
                    Application.DoEvents()
                    ' The checkbox state is copied straight into the setting.
                    If chkUseAero.Checked = True Then
                        My.Settings.UseAeroEffects = True
                    Else
                        My.Settings.UseAeroEffects = False
                    End If
                    Application.DoEvents()

                    Me.lblDoingWhat.Text = "Setting Web Services integration settings..."
                    Application.DoEvents()
                    ' Both web-service fields are stored as typed, including when they are empty.
                    My.Settings.TwitterDefaultUsername = txtTwitterUsername.Text
                    My.Settings.TwitterDefaultPassword = txtTwitterPassword.Text
                    Application.DoEvents()

                    'FINALLY:
                    Me.lblDoingWhat.Text = "Finisinhg Configuration"
                    Application.DoEvents()
                    Me.lblDoingWhat.Text = "Checking if everything was done correctly..."
                    Application.DoEvents()
                    ' A pass needs the favorites file to exist and both saved search settings to
                    ' equal the text boxes.
                    If IO.File.Exists(Environment.GetFolderPath(SpecialFolder.ApplicationData) & "\weltator_favorites.xml") = True And My.Settings.SelectedSearchProvider = TextBox1.Text And My.Settings.SelectedSearchProviderTermSeparator = TextBox2.Text Then
                        Me.lblDoingWhat.Text = Me.lblDoingWhat.Text & Chr(10) & "Yes, everything is correct."
                    Else
                        Me.lblDoingWhat.Text = Me.lblDoingWhat.Text & Chr(10) & "Ups! There is some problem!"
                    End If
                    Me.lblDoingWhat.Text = "Checking if WeltaTor has got access to the Internet..."
                    Application.DoEvents()

                    ' Only a PingException is caught here; any other failure from the ping reaches
                    ' the outer Catch and restarts the application.
                    Try
                        Dim PingTest As System.Net.NetworkInformation.Ping = New System.Net.NetworkInformation.Ping

                        ' A single ping to a public host; any reply status other than Success
                        ' counts as no connection.
                        Dim Reply As System.Net.NetworkInformation.PingReply = PingTest.Send("www.google.com")
                        If Reply.Status = System.Net.NetworkInformation.IPStatus.Success Then
                            Me.lblDoingWhat.Text = Me.lblDoingWhat.Text & Chr(10) & "Yes, it has."
                        Else
                            Me.lblDoingWhat.Text = Me.lblDoingWhat.Text & Chr(10) & "No, it hasn't. Check your internet connection and proxy settings."
                        End If
                    Catch ex As System.Net.NetworkInformation.PingException
                        Me.lblDoingWhat.Text = Me.lblDoingWhat.Text & Chr(10) & "No, it hasn't. Check your internet connection and proxy settings."
                    End Try

                    Me.lblDoingWhat.Text = "Performing the last tasks..."
                    Application.DoEvents()

                    ' FirstRun becomes False only here, after all earlier steps have run, and is
                    ' saved and reloaded so the next start skips the wizard.
                    My.Settings.FirstRun = False
                    My.Settings.Save()
                    My.Settings.Reload()

                    ' Hiding PictureBox2 removes the back button once setup has been done, so the
                    ' finished steps cannot be revisited.
                    pnlWait.Hide()
                    PictureBox2.Hide()

                Catch ex As Exception
                    ReportError(ex, True)
                    Application.Restart()
                End Try
            End If

            ' Every Next that passes the checks moves exactly one page forward, including after
            ' the setup page.
            GoToTab(1)

        End If
    End Sub

    ''' <summary>
    ''' Moves relative to the current page: from index 3, GoToTab(-1) selects 2 and GoToTab(1)
    ''' selects 4, and the buttons are then refreshed to match.
    ''' </summary>
    Friend Sub GoToTab(Optional Aantal As Integer = 1)

        TabControl1.SelectedIndex = TabControl1.SelectedIndex + Aantal

        CheckTabPageAndUpdateButtons()
    End Sub

    ''' <summary>
    ''' Jumps to a given page and refreshes the buttons as the relative overload does.
    ''' </summary>
    Friend Sub GoToTab(Tab As TabPage)

        TabControl1.SelectedTab = Tab
        CheckTabPageAndUpdateButtons()
    End Sub

    ''' <summary>
    ''' Button state is derived only from the index. For example, with 7 pages index 0 disables
    ''' back, index 6 turns Next into Finish, and any index between enables back and shows Next.
    ''' </summary>
    Public Sub CheckTabPageAndUpdateButtons()
        If TabControl1.SelectedIndex = 0 Then
            DisableBackButton()
        Else
            EnableBackButton()
        End If
        If TabControl1.SelectedIndex = TabControl1.TabCount - 1 Then
            SetNextButtonToFinish()
        Else
            SetNextButtonToNext()
        End If
    End Sub


    ''' <summary>
    ''' The Tag value "disabled" is what makes the click handler ignore clicks; the image alone does
    ''' not.
    ''' </summary>
    Public Sub DisableBackButton()
        PictureBox2.Image = My.Resources.disabled2
        PictureBox2.Tag = "disabled"
    End Sub

    ''' <summary>
    ''' An empty Tag marks back as enabled for the click and mouse handlers.
    ''' </summary>
    Public Sub EnableBackButton()
        PictureBox2.Image = My.Resources.normal
        PictureBox2.Tag = ""
    End Sub

    Public Sub SetNextButtonToFinish()
        Button1.Text = LanguageTexts_Finish
        ' The "finish" tag makes the next Button1 click restart the application instead of running
        ' the page checks.
        Button1.Tag = "finish"
    End Sub

    Public Sub SetNextButtonToNext()
        Button1.Text = LanguageTexts_Next
        Button1.Tag = ""
    End Sub

    ''' <summary>
    ''' Back moves one page toward index 0 only while the Tag is empty.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        If PictureBox2.Tag = "" Then
            GoToTab(-1)
        End If
    End Sub

    ''' <summary>
    ''' After a release the cursor is still over the image, so the enabled state shows the hover
    ''' image rather than the normal one.
    ''' </summary>
    Private Sub PictureBox2_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        If PictureBox2.Tag = "" Then
            PictureBox2.Image = My.Resources.hot

        Else
            PictureBox2.Image = My.Resources.disabled2
        End If
    End Sub

    Private Sub PictureBox2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox2.MouseEnter
        If PictureBox2.Tag = "" Then
            PictureBox2.Image = My.Resources.hot

        Else
            PictureBox2.Image = My.Resources.disabled2
        End If
    End Sub

    ''' <summary>
    ''' Each mouse handler follows the same rule: an enabled button shows a state image (hot,
    ''' pressed or normal) and a disabled button always shows the disabled image.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        If PictureBox2.Tag = "" Then
            PictureBox2.Image = My.Resources.pressed5

        Else
            PictureBox2.Image = My.Resources.disabled2
        End If
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox2.MouseLeave
        If PictureBox2.Tag = "" Then
            PictureBox2.Image = My.Resources.normal

        Else
            PictureBox2.Image = My.Resources.disabled2
        End If
    End Sub

    ''' <summary>
    ''' Keeping current favorites locks the browser choice and blanks the combo, so Finish takes the
    ''' empty-text branch that reloads the existing file.
    ''' </summary>
    Private Sub rbKeepFavs_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbKeepFavs.CheckedChanged
        If rbKeepFavs.Checked = True And rbDoNotImport.Checked = False Then
            GroupBox1.Enabled = False
            cmbBrowsers.Text = ""
        Else
            GroupBox1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same lock as for keeping favorites: a blank combo with the file not reloaded leaves an empty
    ''' favorites table to be written.
    ''' </summary>
    Private Sub rbDoNotImport_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbDoNotImport.CheckedChanged
        If rbDoNotImport.Checked = True Then
            GroupBox1.Enabled = False
            cmbBrowsers.Text = ""
        Else
            GroupBox1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each provider button writes a URL template with a {searchterms} placeholder and a "+"
    ''' separator into the two fields saved by the finishing step; unchecking a button leaves the
    ''' fields as they are.
    ''' </summary>
    Private Sub rbGoogle_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbGoogle.CheckedChanged
        If rbGoogle.Checked = True Then
            TextBox1.Text = "http://www.google.com/search?q={searchterms}"
            TextBox2.Text = "+"
        End If
    End Sub

    Private Sub rbYahoo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbYahoo.CheckedChanged
        If rbYahoo.Checked = True Then
            TextBox1.Text = "http://search.yahoo.com/search?p={searchterms}"
            TextBox2.Text = "+"
        End If
    End Sub

    Private Sub rbBing_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbBing.CheckedChanged
        If rbBing.Checked = True Then
            TextBox1.Text = "http://www.bing.com/search?q={searchterms}"
            TextBox2.Text = "+"
        End If
    End Sub

    Private Sub rbAsk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbAsk.CheckedChanged
        If rbAsk.Checked = True Then
            TextBox1.Text = "http://www.ask.com/web?q={searchterms}"
            TextBox2.Text = "+"
        End If
    End Sub

    Private Sub rbCuil_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbCuil.CheckedChanged
        If rbCuil.Checked = True Then
            TextBox1.Text = "http://cuil.com/search?q={searchterms}"
            TextBox2.Text = "+"
        End If
    End Sub

    ''' <summary>
    ''' Reads the user's Favorites folder. The .url shortcut files are gathered into tvFavs, and
    ''' each root node's Tag holds the file path that the loop below opens to build favsdatatable
    ''' rows.
    ''' </summary>
    Private Sub LoadIEFavorites()
        Dim strStartPath As String
        strStartPath = Environment.GetFolderPath(SpecialFolder.Favorites)

        Dim dirinfo As New IO.DirectoryInfo(strStartPath)

        ' Here browsering actually start
        Me.tvFavs.BeginUpdate()
        Me.tvFavs.Nodes.Clear()

        ' LoadFolders visits every subfolder below the start folder, and the LoadPath call after
        ' it adds the shortcuts in the start folder itself.
        LoadFolders(dirinfo, Nothing)

        LoadPath(strStartPath, Nothing)
        ' BeginUpdate and EndUpdate around the loading keep the tree from repainting once per
        ' added node.
        Me.tvFavs.EndUpdate()

        favsdatatable = New DataTable("favorites")
        favsdatatable.Columns.Add("Title")
        favsdatatable.Columns.Add("URL")
        favsdatatable.Columns.Add("Visits")
        favsdatatable.Clear()

        Dim favsrow As DataRow
        Dim openedFavorite As tlxIni
        Dim NodeToAdd As New TreeNode

        ' Only the root nodes of tvFavs are read here; each .url file is INI-formatted, so the URL
        ' comes from its INTERNETSHORTCUT section and the title from the node text, while Visits
        ' stays empty.
        For Each NodeToAdd In tvFavs.Nodes
            openedFavorite = New tlxIni(NodeToAdd.Tag)
            favsrow = favsdatatable.NewRow
            favsrow("URL") = openedFavorite.GetString("INTERNETSHORTCUT", "URL", String.Empty)
            favsrow("Title") = NodeToAdd.Text
            favsdatatable.Rows.Add(favsrow)
        Next
    End Sub


    ''' <summary>
    ''' Depth-first walk: a folder with subfolders is recursed into before its own shortcuts are
    ''' loaded. Since node is never assigned, every call passes Nothing on to LoadPath, so all
    ''' shortcuts are added at the tree root.
    ''' </summary>
    Private Sub LoadFolders(ByVal dirInfo As System.IO.DirectoryInfo, ByVal currentNode As TreeNode)

        Dim node As TreeNode
        Dim subDirInfo As System.IO.DirectoryInfo

        For Each subDirInfo In dirInfo.GetDirectories()
            If subDirInfo.GetDirectories().Length = 0 Then
                LoadPath(subDirInfo.FullName, node)
            Else
                LoadFolders(subDirInfo, node)
                LoadPath(subDirInfo.FullName, node)
            End If
        Next subDirInfo

    End Sub 'LoadFolders


    ''' <summary>
    ''' Adds one node per *.url file in strPath: the text and image keys are the file name without
    ''' extension, and the Tag is the full path. With a Nothing currentNode the node goes to the
    ''' tree root.
    ''' </summary>
    Private Sub LoadPath(ByVal strPath As String, ByVal currentNode As TreeNode)

        Dim strTitle As String

        Dim dirInfo As New System.IO.DirectoryInfo(strPath)
        Dim fileString As System.IO.FileInfo
        Dim linkNode As TreeNode

        For Each fileString In dirInfo.GetFiles("*.url")
            linkNode = New TreeNode
            strTitle = System.IO.Path.GetFileNameWithoutExtension(fileString.Name)
            linkNode.Text = strTitle
            linkNode.Tag = fileString.FullName
            linkNode.ImageKey = strTitle
            linkNode.SelectedImageKey = strTitle
            If currentNode Is Nothing Then
                tvFavs.Nodes.Add(linkNode)
            Else : currentNode.Nodes.Add(linkNode)
            End If
        Next fileString
    End Sub 'LoadPath

    ''' <summary>
    ''' Reads a bookmarks.html file from the first profile directory and copies its url entries into
    ''' favsdatatable; folders and nesting are dropped.
    ''' </summary>
    Public Sub LoadFFFavorites()


        Dim dtMozBookmarks As New DataTable

        Dim tvSource As New TreeView

        Dim firstProfilePath As String

        ' When the profiles folder is missing or empty, this line throws before the Try below, so
        ' the exception reaches Button1_Click's outer Catch.
        firstProfilePath = System.IO.Directory.GetDirectories(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\Mozilla\Firefox\Profiles").First()

        Dim strMozBookmarksFile As String = firstProfilePath & "\bookmarks.html"
        If IO.File.Exists(strMozBookmarksFile) Then
            ' ReadBookmark is expected to return rows with Hierarchy, Link, Type and Title
            ' columns, which the loop below reads.
            dtMozBookmarks = ClsMozilla.ReadBookmark(strMozBookmarksFile)
        Else
            MsgBox("It's impossible to import favorites from Firefox. Your Firefox installation doesn't have the necessary settings to allow Favorites import.")
            ' Returning here leaves favsdatatable unchanged, so the finishing step writes whatever
            ' that table already held.
            Return
        End If

        'Next bookmarks as tree
        Try
            Dim iHierarchy As Integer = 0
            Dim strHierarchy As String = ""

            Dim dt As DataTable = dtMozBookmarks

            If dt Is Nothing Then

                MessageBox.Show("Load the file first!")

                Exit Sub
            End If

            Dim strName As String
            Dim strValue As String
            Dim strType As String

            Dim iNewHierarchy As Integer
            Dim tvNode As TreeNode

            favsdatatable = New DataTable("favorites")
            favsdatatable.Columns.Add("Title")
            favsdatatable.Columns.Add("URL")
            favsdatatable.Columns.Add("Visits")
            favsdatatable.Clear()

            Dim favsrow As DataRow

            ' Each row is read in order, but only rows whose Type is "url" become favorites, with
            ' Link as URL and Title as title; Hierarchy is read but not kept.
            For i As Integer = 0 To dt.Rows.Count - 1
                iNewHierarchy = dt.Rows(i).Item("Hierarchy")
                strValue = dt.Rows(i).Item("Link").ToString
                strType = dt.Rows(i).Item("Type").ToString
                strName = dt.Rows(i).Item("Title").ToString

                If strType = "url" Then
                    tvNode = New TreeNode
                    favsrow = favsdatatable.NewRow
                    favsrow("URL") = strValue
                    favsrow("Title") = strName
                    favsdatatable.Rows.Add(favsrow)
                End If

            Next
        Catch ex As Exception
            ' Failures while converting rows are reported without stopping the setup, and any rows
            ' added before the failure stay in favsdatatable.
            ReportError(ex, False)
        End Try
    End Sub
End Class
