' Provides shared helpers for the browser's forms: a tab-adding shortcut, address-bar
' classification, page thumbnails and full-page screenshots for the Gecko and WebKit controls, an
' error dialog, a Twitter status post, and clearing of history and thumbnails. No instance is
' created; every member is Shared, so the fields below act as application-wide state. ClearHistory
' reads the shared history table, so that table must be filled before it is called. Failures in
' the history routines go through ReportError, and the image routines return Nothing instead of
' throwing.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing
Imports System.Text
Imports System.Windows.Forms
Imports TwitterVB.Twitter
Imports WebKit
Imports System.Net.NetworkInformation
Imports System.IO
Imports System.Net
Imports System.Drawing.Drawing2D
Imports System.Resources
Imports System.Drawing.Imaging
Imports System.Xml
Imports System.Xml.Linq

Public Class AppManager
    ''' <summary>
    ''' Application-wide state held in shared fields; nothing in this class assigns them, except
    ''' that ClearHistory empties historydatatable.
    ''' </summary>
    Public Shared CurrentFormBrowser As frmBrowser
    Public Shared CurrentFormWrowser As frmWrowser
    Public Shared Authenticated As Boolean = False
    Public Shared ApplicationIsClosing As Boolean = False
    ''' <summary>
    ''' Shared tables. ClearHistory writes historydatatable to disk, so it must exist before that
    ''' runs, or the resulting exception is shown through ReportError.
    ''' </summary>
    Public Shared favsdatatable As Data.DataTable
    Public Shared historydatatable As Data.DataTable


    ''' <summary>
    ''' Adds the tab page's Form to the main form's tab control, using the default instance frmMain.
    ''' </summary>
    Public Shared Sub AddTab(ByVal oTab As MdiTabControl.TabPage, Optional ByVal URL As String = "")
        frmMain.tc1.TabPages.Add(oTab.Form)
    End Sub

    Public Shared Function GetWebImage(ByVal ImageURL As String) As Image
        ' Trim the image url
        Dim MyURL As String = Trim(ImageURL)
        Try
            ' Add http:// prefix if the image url has no prefix
            If Not MyURL.ToLower.StartsWith("http://") Then MyURL = "http://" + MyURL

            ' Fetch image from web
            Dim WC As New WebClient()
            ' The whole response is downloaded into memory before it is decoded as an image.
            Dim MStr As New MemoryStream(WC.DownloadData(MyURL))
            Dim MyImg As Image = Image.FromStream(MStr)
            Return MyImg
        Catch ex As Exception
            ' Network errors and undecodable data both end here, so callers must handle a Nothing
            ' result.
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns True when the address-bar text should be treated as a search query and False when it
    ''' looks like an address. The checks run in order and the first match wins.
    ''' </summary>
    Public Shared Function IsASearch(ByVal TextToVerify As String)
        ' Any space means a search, so "cats and dogs" returns True before any scheme test is
        ' made.
        If TextToVerify.Contains(" ") Then
            Return True
        Else
            ' Text starting with one of four exact lowercase schemes counts as an address.
            If TextToVerify.StartsWith("http://") Then
                Return False
            Else
                If TextToVerify.StartsWith("https://") Then
                    Return False
                Else
                    If TextToVerify.StartsWith("ftp://") Then
                        Return False
                    Else
                        If TextToVerify.StartsWith("sftp://") Then
                            Return False
                        Else
                            ' A slash plus one of five substrings means an address. Contains
                            ' matches anywhere, so "site.com/x" and "a.network/b" both return
                            ' False.
                            If TextToVerify.Contains("/") AndAlso TextToVerify.Contains(".com") Then
                                Return False
                            Else
                                If TextToVerify.Contains("/") AndAlso TextToVerify.Contains(".net") Then
                                    Return False
                                Else
                                    If TextToVerify.Contains("/") AndAlso TextToVerify.Contains(".info") Then
                                        Return False
                                    Else
                                        If TextToVerify.Contains("/") AndAlso TextToVerify.Contains(".tk") Then
                                            Return False
                                        Else
                                            If TextToVerify.Contains("/") AndAlso TextToVerify.Contains(".tv") Then
                                                Return False
                                            Else

                                                ' Anything left, such as "example.org", is tested by
                                                ' pinging it as a host name. This blocks the calling
                                                ' thread until a reply or a timeout.
                                                Try
                                                    Dim myPing As New Ping()
                                                    Dim replyPing As PingReply = myPing.Send(TextToVerify)

                                                    ' Only a successful echo reply makes the text an
                                                    ' address; timeouts and unreachable hosts count as
                                                    ' searches.
                                                    If replyPing.Status = IPStatus.Success Then
                                                        Return False
                                                    Else
                                                        Return True
                                                    End If
                                                Catch pingException As PingException
                                                    ' Names that can't be resolved raise PingException
                                                    ' and are treated as searches.
                                                    Return True
                                                Catch exception As Exception
                                                    Return True
                                                End Try

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Renders the Gecko control at its current size, then scales the result to a fixed 360 by 250
    ''' thumbnail without keeping the aspect ratio.
    ''' </summary>
    Public Shared Function TakePageThumbnail(ByVal wb As Skybound.Gecko.GeckoWebBrowser) As Bitmap
        Dim bm As New Bitmap(wb.Width, wb.Height)
        Dim rec As New Rectangle(0, 0, wb.Width, wb.Height)
        wb.DrawToBitmap(bm, rec)
        Dim SourceImage As Image = bm
        ' The thumbnail uses the pixel format of the full-size capture.
        Dim ResizedImage As Image = New Bitmap(360, 250, SourceImage.PixelFormat)
        Dim g As Graphics = Graphics.FromImage(ResizedImage)
        g.CompositingQuality = CompositingQuality.HighQuality
        g.SmoothingMode = SmoothingMode.HighQuality
        g.InterpolationMode = InterpolationMode.HighQualityBicubic
        ' Scaling a 1080 by 750 control, for example, shrinks each axis by three, using bicubic
        ' interpolation.
        g.DrawImage(SourceImage, New Rectangle(0, 0, 360, 250))
        Return ResizedImage
    End Function

    ''' <summary>
    ''' Does the same as TakePageThumbnail for the WebKit control, with the same fixed 360 by 250
    ''' output.
    ''' </summary>
    Public Shared Function TakeWageThumbnail(ByVal wb As WebKitBrowser) As Bitmap
        Dim bm As New Bitmap(wb.Width, wb.Height)
        Dim rec As New Rectangle(0, 0, wb.Width, wb.Height)
        wb.DrawToBitmap(bm, rec)
        Dim SourceImage As Image = bm
        Dim ResizedImage As Image = New Bitmap(360, 250, SourceImage.PixelFormat)
        Dim g As Graphics = Graphics.FromImage(ResizedImage)
        g.CompositingQuality = CompositingQuality.HighQuality
        g.SmoothingMode = SmoothingMode.HighQuality
        g.InterpolationMode = InterpolationMode.HighQualityBicubic
        g.DrawImage(SourceImage, New Rectangle(0, 0, 360, 250))
        Return ResizedImage
    End Function

    Public Shared Sub ReportError(ByVal ex As Exception, ByVal ClosingRequired As Boolean)
        ' Every failing statement is skipped, so the dialog still appears with whichever labels
        ' could be filled. For example, an exception with no InnerException leaves that label
        ' unset.
        On Error Resume Next
        Dim Frm As New frmError
        Dim Strings As New ResourceManager("WeltaTor.frmErrorStrings", GetType(frmError).Assembly)
        Frm.lblErrorMessage.Text = ex.Message
        ' The label texts come from the resource set WeltaTor.frmErrorStrings inside frmError's
        ' assembly.
        Frm.lblInnerException.Text = ex.InnerException.Message
        Frm.lblErrorSource.Text = ex.Source
        Frm.lblErrorStackTrace.Text = ex.StackTrace
        ' Builds a four-part version string such as 1.2.0.5.
        Frm.lblGBVersion.Text = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
        If My.Settings.DefaultBrowserIsGecko = True Then
            Frm.lblGBDefaultBrowser.Text = "Gecko"
        Else
            Frm.lblGBDefaultBrowser.Text = "WebKit"
        End If
        ' Only the label text depends on ClosingRequired; this sub doesn't close anything itself.
        If ClosingRequired = True Then
            Frm.lblClosingRequired.Text = Strings.GetString("YesClosing")
        Else
            Frm.lblClosingRequired.Text = Strings.GetString("NoClosing")
        End If
        ' Show is non-modal, so the caller carries on while the dialog is open.
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Sends updateMessage as a form-style body "status=..." to the Twitter status endpoint with
    ''' basic network credentials.
    ''' </summary>
    Public Shared Sub PostonTwitter(ByVal userName As String, ByVal password As String, ByVal updateMessage As String)

        Dim client As WebClient = New WebClient()

        client.Credentials = New NetworkCredential(userName, password)

        ' Stops the request from sending the Expect: 100-continue header, so the body goes out
        ' with the request. This setting is process-wide.
        ServicePointManager.Expect100Continue = False

        ' encode update message
        Dim applicationData As Byte() = Encoding.UTF8.GetBytes("status=" & updateMessage)
        ' UploadData defaults to POST and throws on an HTTP error status; nothing here catches
        ' that, so the caller sees it.
        client.UploadData("https://twitter.com/statuses/update.xml", applicationData)

    End Sub

    ''' <summary>
    ''' After a Yes answer, empties the shared history table, saves the empty table over the history
    ''' file, and deletes the thumbnail files.
    ''' </summary>
    Public Shared Sub ClearHistory()

        Try

            If MsgBox("Do you really want to delete all history entries?" + Chr(10) + "The data is unrecoverable." + Chr(10) + Chr(10) + "Please close all tabs before clearing history or the operation may lead to errors." + Chr(10) + " If you didn't close the tabs, select No and close them. Then clear history again.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Clear history?") = MsgBoxResult.Yes Then
                ' Clear removes rows but keeps the columns, so WriteXml still writes a valid,
                ' empty table.
                historydatatable.Clear()
                ' The history file sits in the ApplicationData root, not in the WeltaTor
                ' subfolder used for thumbnails.
                historydatatable.WriteXml(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\weltator_history.xml")

                ' GetFiles lists only the top level of the Thumbnails folder. A missing folder
                ' throws, and ReportError reports it as non-fatal.
                Dim fileEntries As String() = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\WeltaTor\Thumbnails\")
                ' Process the list of files found in the directory.
                Dim fileName As Object
                For Each fileName In fileEntries
                    File.Delete(fileName)
                Next fileName

            End If
        Catch ex As Exception
            ReportError(ex, False)
        End Try


    End Sub

    ''' <summary>
    ''' Deletes only the thumbnail files, with the same confirmation and error path as ClearHistory,
    ''' and leaves the history table untouched.
    ''' </summary>
    Public Shared Sub ClearHistoryThumbnails()

        Try

            If MsgBox("Do you really want to delete all thumbnails of history entries?" + Chr(10) + "The data is unrecoverable." + Chr(10) + Chr(10) + "Please close all tabs before deleting thumbnails or the operation may lead to errors." + Chr(10) + " If you didn't close the tabs, select No and close them. Then clear history again.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete history thumbnails?") = MsgBoxResult.Yes Then

                Dim fileEntries As String() = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\WeltaTor\Thumbnails\")
                ' Process the list of files found in the directory.
                Dim fileName As Object
                For Each fileName In fileEntries
                    File.Delete(fileName)
                Next fileName

            End If

        Catch ex As Exception
            ReportError(ex, False)
        End Try


    End Sub

    ''' <summary>
    ''' Builds one image of the entire page by scrolling the Gecko viewport over a grid, tiling each
    ''' capture into a full-size bitmap, and optionally adding size guides and a URL header, then
    ''' scales by Zoom.
    ''' </summary>
    Public Shared Function CaptureWholePage(ByVal WB As Skybound.Gecko.GeckoWebBrowser, Optional ByVal chkWriteURL As Boolean = True, Optional ByVal chkShowGuides As Boolean = False, Optional ByVal Zoom As Double = 1.0) As Image
        Try
            Dim strURL As String = WB.Document.Url.ToString
            Dim intHeight, intWidth, wCol, wRow As Integer

            'Added to include the URL and guides in the screenshot
            Dim intHeight2, intWidth2 As Integer

            intHeight2 = 0
            intWidth2 = 0
            ' intHeight2 and intWidth2 are the offsets of the page area inside bmAll; a 25-pixel
            ' band on top is reserved for the URL.
            If chkWriteURL = True Then intHeight2 = 25

            'Added for crop
            intHeight = 0
            intWidth = 0

            ' The crop values are both zero here, so the offsets stay 0 or 25.
            intHeight2 = intHeight2 - intHeight
            intWidth2 = intWidth2 - intWidth

            '' Inject attributes to make the whole page visible when capturing
            WB.Document.DocumentElement.SetAttribute("scroll", "yes")
            ' Visible overflow is set before the scroll sizes are read, so the measured sizes
            ' cover the whole page.
            WB.Document.Body.SetAttribute("style", "overflow:visible;")

            'Capture whole height and width
            intHeight = WB.Document.DocumentElement.ScrollHeight
            ' The Scroll sizes give the full document; the Client sizes below give the viewport,
            ' which is the tile size.
            intWidth = WB.Document.DocumentElement.ScrollWidth

            'Capture vertical and horizontal heights and widths
            Dim InVerticalHeight As Integer = WB.Document.DocumentElement.ClientHeight
            Dim InHorizontalWidth As Integer = WB.Document.DocumentElement.ClientWidth

            'Small bitmap which we can draw to as we go down
            Dim bmSmall As New Bitmap(InHorizontalWidth, InVerticalHeight)

            'Main bitmap to which we will plot to as we go vertically down the page
            Dim bmAll As New Bitmap(intWidth + intWidth2, intHeight + intHeight2)

            ' Direct GDI+ drawing to this big bitmap will save screenshot to: bmAll
            Dim gDir As Graphics = Graphics.FromImage(bmAll)

            Dim bmLastImage As Image
            bmLastImage = Nothing

            'Screen captures from deeper in the page
            Dim iCurrLeft As Integer = 0
            Dim iCurrTop As Integer = 0

            'Count the number of rows we need to capture to get all the page, row by row
            Dim nNumRows As Integer = 0

            'Store handle of browser window
            Dim hBrowser As IntPtr
            hBrowser = WB.Handle

            ' CInt rounds to the nearest integer. A 2500-pixel page with a 600-pixel viewport
            ' gives 4, so rows 4 to 0 are captured: five tiles covering 3000 pixels.
            nNumRows = CInt(intHeight / InVerticalHeight)

            wCol = 0
            ' Columns continue while their start is inside the page. Width 1000 with viewport 800
            ' gives columns 0 and 1.
            Do While wCol * InHorizontalWidth < intWidth
                'Scroll horiz if needed
                WB.Document.DocumentElement.ScrollLeft = (InHorizontalWidth - 5) * wCol
                ' The browser clamps scrolling, so the actual position is read back and each tile
                ' is drawn where the content really was.
                iCurrLeft = WB.Document.DocumentElement.ScrollLeft

                ' Rows run from bottom to top. The last row's ScrollTop is clamped, for example
                ' 2400 becomes 1900 for a 2500-pixel page, so the tiles overlap instead of leaving
                ' gaps.
                For wRow = nNumRows To 0 Step -1
                    'Scroll vert if needed
                    WB.Document.DocumentElement.ScrollTop = InVerticalHeight * wRow
                    ' The read-back value, plus the header offset, is the tile's y position in
                    ' bmAll.
                    iCurrTop = WB.Document.DocumentElement.ScrollTop

                    'Capture part of the window to bmSmall
                    WB.DrawToBitmap(bmSmall, New Rectangle(0, 0, InHorizontalWidth, InVerticalHeight))

                    'Direct the graphics 
                    gDir.DrawImage(bmSmall, iCurrLeft + intWidth2, iCurrTop + intHeight2)

                Next
                wCol += 1
            Loop

            'Added to include the URL and guides in the screenshot
            If chkShowGuides = True Then
                Dim pw As Integer = 1
                Dim penGuide As New Pen(Color.Navy, pw)
                Dim pageGuide As New Pen(Color.NavajoWhite, pw)
                Dim iPage As Single
                Dim jPage As Single
                Dim kPage As Single
                Dim lPage As Single
                Dim mPage As Single
                Dim nPage As Single
                Dim oPage As Single
                Dim pPage As Single
                Dim qPage As Single
                Dim rPage As Single
                ' All guide rectangles start 2 pixels above and left of the page origin.
                iPage = (-pw - 1) + intWidth2
                oPage = (-pw - 1) + intHeight2

                ' Each size is padded by pw+1, and pw is added again when drawing. The 600 by 480
                ' guide is drawn 603 by 483.
                jPage = (600 + pw + 1)
                pPage = (480 + pw + 1)
                kPage = (800 + pw + 1)
                qPage = (600 + pw + 1)
                lPage = (1024 + pw + 1)
                rPage = (768 + pw + 1)
                mPage = (1280 + pw + 1)
                nPage = (1024 + pw + 1)

                gDir.DrawRectangle(penGuide, iPage, oPage, jPage + pw, pPage + pw)
                gDir.DrawRectangle(penGuide, iPage, oPage, kPage + pw, qPage + pw)
                gDir.DrawRectangle(penGuide, iPage, oPage, lPage + pw, rPage + pw)
                gDir.DrawRectangle(penGuide, iPage, oPage, mPage + pw, nPage + pw)

                Dim fontPage As New Font("Arial", 12)
                Dim brushPage As New SolidBrush(Color.Navy)
                Dim brushPage2 As New SolidBrush(Color.NavajoWhite)
                Dim sf As New StringFormat

                sf.FormatFlags = StringFormatFlags.FitBlackBox

                ' Each label sits at x 5, 20 pixels above the bottom edge of its rectangle: y =
                ' 462 plus the header offset for 600 x 480.
                gDir.DrawString("600 x 480", fontPage, brushPage, 5, pPage - 20 + intHeight2, sf)
                gDir.DrawString("800 x 600", fontPage, brushPage, 5, qPage - 20 + intHeight2, sf)
                gDir.DrawString("1024 x 768", fontPage, brushPage, 5, rPage - 20 + intHeight2, sf)
                gDir.DrawString("1280 x 1024", fontPage, brushPage, 5, nPage - 20 + intHeight2, sf)
            End If

            If chkWriteURL = True Then
                Dim brushWhite As New SolidBrush(Color.White)
                ' The white fill runs 2 pixels past the header band, so it also covers the top of
                ' the first tile row.
                Dim rectHeader As New Rectangle(0, 0, intWidth, (intHeight2 + 2))
                Dim regionHeader As New Region(rectHeader)

                gDir.FillRegion(brushWhite, regionHeader)

                Dim brushHeader As New SolidBrush(Color.Black)
                Dim fontHeader As New Font("Arial", 12)
                Dim sfHeader As New StringFormat

                sfHeader.FormatFlags = StringFormatFlags.FitBlackBox

                ' The divider is only as wide as the viewport, not the full page width.
                gDir.DrawLine(Pens.Black, 0, intHeight2, bmSmall.Width, intHeight2)
                gDir.DrawString(strURL, fontHeader, brushHeader, 0, 0, sfHeader)
            End If

            '*
            '* This starts the resizing and the screenshot output
            '*
            Dim iWidth3 As Double
            Dim intHeight3, intWidth3 As Integer

            ' This equals Zoom. A 1000 by 2525 capture at Zoom 0.5 becomes 500 by 1262, since the
            ' conversion to Integer rounds 1262.5 to even.
            iWidth3 = Zoom * 100 * 0.01

            intWidth3 = (intWidth + intWidth2) * iWidth3
            intHeight3 = (intHeight + intHeight2) * iWidth3
            ' 24 bits a pixel: GDI+ under Mono can't draw into a 16-bit bitmap.
            Dim bmSmallExport2 As New Bitmap(intWidth3, intHeight3, PixelFormat.Format24bppRgb)

            Dim g As Graphics = Graphics.FromImage(bmSmallExport2)
            g.DrawImage(bmAll, 0, 0, intWidth3, intHeight3)

            ''' Save
            bmSmallExport2.Save(Application.StartupPath + "/tmp.jpg")

            ' The result is also written to a fixed file in the startup folder, which each call
            ' overwrites.
            Return bmSmallExport2

        Catch ex As Exception
        ' Any failure, such as a page without a body, shows its message and returns Nothing.
        MsgBox(ex.message, MsgBoxStyle.OkOnly)
            Return Nothing
        End Try

    End Function


    ''' <summary>
    ''' Searches the installed GDI+ encoders for one whose MIME type exactly matches, such as
    ''' "image/jpeg".
    ''' </summary>
    Private Shared Function GetEncoderInfo(ByVal mimeType As String) As ImageCodecInfo
        Dim j As Integer
        Dim encoders As ImageCodecInfo()
        encoders = ImageCodecInfo.GetImageEncoders()

        For j = 0 To encoders.Length - 1
            If encoders(j).MimeType = mimeType Then
                Return encoders(j)
            End If
        Next j

        ' Nothing means no encoder has that MIME type.
        Return Nothing

    End Function

End Class
