' Walks the user through a tabbed update wizard: a worker thread loads an XML feed from the
' configured address, reads the version, download address, size, changelog and importance, and
' hands them back to the UI thread. The UI thread compares the feed's version with
' versionUserIsRunning and shows either the up-to-date tab or the update details. After the user
' picks a folder, WebFileDownloader fetches the file, and its events drive the download progress
' bar and tab changes. The last step starts the downloaded file with fixed command-line switches.
' The S* fields and downloadedFile carry state from one step to the next.
Imports System.IO
Imports System.Xml
Public Class frmMain
    Public versionUserIsRunning As String
    ''' <summary>
    ''' Called by the worker thread; UpdateProgressBar re-invokes itself through this same delegate
    ''' when it is not on the UI thread.
    ''' </summary>
    Private _DelUpdateProgressBar As New DelUpdateProgressBar(AddressOf UpdateProgressBar)
    Private Delegate Sub DelUpdateProgressBar(ByVal Value As Integer, ByVal Max As Integer, ByVal Doingwhat As String)
    ''' <summary>
    ''' Declared WithEvents so the handlers below can be bound to the downloader's progress,
    ''' completion and failure events.
    ''' </summary>
    Private WithEvents _Downloader As WebFileDownloader
    Private _DelReportXMLValues As New DelReportXMLValues(AddressOf ReportXMLValues)
    Private Delegate Sub DelReportXMLValues(ByVal updateVersion As String, ByVal downloadLocation As String, ByVal downloadFileSize As String, ByVal changelog As String, ByVal importance As String)
    ''' <summary>
    ''' Worker thread for the XML check; Button1 tests and aborts it.
    ''' </summary>
    Dim t As System.Threading.Thread
    ''' <summary>
    ''' Feed values copied here on the UI thread so later steps, such as building the download path,
    ''' can read them.
    ''' </summary>
    Public SupdateVersion As String
    Public SdownloadLocation As String
    Public SdownloadFileSize As String
    Public Schangelog As String
    Public Simportance As String
    ''' <summary>
    ''' Full path of the downloaded file. It stays empty until Button9 starts a download, and
    ''' Button10 launches it.
    ''' </summary>
    Public downloadedFile As String = ""
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        tabsteps.SelectedTab = tabsteps.TabPages.Item("CheckforUpdates")
        Control.CheckForIllegalCrossThreadCalls = False
        ' The feed is read off the UI thread so the form keeps repainting while the network load
        ' runs.
        t = New System.Threading.Thread(AddressOf CheckForUpdatesFromWeb)
        t.Start()
    End Sub
    Sub CheckForUpdatesFromWeb()
        Try
            Dim updateVersion As String = "" 'Variable that stores update version from the web
            Dim downloadLocation As String = "" 'Variable that storeds the file download location
            Dim downloadFileSize As String = "" 'Variable that stores the download filesize
            Dim changelog As String = "" 'Variable that stores the updates changelog
            Dim importance As String = "" 'Variable that stores the importance of the update

            'Report progress to the progress bar
            _DelUpdateProgressBar.Invoke(10, 100, "Getting XML from website...")
            'Set up XML for XML reading
            Dim Doc As New System.Xml.XmlDocument()
            ' Loads the whole document at once from the address in settings; a network or parse
            ' error goes to the Catch below.
            Doc.Load(New System.Xml.XmlTextReader(My.Settings.XMLurl)) 'Load actual XML info
            'Report progress to the progress bar
            _DelUpdateProgressBar.Invoke(20, 100, "Getting up-to-date version number...")
            Dim versionNumber As System.Xml.XmlNodeList = Doc.GetElementsByTagName("versionnumber")
            ' If a tag appears more than once, the last element's text wins; if it is absent, the
            ' variable keeps its empty string.
            For Each node As System.Xml.XmlElement In versionNumber
                ' FirstChild is the element's text node, so an empty element makes FirstChild
                ' Nothing, and the resulting exception lands in the Catch.
                updateVersion = node.FirstChild.Value
                'Report progress to the progress bar
                _DelUpdateProgressBar.Invoke(30, 100, "Current version: " & updateVersion)
            Next
            Dim downloadUrl As System.Xml.XmlNodeList = Doc.GetElementsByTagName("downloadurl")
            For Each node As System.Xml.XmlElement In downloadUrl
                downloadLocation = node.FirstChild.Value
                'Report progress to the progress bar
                _DelUpdateProgressBar.Invoke(40, 100, "Download URL read")
            Next
            Dim downloadSize As System.Xml.XmlNodeList = Doc.GetElementsByTagName("downloadfilesize")
            For Each node As System.Xml.XmlElement In downloadSize
                downloadFileSize = node.FirstChild.Value
                'Report progress to the progress bar
                _DelUpdateProgressBar.Invoke(50, 100, "Download filesize read")
            Next
            Dim changelogn As System.Xml.XmlNodeList = Doc.GetElementsByTagName("changelog")
            For Each node As System.Xml.XmlElement In changelogn
                changelog = node.FirstChild.Value
                'Report progress to the progress bar
                _DelUpdateProgressBar.Invoke(60, 100, "Changelog read")
            Next
            Dim importancen As System.Xml.XmlNodeList = Doc.GetElementsByTagName("importance")
            For Each node As System.Xml.XmlElement In importancen
                importance = node.FirstChild.Value
                'Report progress to the progress bar
                _DelUpdateProgressBar.Invoke(70, 100, "Update importance: " & importance)
            Next
            'Progress bar End
            _DelUpdateProgressBar.Invoke(100, 100, "XML read sucessfully!")
            ' Runs only if every step above succeeded; after an error the wizard stays on the
            ' check tab with the message appended to the status.
            _DelReportXMLValues.Invoke(updateVersion, downloadLocation, downloadFileSize, changelog, importance)
        Catch ex As Exception
            ' The progress bar is reset to 0, and the message and stack trace are appended to the
            ' status text.
            _DelUpdateProgressBar.Invoke(0, 100, "An error occured: " & ex.Message & " " & ex.StackTrace)
        End Try
    End Sub
    Sub UpdateProgressBar(ByVal Value As Integer, ByVal Max As Integer, ByVal DoingWhat As String)
        ' Calls from the worker thread are marshalled to the UI thread, and then the method
        ' returns so the controls are only touched there.
        If InvokeRequired Then Invoke(_DelUpdateProgressBar, Value, Max, DoingWhat) : Return
        ProgressBar1.Maximum = Max
        ProgressBar1.Value = Value
        ' Appends rather than replaces, so lblStatus builds up a log of every step.
        lblStatus.Text = lblStatus.Text & vbCrLf & DoingWhat
    End Sub
    Sub ReportXMLValues(ByVal updateVersion As String, ByVal downloadLocation As String, ByVal downloadFileSize As String, ByVal changelog As String, ByVal importance As String)
        If InvokeRequired Then Invoke(_DelReportXMLValues, updateVersion, downloadLocation, downloadFileSize, changelog, importance) : Return
        SupdateVersion = updateVersion
        SdownloadLocation = downloadLocation
        SdownloadFileSize = downloadFileSize
        Schangelog = changelog
        Simportance = importance

        'Get the integer value of the version user is running
        Dim userVermajor As Integer = CInt(versionUserIsRunning.Substring(0, 1))
        Dim userVerminor As Integer = CInt(versionUserIsRunning.Substring(2, 1))
        Dim userVerbuild As Integer = CInt(versionUserIsRunning.Substring(4, 1))
        Dim userVerRevision As Integer = CInt(versionUserIsRunning.Substring(6, 1))
        Dim versionUser As New Version(userVermajor, userVerminor, userVerbuild, userVerRevision)
        Debug.WriteLine("Version user is currently running: " & versionUser.Major & "." & userVerminor & "." & userVerbuild & "." & userVerRevision)

        'Get the integer value of the most current version
        Dim mostCurrentVermajor As Integer = CInt(SupdateVersion.Substring(0, 1))
        ' The feed's version is parsed the same way, so it must follow the same one-digit layout.
        Dim mostCurrentVerminor As Integer = CInt(SupdateVersion.Substring(2, 1))
        Dim mostCurrentVerbuild As Integer = CInt(SupdateVersion.Substring(4, 1))
        Dim mostCurrentVerRevision As Integer = CInt(SupdateVersion.Substring(6, 1))
        Dim versionMostCurrent As New Version(mostCurrentVermajor, mostCurrentVerminor, mostCurrentVerbuild, mostCurrentVerRevision)
        Debug.WriteLine("Most current version: " & versionMostCurrent.Major & "." & mostCurrentVerminor & "." & mostCurrentVerbuild & "." & mostCurrentVerRevision)

        'Version up to date.
        If versionMostCurrent.CompareTo(versionUser) = 0 Then
            tabsteps.SelectTab("UpToDate")
        Else 'A more recent version is available! Seeing if user wants to download it / Downloading it.
            lblUserVersion.Text = versionUserIsRunning
            lblNewVersion.Text = SupdateVersion
            txtChangelog.Text = Schangelog
            lblFileSize.Text = SdownloadFileSize
            ' Maps the feed's 1 to 5 scale to words, so "3" shows "Medium". Any other value is
            ' shown as it is.
            Select Case Simportance
                Case "1"
                    lblImportance.Text = "Very low"
                Case "2"
                    lblImportance.Text = "Low"
                Case "3"
                    lblImportance.Text = "Medium"
                Case "4"
                    lblImportance.Text = "High"
                Case "5"
                    lblImportance.Text = "Very high"
                Case Else
                    lblImportance.Text = Simportance
            End Select
            ' Lets the label changes paint before the tab switch.
            Application.DoEvents()
            tabsteps.SelectedTab = AskToUpdate
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If the check thread was never started, t is Nothing and IsAlive throws; Resume Next
        ' skips that and still closes the form.
        On Error Resume Next
        If t.IsAlive Then
            t.Abort()
        End If
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim fd As New FolderBrowserDialog 'Class for the Folder browser dialog
        fd.Description = "Select a folder to download Pelvotra Browser installer to:"
        fd.ShowNewFolderButton = True
        fd.ShowDialog()
        ' If the dialog is cancelled, SelectedPath is typically empty, and Button9's
        ' Directory.Exists check then rejects it.
        txtPath.Text = fd.SelectedPath
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Directory.Exists(txtPath.Text) Then
            tabsteps.SelectTab(DownloadUpdate)
            _Downloader = New WebFileDownloader
            ' A trailing backslash is trimmed before Path.Combine, and the file name is taken from
            ' the last segment of the feed's download address.
            downloadedFile = Path.Combine(txtPath.Text.TrimEnd("\"c), GetFileNameFromURL(SdownloadLocation))
            _Downloader.DownloadFileWithProgress(SdownloadLocation, downloadedFile)
            ' Hides the window's close box while the download runs.
            Me.ControlBox = False
        Else
            MsgBox("You must select a valid path!")
        End If
    End Sub
    ''' <summary>
    ''' Returns the text after the last slash, so "a/b/setup.exe" gives "setup.exe"; with no slash
    ''' at all it returns an empty string.
    ''' </summary>
    Private Function GetFileNameFromURL(URL As String) As String
        If URL.IndexOf("/"c) = -1 Then
            Return String.Empty
        End If

        Return URL.Substring(URL.LastIndexOf("/"c) + 1)
    End Function
    Private Sub _Downloader_FileDownloadSizeObtained(iFileSize As Long) Handles _Downloader.FileDownloadSizeObtained
        pbDownload.Value = 0
        ' The bar's range is the file size in bytes; Convert.ToInt32 throws if the size exceeds
        ' Int32.MaxValue.
        pbDownload.Maximum = Convert.ToInt32(iFileSize)
    End Sub

    Private Sub _Downloader_FileDownloadComplete() Handles _Downloader.FileDownloadComplete
        ' Fills the bar on completion whatever the last progress event reported.
        pbDownload.Value = pbDownload.Maximum
        Debug.WriteLine("File Download Complete")
        tabsteps.SelectTab(DownloadComplete)
    End Sub

    Private Sub _Downloader_FileDownloadFailed(ex As Exception) Handles _Downloader.FileDownloadFailed
        MessageBox.Show("An error has occured during download: " & ex.Message)
        ' A failed download shows its message and closes the whole wizard.
        Me.Close()
    End Sub

    Private Sub _Downloader_AmountDownloadedChanged(iNewProgress As Long) Handles _Downloader.AmountDownloadedChanged
        pbDownload.Value = Convert.ToInt32(iNewProgress)
        ' Formats the current byte count and the bar's maximum, which holds the total size, into a
        ' readable progress text.
        lblProgress.Text = WebFileDownloader.FormatFileSize(iNewProgress) & " of " & WebFileDownloader.FormatFileSize(pbDownload.Maximum) & " downloaded"
        Application.DoEvents()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        tabsteps.SelectTab(DownloadParams)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The tabs are selected in turn, ending on the Welcome tab.
        tabsteps.SelectedTab = AskToUpdate
        tabsteps.SelectedTab = UpToDate
        tabsteps.SelectedTab = Welcome
    End Sub

    Private Sub Button10_Click(sender As Object, e As System.EventArgs) Handles Button10.Click
        Dim GBInstaller As New ProcessStartInfo
        GBInstaller.FileName = downloadedFile
        ' Starts the downloaded file with these fixed switches; downloadedFile must already hold
        ' the path set in Button9.
        GBInstaller.Arguments = "/SILENT /NORESTART /NOCANCEL"
        Process.Start(GBInstaller)
    End Sub
End Class
