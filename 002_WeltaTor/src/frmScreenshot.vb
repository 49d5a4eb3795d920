' Saves a screenshot of the current browser control to the image file named in txtPath, either as
' a whole-page capture with zoom, URL and guide options or as the visible area of the control with
' an optional 120x90 thumbnail beside it. The click handler of btnStart chooses the format from
' ComboBox1, adds a matching extension to the path, captures, saves, then may open the file or its
' folder before closing the form. IsWrowser is set by the caller and picks whether
' CurrentFormBrowser or CurrentFormWrowser is captured. The whole-page checkbox also governs
' whether the zoom group can be used.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Public Class frmScreenshot
    ''' <summary>
    ''' True when the capture source is CurrentFormWrowser; whole-page capture is refused in that
    ''' case.
    ''' </summary>
    Public IsWrowser As Boolean = False

    ''' <summary>
    ''' Any exception raised while capturing, parsing the zoom or saving is caught at the end and
    ''' passed to ReportError, so the form then stays open.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Try
            Dim myImage As Image, iformat As Imaging.ImageFormat
            If Me.chkWholePage.Checked = True Then
                If IsWrowser = False Then
                    ' EndsWith here compares case-sensitively, so for PNG a path of "shot.PNG"
                    ' becomes "shot.PNG.png"; an unrecognised or empty format text leaves the
                    ' handler before anything is captured.
                    Select Case Me.ComboBox1.Text
                        Case "JPEG"
                            iformat = Imaging.ImageFormat.Jpeg
                            If Not (txtPath.Text.EndsWith(".jpg") = True Or txtPath.Text.EndsWith(".jpeg") = True Or txtPath.Text.EndsWith(".jpe") = True Or txtPath.Text.EndsWith(".jfif") = True Or txtPath.Text.EndsWith(".jfi") = True) Then
                                txtPath.Text = txtPath.Text + ".jpg"
                            End If
                        Case "GIF"
                            iformat = Imaging.ImageFormat.Gif
                            If Not txtPath.Text.EndsWith(".gif") = True Then
                                txtPath.Text = txtPath.Text + ".gif"
                            End If
                        Case "PNG"
                            iformat = Imaging.ImageFormat.Png
                            If Not txtPath.Text.EndsWith(".png") = True Then
                                txtPath.Text = txtPath.Text + ".png"
                            End If
                        Case "TIFF"
                            iformat = Imaging.ImageFormat.Tiff
                            If Not txtPath.Text.EndsWith(".tiff") = True Then
                                txtPath.Text = txtPath.Text + ".tiff"
                            End If
                        Case "WMF"
                            iformat = Imaging.ImageFormat.Wmf
                            If Not (txtPath.Text.EndsWith(".wmf") = True Or txtPath.Text.EndsWith(".emf") = True Or txtPath.Text.EndsWith(".wmz") = True Or txtPath.Text.EndsWith(".emz") = True) Then
                                txtPath.Text = txtPath.Text + ".wmf"
                            End If
                        Case "BMP"
                            iformat = Imaging.ImageFormat.Bmp
                            If Not (txtPath.Text.EndsWith(".dib") = True Or txtPath.Text.EndsWith(".bmp") = True) Then
                                txtPath.Text = txtPath.Text + ".bmp"
                            End If
                        Case "EMF"
                            iformat = Imaging.ImageFormat.Emf
                            If Not (txtPath.Text.EndsWith(".emz") = True Or txtPath.Text.EndsWith(".emf") = True) Then
                                txtPath.Text = txtPath.Text + ".emf"
                            End If
                        Case "ICO"
                            iformat = Imaging.ImageFormat.Icon
                            If Not txtPath.Text.EndsWith(".ico") = True Then
                                txtPath.Text = txtPath.Text + ".ico"
                            End If
                        Case "EXIF"
                            iformat = Imaging.ImageFormat.Exif
                            If Not txtPath.Text.EndsWith(".exif") = True Then
                                txtPath.Text = txtPath.Text + ".exif"
                            End If
                        Case Else
                            MsgBox("You didn't select any option for the image format! You have to select an option!", MsgBoxStyle.Exclamation)
                            Exit Sub
                    End Select
                    ' The zoom text is parsed as a Double below whether or not this message was
                    ' shown.
                    If cmbZoom.Text = "" Then MsgBox("You need to select a zoom value! If you don't know what to select, select 1.", MsgBoxStyle.Exclamation)
                    ' CaptureWholePage receives the Gecko control, the two overlay checkboxes and
                    ' the zoom; the resulting image is saved under the path with its added
                    ' extension.
                    myImage = CaptureWholePage(CurrentFormBrowser.wb, chkShowURL.Checked, chkShowGuides.Checked, Double.Parse(cmbZoom.Text))
                    myImage.Save(txtPath.Text)
                Else
                    MsgBox("Sorry, full screen page screenshot only supported in Gecko browser mode.")
                End If
            Else
                Dim b As Bitmap
                Dim r As Rectangle
                Dim height As Integer, width As Integer
                ' Only the visible area is captured: the bitmap is sized to the current Width and
                ' Height of whichever control IsWrowser selects, and DrawToBitmap renders it into
                ' the rectangle starting at 0,0.
                If IsWrowser = False Then
                    height = CurrentFormBrowser.wb.Height
                    width = CurrentFormBrowser.wb.Width
                Else
                    height = CurrentFormWrowser.wb.Height
                    width = CurrentFormWrowser.wb.Width
                End If
                b = New Bitmap(width, height)
                r = New Rectangle(0, 0, width, height)
                If IsWrowser = False Then
                    CurrentFormBrowser.wb.DrawToBitmap(b, r)
                Else
                    CurrentFormWrowser.wb.DrawToBitmap(b, r)
                End If
                Dim myNewImage As Image = b
                ' The thumbnail is always 120 by 90 pixels and reuses the capture's pixel format,
                ' so a 1024 by 600 capture is stretched to fit rather than cropped or letterboxed.
                Dim myThumbnail As New Bitmap(120, 90, myNewImage.PixelFormat)
                Dim ig As Graphics = Graphics.FromImage(myThumbnail)
                ig.CompositingQuality = CompositingQuality.HighQuality
                ig.SmoothingMode = SmoothingMode.HighQuality
                ig.InterpolationMode = InterpolationMode.HighQualityBicubic
                Dim rect As New Rectangle(0, 0, 120, 90)
                ig.DrawImage(myNewImage, rect)
                Dim ImageName As String
                ' ImageName is built from the path as typed, before the extension is appended, so
                ' "C:\shot" with PNG gives "C:\shot_thumbnail.png" and "C:\shot.png", while
                ' "C:\shot.png" gives "C:\shot.png_thumbnail.png" and keeps "C:\shot.png".
                Select Case Me.ComboBox1.Text
                    Case "JPEG"
                        iformat = Imaging.ImageFormat.Jpeg
                        ImageName = txtPath.Text & "_thumbnail.jpg"
                        If Not (txtPath.Text.EndsWith(".jpg") = True Or txtPath.Text.EndsWith(".jpeg") = True Or txtPath.Text.EndsWith(".jpe") = True Or txtPath.Text.EndsWith(".jfif") = True Or txtPath.Text.EndsWith(".jfi") = True) Then
                            txtPath.Text = txtPath.Text + ".jpg"
                        End If
                    Case "GIF"
                        iformat = Imaging.ImageFormat.Gif
                        ImageName = txtPath.Text & "_thumbnail.gif"
                        If Not txtPath.Text.EndsWith(".gif") = True Then
                            txtPath.Text = txtPath.Text + ".gif"
                        End If
                    Case "PNG"
                        iformat = Imaging.ImageFormat.Png
                        ImageName = txtPath.Text & "_thumbnail.png"
                        If Not txtPath.Text.EndsWith(".png") = True Then
                            txtPath.Text = txtPath.Text + ".png"
                        End If
                    Case "TIFF"
                        iformat = Imaging.ImageFormat.Tiff
                        ImageName = txtPath.Text & "_thumbnail.tiff"
                        If Not txtPath.Text.EndsWith(".tiff") = True Then
                            txtPath.Text = txtPath.Text + ".tiff"
                        End If
                    Case "WMF"
                        iformat = Imaging.ImageFormat.Wmf
                        ImageName = txtPath.Text & "_thumbnail.wmf"
                        If Not (txtPath.Text.EndsWith(".wmf") = True Or txtPath.Text.EndsWith(".emf") = True Or txtPath.Text.EndsWith(".wmz") = True Or txtPath.Text.EndsWith(".emz") = True) Then
                            txtPath.Text = txtPath.Text + ".wmf"
                        End If
                    Case "BMP"
                        iformat = Imaging.ImageFormat.Bmp
                        ImageName = txtPath.Text & "_thumbnail.bmp"
                        If Not (txtPath.Text.EndsWith(".dib") = True Or txtPath.Text.EndsWith(".bmp") = True) Then
                            txtPath.Text = txtPath.Text + ".bmp"
                        End If
                    Case "EMF"
                        iformat = Imaging.ImageFormat.Emf
                        ImageName = txtPath.Text & "_thumbnail.emf"
                        If Not (txtPath.Text.EndsWith(".emz") = True Or txtPath.Text.EndsWith(".emf") = True) Then
                            txtPath.Text = txtPath.Text + ".emf"
                        End If
                    Case "ICO"
                        iformat = Imaging.ImageFormat.Icon
                        ImageName = txtPath.Text & "_thumbnail.ico"
                        If Not txtPath.Text.EndsWith(".ico") = True Then
                            txtPath.Text = txtPath.Text + ".ico"
                        End If
                    Case "EXIF"
                        iformat = Imaging.ImageFormat.Exif
                        ImageName = txtPath.Text & "_thumbnail.exif"
                        If Not txtPath.Text.EndsWith(".exif") = True Then
                            txtPath.Text = txtPath.Text + ".exif"
                        End If
                    Case Else
                        MsgBox("You didn't select any option for the image format! You have to select an option!", MsgBoxStyle.Exclamation)
                        Exit Sub
                End Select
                ' The thumbnail is written only when the checkbox is ticked, with the same format
                ' chosen for the main image.
                If chkThumbnail.Checked = True Then
                    myThumbnail.Save(ImageName, iformat)
                    myThumbnail.Dispose()
                End If
                ' The visible-area capture is saved with an explicit format, and the path now
                ' carries the matching extension.
                myNewImage.Save(txtPath.Text, iformat)
                myNewImage.Dispose()
            End If

            ' Shell execution opens the saved file in whatever program is associated with its
            ' extension.
            If Me.chkOpenFile.Checked = True Then
                Dim si As New ProcessStartInfo()
                si.UseShellExecute = True
                si.FileName = txtPath.Text
                Process.Start(si)
            End If

            If Me.chkOpenFolder.Checked = True Then
                ' The /select switch makes Explorer open the containing folder with the file
                ' highlighted; the path is quoted so spaces survive.
                Process.Start("explorer.exe", "/select,""" & txtPath.Text & """")
            End If

            ' The form closes only after a capture finishes without an exception.
            Me.Close()
        Catch ex As Exception
            ReportError(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' The path box takes whatever FileName the dialog holds, whether or not the user confirmed it;
    ''' btnStart then adds the extension.
    ''' </summary>
    Private Sub btnPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPath.Click
        Dim d As New SaveFileDialog
        d.ShowDialog()
        Me.txtPath.Text = d.FileName
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each control is disposed and then the form itself, with any exception during disposal
    ''' ignored.
    ''' </summary>
    Private Sub frmScreenshot_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim ctl As Object
            For Each ctl In Me.Controls
                ctl.Dispose()
            Next
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Explains the thumbnail checkbox; the naming it describes matches how ImageName is built in
    ''' the start handler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Checking this option will create a thumbnail of the screenshot in the same folder of the screenshot." + vbLf + "The file name of the thumbnail is the name you chose for the screenshot with '_thumbnail' at the end")
    End Sub

    ''' <summary>
    ''' Applies the same rule as the checkbox handler on first show, so the zoom group starts
    ''' enabled with zoom "1" only if the whole-page box is already checked.
    ''' </summary>
    Private Sub frmScreenshot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If chkWholePage.Checked = True Then
            GroupBox1.Enabled = True
            cmbZoom.Text = "1"
        Else
            GroupBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each time whole-page capture is switched on, the zoom is reset to "1", which gives the
    ''' Double.Parse in btnStart a valid value; switching it off disables the zoom group.
    ''' </summary>
    Private Sub chkWholePage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWholePage.CheckedChanged
        If chkWholePage.Checked = True Then
            GroupBox1.Enabled = True
            cmbZoom.Text = "1"
        Else
            GroupBox1.Enabled = False
        End If
    End Sub

End Class
