''' <summary>
''' Browses local folders and files through a WebBrowser control. Pressing Enter in the address box
''' navigates to the typed path, and after each load the box is refreshed with the shown location.
''' The back and forward buttons move through the control's own history, and the form opens at the
''' C: drive root.
''' </summary>
Public Class frmFileBrowser
    Private Sub txtAddress_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtAddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            fb.Navigate("file:///" & txtAddress.Text)
        End If
    End Sub

    Private Sub fb_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles fb.DocumentCompleted
        ' Strips the scheme again, so the box shows a plain path that Enter can send back
        ' unchanged.
        txtAddress.Text = fb.Url.ToString().Replace("file:///", "")
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        fb.GoBack()
    End Sub

    Private Sub btnForward_Click(sender As Object, e As EventArgs) Handles btnForward.Click
        fb.GoForward()
    End Sub

    Private Sub CortarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CortarToolStripMenuItem.Click

    End Sub

    Private Sub frmFileBrowser_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            For Each ctl As Object In Me.Controls
                ctl.Dispose()
            Next
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmFileBrowser_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        fb.Navigate("file:///C:/")
    End Sub
End Class
