''' <summary>
''' The page properties of the Gecko tab in use: its address and title.
''' </summary>
Public Class frmModernProperties
    Private Sub frmModernProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If CurrentFormBrowser Is Nothing OrElse CurrentFormBrowser.wb.Url Is Nothing Then Exit Sub
        lblAddress.Text = CurrentFormBrowser.wb.Url.ToString
        lblTitle.Text = CurrentFormBrowser.wb.DocumentTitle
    End Sub
End Class
