''' <summary>
''' Drives a Twitter sign-in and dashboard screen that shares one `tw` client across its handlers.
''' On first run, Button1 opens an authorization link in a browser tab and shows the PIN panel.
''' Button2 then validates the typed PIN, saves the returned token pair to settings and clears the
''' first-run flag. Later runs authenticate straight from the saved tokens. Both paths end in
''' `initializeWorkspace`, which fills the labels and three lists, and Panel1 covers the form until
''' then.
''' </summary>
Public Class frmTwitterDashboard

    Public ConsumerKey As String = My.Settings.ConsumerKey
    Public ConsumerKeySecret As String = My.Settings.ConsumerKeySecure
    Public PINNumber As String
    Public tw As New TwitterVB2.TwitterAPI

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Button1.Text = "Please Wait..."
        Dim OAuth_Link As String
        ' The link is requested through the shared `tw` field, the same instance Button2 later
        ' validates the PIN against, so that field must not be replaced between the two clicks.
        OAuth_Link = tw.GetAuthorizationLink(ConsumerKey, ConsumerKeySecret)
        Panel2.Hide()
        If My.Settings.TwitterFirstRun = True Then
            Dim f As New frmBrowser
            Dim tbp As New TabPage(f)
            f.UrlToGoDirectlyOnStartup = OAuth_Link
            AppManager.AddTab(tbp, "")
            ' Panel3 holds the PIN entry that Button2 reads once the user has authorized in the
            ' browser tab.
            Panel3.Show()
        Else
            ' This branch relies on tokens that Button2 saved on an earlier run.
            tw.AuthenticateWith(My.Settings.ConsumerKey, My.Settings.ConsumerKeySecure, My.Settings.OAuthToken, My.Settings.OAuthTokenSecret)
            initializeWorkspace()
            Panel1.Hide()
        End If
    End Sub
    Private Sub frmTwitterDashboard_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Each child control is disposed before the form itself, and any exception raised
            ' while disposing is ignored so closing still proceeds.
            For Each ctrl As Object In Me.Controls
                ctrl.Dispose()
            Next
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmTwitterDashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Panel1.Show()
        Panel2.Show()
        ' The PIN panel stays hidden until Button1 takes the first-run branch.
        Panel3.Hide()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        PINNumber = txtTwitterPIN.Text
        If tw.ValidatePIN(PINNumber) = True Then
            Dim OAuth_Token As String = tw.OAuth_Token
            Dim OAuth_TokenSecret As String = tw.OAuth_TokenSecret
            My.Settings.OAuthToken = OAuth_Token
            My.Settings.OAuthTokenSecret = OAuth_TokenSecret
            ' Clearing the flag and saving makes every later Button1 click take the stored-token
            ' branch.
            My.Settings.TwitterFirstRun = False
            My.Settings.Save()
            AppManager.Authenticated = True
            Panel3.Hide()
            initializeWorkspace()
            Panel1.Hide()
        Else
            ' Nothing is saved on failure and Panel3 stays visible, so the user can enter the PIN
            ' again.
            MsgBox("The application could not be authenticated. You may have entered an incorrect PIN number.")
        End If
    End Sub

    Public Sub initializeWorkspace()
        Dim tw_user As TwitterVB2.TwitterUser = tw.AccountInformation
        lblTwitterUsername.Text = tw_user.ScreenName
        lblTwitterFollowers.Text = tw_user.FollowersCount
        lblTwitterFollowing.Text = tw_user.FriendsCount
        lblTwitterListed.Text = tw_user.FavoritesCount

        Dim hourly As List(Of TwitterVB2.TwitterStatus) = tw.HomeTimeline
        For Each b As TwitterVB2.TwitterStatus In hourly
            lstTweets.Items.Add(New testexListBox.exListBoxItem(0, b.User.ScreenName, b.Text, My.Resources.twitter))
        Next

        Dim following = tw.Friends
        For Each b As TwitterVB2.TwitterUser In following
            ' If reading a user's latest status text throws, the user is still listed with empty
            ' text, so one such user does not stop the loop.
            Try
                lstFollowing.Items.Add(New testexListBox.exListBoxItem(0, b.ScreenName, b.Status.Text, My.Resources.twitter))
            Catch ex As Exception
                lstFollowing.Items.Add(New testexListBox.exListBoxItem(0, b.ScreenName, "", My.Resources.twitter))
            End Try
        Next

        Dim n = tw.Followers
        For Each b As TwitterVB2.TwitterUser In n
            Try
                lstFollowers.Items.Add(New testexListBox.exListBoxItem(0, b.ScreenName, b.Status.Text, My.Resources.twitter))
            Catch ex As Exception
                lstFollowers.Items.Add(New testexListBox.exListBoxItem(0, b.ScreenName, "", My.Resources.twitter))
            End Try
        Next


        lblTwitterRequestsLeft.Text = tw.RateLimit_HourlyLimit

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' A fresh client is built from the saved settings rather than using the `tw` field, so
        ' posting depends on tokens having been saved by Button2.
        Dim tw As New TwitterVB2.TwitterAPI
        tw.AuthenticateWith(My.Settings.ConsumerKey, My.Settings.ConsumerKeySecure, My.Settings.OAuthToken, My.Settings.OAuthTokenSecret)
        tw.Update(txtTwitterUpdate.Text)
    End Sub

    Private Sub frmTwitterDashboard_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Panel1.BringToFront()
        ' Panel1 is sized to the form and anchored to all four edges, so it keeps covering the
        ' dashboard on resize until authentication hides it.
        Me.Panel1.Height = Me.Height
        Me.Panel1.Width = Me.Width
        Me.Panel1.Left = 0
        Me.Panel1.Top = 0
        Me.Panel1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Panel1.BringToFront()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The signup page opens in whichever browser form the setting selects; both branches add
        ' it as a new tab in the same way.
        If My.Settings.DefaultBrowserIsGecko Then
            Dim f As New frmBrowser
            f.UrlToGoDirectlyOnStartup = "https://twitter.com/signup"
            Dim tbp As New TabPage(f)
            AppManager.AddTab(tbp, "")
        Else
            Dim f As New frmWrowser
            f.wUrlToGoDirectlyOnStartup = "https://twitter.com/signup"
            Dim tbp As New TabPage(f)
            AppManager.AddTab(tbp, "")
        End If
    End Sub
End Class
