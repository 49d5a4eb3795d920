''' <summary>
''' A window that lists browsing history read from weltator_history.xml in the roaming application
''' data folder, bound to a grid through historydatatable. Moving the grid selection loads the row's
''' thumbnail, named by its InternalReference cell, into a preview box. Menu items open the row's
''' URL in a new browser tab or show its thumbnail in frmImage. Toolbar buttons reload the file or
''' call ClearHistory. Closing releases the preview image and every child control.
''' </summary>
Public Class frmHistory

    Private Sub frmHistory_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Image.FromFile keeps its file locked until the image is disposed, so this frees the
        ' thumbnail file.
        If pbThumbnail.Image IsNot Nothing Then pbThumbnail.Image.Dispose()
        Try
            For Each obj In Me.Controls
                obj.Dispose()
            Next
            Me.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With pictureBox1 as their parent, these controls' transparent backgrounds show its image
        ' rather than the form's.
        pictureBox2.Parent = pictureBox1
        Label1.Parent = pictureBox1
        Label2.Parent = pictureBox1
        Label3.Parent = pictureBox1
        ' ReadXml merges into rows already present, so clearing first keeps entries from being
        ' loaded twice.
        historydatatable.Clear()
        historydatatable.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\weltator_history.xml")
        dtgHistory.DataSource = historydatatable
        Label3.Text = "Number of history entries: " & historydatatable.Rows.Count


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        ' Same reload as on form load, so the count label matches the file again.
        historydatatable.Clear()
        historydatatable.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\weltator_history.xml")
        dtgHistory.DataSource = historydatatable
        Label3.Text = "Number of history entries: " & historydatatable.Rows.Count

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        ClearHistory()

        dtgHistory.Refresh()

    End Sub

    Private Sub VisitThisPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitThisPageToolStripMenuItem.Click
        If dtgHistory.SelectedRows.Count = 0 Then Exit Sub

        Dim newpage As New frmBrowser
        Dim page As New TabPage(newpage)

        ' The start address comes from the URL column of the grid's current row.
        newpage.UrlToGoOnStartup = dtgHistory.CurrentRow.Cells("URL").Value

        AppManager.AddTab(page, "")

    End Sub

    Private Sub ViewPagesThumbnailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewPagesThumbnailToolStripMenuItem.Click
        Try
            ' The grid's blank new-entry row has no thumbnail reference, so it is skipped.
            If dtgHistory.CurrentRow.IsNewRow = False Then
                frmImage.pb.Image = Image.FromFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/WeltaTor/Thumbnails/" & dtgHistory.CurrentRow.Cells("InternalReference").Value)
                frmImage.Show()
            End If

        Catch ex As Exception
            MsgBox("An error occured when trying to show the thumbnail. Probably the thumbnail doesn't exist anymore.")
        End Try


    End Sub

    Private Sub dtgHistory_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dtgHistory.CellMouseClick

    End Sub

    Private Sub dtgHistory_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgHistory.SelectionChanged
        Try

            If dtgHistory.CurrentRow.IsNewRow = False Then
                ' The file name is the row's InternalReference value, placed under
                ' WeltaTor/Thumbnails in application data.
                pbThumbnail.Image = Image.FromFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/WeltaTor/Thumbnails/" & dtgHistory.CurrentRow.Cells("InternalReference").Value)
            End If

        Catch ex As Exception
            ' Any load failure, such as a missing file, shows the PictureBox's built-in error
            ' image in place of the thumbnail.
            pbThumbnail.Image = pbThumbnail.ErrorImage

        End Try
    End Sub
End Class
