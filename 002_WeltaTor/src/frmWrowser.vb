''' <summary>
''' Hosts one browser tab around the web view `wb`, turning address-bar text or a startup string
''' into navigation: either a search URL built from the selected provider template, or the text used
''' directly as an address. Each completed page other than about:blank updates the title and address
''' bar, saves a thumbnail named by a timestamp under the roaming application data folder, adds a
''' row to the shared history table and rewrites the history XML file. The form registers itself
''' with AppManager as the current browser when shown or activated, and clears that reference on
''' closing. New-window requests open another instance of this form in a new tab.
''' </summary>
Public Class frmWrowser

    ''' <summary>
    ''' Read once when the form is shown; when not empty, it is checked for being a search or an
    ''' address before navigation.
    ''' </summary>
    Public wUrlToGoOnStartup As String = ""

    ''' <summary>
    ''' Used only when wUrlToGoOnStartup is empty, and navigated without any search check; the
    ''' new-window handler fills it with the requested URL.
    ''' </summary>
    Public wUrlToGoDirectlyOnStartup As String = ""
    ''' <summary>
    ''' When working in wrowser, it will be presented here all the time so that navigation can be easier.
    ''' </summary>
    ''' <remarks></remarks>
    Public CurrentURL As String

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        wb.GoBack()
    End Sub

    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        wb.GoForward()
    End Sub

    Private Sub txtAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress.KeyDown
        ' Only Enter triggers navigation, so typing alone never loads anything.
        If e.KeyCode = Keys.Enter Then
            If AppManager.IsASearch(txtAddress.Text) = True Then
                ' If the provider template lacks the {searchterms} placeholder, a search input
                ' navigates nowhere.
                If My.Settings.SelectedSearchProvider.Contains("{searchterms}") Then

                    Dim tmpstr As String = My.Settings.SelectedSearchProvider
                    Dim ttext As String = txtAddress.Text
                    ' With separator "+", the input "red apples" becomes "red+apples", which then
                    ' replaces {searchterms} in the template.
                    ttext = ttext.Replace(" ", My.Settings.SelectedSearchProviderTermSeparator)
                    tmpstr = tmpstr.Replace("{searchterms}", ttext)
                    wb.Navigate(tmpstr)

                End If
            Else
                wb.Navigate(txtAddress.Text)
            End If

        End If
    End Sub

    Private Sub frmWrowser_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        AppManager.CurrentFormWrowser = Me
    End Sub

    Private Sub frmWrowser_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        AppManager.CurrentFormWrowser = Nothing
        Try
            ' Child controls are disposed before the form itself; any exception from disposal is
            ' swallowed, so closing is never interrupted.
            For Each c In Controls
                c.Dispose()
            Next
            Dispose()
        Catch : End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        wb.Refresh()
    End Sub

    Private Sub CopiarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem1.Click
        ' Puts the page's selected text on the clipboard.
        Clipboard.SetDataObject(wb.SelectedText)
    End Sub

    Private Sub ProcurarNaPáginaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcurarNaPáginaToolStripMenuItem.Click
        ' Find-in-page and save-all-images only show this notice.
        MsgBox("Sorry, not yet working on webkit mode, due to WebKitDotNet limitations." & vbLf & "We are waiting for a best version that supports this")
    End Sub

    Private Sub GravarTodasAsImagensToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GravarTodasAsImagensToolStripMenuItem.Click
        MsgBox("Sorry, not yet working on webkit mode, due to WebKitDotNet limitations." & vbLf & "We are waiting for a best version that supports this")
    End Sub

    Private Sub TakeScreenshotOfThePageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TakeScreenshotOfThePageToolStripMenuItem.Click
        Dim frms As New frmScreenshot
        frms.IsWrowser = True
        frms.Show()
    End Sub

    Private Sub wb_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wb.DocumentCompleted
        Try
            pnlStatus.Hide()
            ' The loaded URL is kept in CurrentURL and also replaces whatever was typed in the
            ' address bar.
            CurrentURL = wb.Url.ToString
            Me.Text = wb.DocumentTitle
            txtAddress.Text = wb.Url.ToString
            ' HTTPS addresses get the Info system background and green text.
            If txtAddress.Text.StartsWith("https://") = True Then
                txtAddress.BackColor = Color.FromName("Info")
                txtAddress.ForeColor = Color.Green
            End If
            ' Blank pages produce no thumbnail and no history row.
            If wb.Url.ToString = "about:blank" Then

            Else

                Dim thumbnailfilename As String
                ' File name is the local time as digits only: four for the year, two each for
                ' month, day, hour, minute and second, and three for milliseconds, 17 in all, with
                ' no extension.
                thumbnailfilename = Format(My.Computer.Clock.LocalTime.Year, "0000") & Format(My.Computer.Clock.LocalTime.Month, "00") & Format(My.Computer.Clock.LocalTime.Day, "00") & Format(My.Computer.Clock.LocalTime.Hour, "00") _
                    & Format(My.Computer.Clock.LocalTime.Minute, "00") & Format(My.Computer.Clock.LocalTime.Second, "00") & Format(My.Computer.Clock.LocalTime.Millisecond, "000")

                Dim historydatarow As DataRow = AppManager.historydatatable.NewRow
                historydatarow("URL") = wb.Url.ToString
                historydatarow("Title") = wb.DocumentTitle
                historydatarow("DateTime") = Format(My.Computer.Clock.LocalTime.Year, "0000") & "/" & Format(My.Computer.Clock.LocalTime.Month, "00") & "/" & Format(My.Computer.Clock.LocalTime.Day, "00") & " " & Format(My.Computer.Clock.LocalTime.Hour, "00") & ":" & Format(My.Computer.Clock.LocalTime.Minute, "00") & ":" & Format(My.Computer.Clock.LocalTime.Second, "00") & "." & Format(My.Computer.Clock.LocalTime.Millisecond, "000")
                ' InternalReference links the history row to its thumbnail file name.
                historydatarow("InternalReference") = thumbnailfilename
                Dim finalimage As Bitmap = AppManager.TakeWageThumbnail(wb)
                ' Creates the Thumbnails folder if needed; an existing folder is left as it is.
                IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & "WeltaTor\Thumbnails\")
                finalimage.Save(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/" & "WeltaTor/Thumbnails/" & thumbnailfilename)
                finalimage.Dispose()
                ' The row is added only after the thumbnail is saved, so a failure while saving
                ' leaves the history unchanged.
                AppManager.historydatatable.Rows.Add(historydatarow)
                ' The whole table is rewritten on every completed page.
                AppManager.historydatatable.WriteXml(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & "weltator_history.xml")
            End If
        Catch ex As Exception
            ' Errors go to ReportError with False instead of propagating out of the event.
            AppManager.ReportError(ex, False)
        End Try
    End Sub

    Private Sub wb_DocumentTitleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.DocumentTitleChanged
        Me.Text = wb.DocumentTitle
    End Sub

    Private Sub wb_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles wb.Navigating
        pnlStatus.Show()
        txtStatus.Text = "Loading page..."
        ' This checks the address bar text as it stands, still the previous or typed address, not
        ' the target of the navigation.
        If txtAddress.Text.StartsWith("https://") = True Then
            txtAddress.BackColor = Color.FromName("Info")
            txtAddress.ForeColor = Color.Green
        End If

    End Sub

    Private Sub frmWrowser_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Mono sizes a ToolStripTextBox to its text at each layout: keep the designed width.
        txtAddress.Control.MinimumSize = New Size(480, 0) : txtAddress.Control.MaximumSize = New Size(480, 0) : ToolStrip1.PerformLayout()
        ' Registers this form, then lets pending messages run before the first navigation starts.
        AppManager.CurrentFormWrowser = Me
        Application.DoEvents()

        If Me.wUrlToGoOnStartup <> "" Then
            If AppManager.IsASearch(wUrlToGoOnStartup) = True Then
                If My.Settings.SelectedSearchProvider.Contains("{searchterms}") Then

                    Dim tmpstr As String = My.Settings.SelectedSearchProvider
                    Dim ttext As String = wUrlToGoOnStartup
                    ttext = ttext.Replace(" ", My.Settings.SelectedSearchProviderTermSeparator)
                    tmpstr = tmpstr.Replace("{searchterms}", ttext)
                    wb.Navigate(tmpstr)

                End If
            Else
                wb.Navigate(wUrlToGoOnStartup)
            End If
        Else
            ' The direct URL is passed to Navigate as it is, even when empty.
            wb.Navigate(wUrlToGoDirectlyOnStartup)
        End If
    End Sub

    Private Sub wb_NewWindowRequest(ByVal sender As System.Object, ByVal args As WebKit.NewWindowRequestEventArgs) Handles wb.NewWindowRequest


        Dim ifrmWrowser As New frmWrowser
        ' The URL is set after the form is built but before it is shown, because the Shown handler
        ' reads it.
        Dim ninterface As New TabPage(ifrmWrowser)
        ifrmWrowser.wUrlToGoDirectlyOnStartup = args.Url

        AppManager.AddTab(ninterface, "")


    End Sub

    Private Sub ImprimirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripMenuItem.Click
        ' Printing runs script through a javascript URL; void(0) keeps the page from being
        ' replaced by the expression's result.
        Me.wb.Navigate("javascript:window.print(); void(0);")
    End Sub

    Private Sub MaiorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaiorToolStripMenuItem.Click
        ' Each click raises the text size by 0.5 from its current value; Normal resets it to 1.
        wb.TextSize = wb.TextSize + 0.5
    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        wb.TextSize = 1
    End Sub

    Private Sub MaisPequenoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaisPequenoToolStripMenuItem.Click
        ' Each click lowers the text size by 0.5 from its current value.
        wb.TextSize = wb.TextSize - 0.5
    End Sub
End Class
