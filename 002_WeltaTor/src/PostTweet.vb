' Lets the user share the active browser tab's address as a tweet. On load, the login boxes are
' filled from saved settings. The share button writes the tab's URL, with configured text around
' it, into the tweet box. The send button shows a wait panel and starts a worker thread, which
' reads the three text boxes, posts through AppManager and then resets the panel.
Option Explicit On
Imports System.Net
Imports System.Text
Imports System.Threading

Public Class PostTweet

    ''' <summary>
    ''' Sends the text as a form body "status=…" with basic credentials. UploadData with no method
    ''' given issues a POST.
    ''' </summary>
    Public Sub PostonTwitter(ByVal userName As String, ByVal password As String, ByVal updateMessage As String)

        Dim webclient As New WebClient
        webclient.Credentials = New NetworkCredential(userName, password)
        ' Disables the 100-continue handshake for every later request in the process, so the body
        ' goes out with the headers.
        ServicePointManager.Expect100Continue = False
        Dim data As Byte() = Encoding.UTF8.GetBytes("status=" & updateMessage)
        webclient.UploadData("https://twitter.com/statuses/update.xml", data)

    End Sub

    Private Sub PostTweet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The saved defaults are copied into the boxes each time the control loads, replacing
        ' anything typed before.
        txtTwitterUser.Text = My.Settings.TwitterDefaultUsername
        txtTwitterPass.Text = My.Settings.TwitterDefaultPassword
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            ' An old-engine tab takes priority, and the new-engine tab is only checked when there
            ' is none.
            If AppManager.CurrentFormBrowser IsNot Nothing Then '... if the active tab is an Old Engine browser
                ' A URL of at most 90 characters is accepted, so 90 passes and 91 shows the
                ' warning.
                If AppManager.CurrentFormBrowser.wb.Url.ToString.Length <= 90 Then
                    Me.txtTwitterTweet.Text = My.Settings.TwitterURLsharingString & AppManager.CurrentFormBrowser.wb.Url.ToString & My.Settings.TwitterURLsharingAfterString
                Else
                    MsgBox("The URL of the page you are visiting is too long to be shared." & vbLf & "To share this page, you need to log in onto your Twitter account and post a tweet using the normal method.", MsgBoxStyle.Exclamation, "WeltaTor cannot chare the page you are visiting")
                End If
            ElseIf AppManager.CurrentFormWrowser IsNot Nothing Then '... if the active tab is a New Engine browser
                If AppManager.CurrentFormWrowser.wb.Url.ToString.Length <= 90 Then
                    ' Unlike the old-engine branch, no trailing settings text is appended here.
                    Me.txtTwitterTweet.Text = My.Settings.TwitterURLsharingString & AppManager.CurrentFormWrowser.wb.Url.ToString
                Else
                    MsgBox("The URL of the page you are visiting is too long to be shared." & vbLf & "To share this page, you need to log into your Twitter account and post a tweet using the normal method.", MsgBoxStyle.Exclamation, "WeltaTor cannot chare the page you are visiting")
                End If
            Else
                MsgBox("There aren't any opened web browser tabs!" & vbLf & "It's impossible to retrieve the URL of a page from a browser if it doesn't exist.", MsgBoxStyle.Exclamation, "Impossible to share this page")
            End If
        Catch ex As Exception
            AppManager.ReportError(ex, False)
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Hides the hosting container and throws away the draft.
        Me.Parent.Hide()
        Me.txtTwitterTweet.Clear()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.pnlTwitterWait.Show()

        ' Turns off cross-thread checks for all controls, which lets the worker thread below read
        ' and change this panel's controls.
        Control.CheckForIllegalCrossThreadCalls = False
        Dim _thread As New Thread(AddressOf PostTweetBackProcess)
        _thread.Start()
    End Sub
    ''' <summary>
    ''' Success and failure end in the same reset (container hidden, wait panel hidden, draft
    ''' cleared), and any exception shows the connection message.
    ''' </summary>
    Public Sub PostTweetBackProcess()
        Try
            Application.DoEvents()
            AppManager.PostonTwitter(Me.txtTwitterUser.Text, Me.txtTwitterPass.Text, Me.txtTwitterTweet.Text)
            Me.Parent.Hide()
            Me.pnlTwitterWait.Hide()
            Me.txtTwitterTweet.Clear()
        Catch ex As Exception
            MsgBox("An error occurred. Please check your internet connection.")
            Me.Parent.Hide()
            Me.pnlTwitterWait.Hide()
            Me.txtTwitterTweet.Clear()
        End Try
    End Sub
End Class
