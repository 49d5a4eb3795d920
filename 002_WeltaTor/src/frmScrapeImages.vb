' Lists the resolved address of each img element with a non-empty src, then Save fetches each
' listed address through GetWebImage, writes the images that come back into the chosen folder and
' reports how many were saved.
Imports System.IO

''' <summary>
''' Lists the images of the page in SenderWebBrowser and saves them all into a folder the user
''' picks.
''' </summary>
Public Class frmScrapeImages
    Public SenderWebBrowser As Skybound.Gecko.GeckoWebBrowser

    Private Sub frmScrapeImages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each img In SenderWebBrowser.Document.GetElementsByTagName("img")
            If img.GetAttribute("src") <> "" Then lstImages.Items.Add(New Uri(SenderWebBrowser.Url, img.GetAttribute("src")).ToString)
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim fd As New FolderBrowserDialog
        If fd.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim saved As Integer = 0
        For Each address As String In lstImages.Items
            Dim picture As Image = GetWebImage(address)
            If picture IsNot Nothing Then
                Dim name As String = Path.GetFileName(New Uri(address).LocalPath)
                ' A path that ends in a slash has no file name, so the image is named from the
                ' count saved so far, for example image2.
                If name = "" Then name = "image" & saved
                picture.Save(Path.Combine(fd.SelectedPath, name))
                saved += 1
            End If
        Next
        lblStatus.Text = saved & " of " & lstImages.Items.Count & " images saved in " & fd.SelectedPath
    End Sub
End Class
