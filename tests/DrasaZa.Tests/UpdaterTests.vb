Imports System.Diagnostics
Imports System.Reflection

''' <summary>
''' The updater's jobs, through frmMain as the program starts it, against a server on 127.0.0.1.
''' </summary>
Public Class UpdaterTests
    Implements IDisposable

    Private ReadOnly server As New LocalServer
    ''' <summary>
    ''' The Guid in "N" form makes the folder name unique, so runs never share a folder. Dispose
    ''' removes it together with everything written into it.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "drasaza-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly form As New frmMain

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' The importance "4" is what the first test expects to see shown as "High".
        server.Add("updater.xml", UpdateXml("1.2.0.0", "4"))
        ' The check reads this setting; the missing.xml test overwrites it after the window is
        ' shown so that the read fails.
        DrasaZa.My.MySettings.Default("XMLurl") = server.Url & "updater.xml"
        form.versionUserIsRunning = "1.0.0.0"
        form.Show()
    End Sub

    Private Function UpdateXml(ByVal version As String, ByVal importance As String) As String
        ' The download address points at the server's setup.exe, which only the download test
        ' fills. The file size and changelog are the texts the first test expects to see on the
        ' labels.
        Return "<update><versionnumber>" & version & "</versionnumber><downloadurl>" & server.Url & "setup.exe</downloadurl>" &
            "<downloadfilesize>3 KB</downloadfilesize><changelog>Faster tabs</changelog><importance>" & importance & "</importance></update>"
    End Function

    Private Sub CheckForUpdates()
        form.Button6.PerformClick()
        ' Waits for any of the three outcomes, so a failed read ends the wait at once instead of
        ' timing out after WaitUntil's 15 seconds. A status text containing "error" is taken as
        ' the failure sign, as in "An error occured: ".
        WaitUntil(Function() form.tabsteps.SelectedTab Is form.AskToUpdate OrElse form.tabsteps.SelectedTab Is form.UpToDate OrElse form.lblStatus.Text.Contains("error"))
    End Sub

    <Fact>
    Public Sub CheckForUpdates_NewerVersion_AsksToUpdateWithTheXmlValues()
        CheckForUpdates()

        Assert.Same(form.AskToUpdate, form.tabsteps.SelectedTab)
        Assert.Equal("1.0.0.0", form.lblUserVersion.Text)
        Assert.Equal("1.2.0.0", form.lblNewVersion.Text)
        Assert.Equal("Faster tabs", form.txtChangelog.Text)
        Assert.Equal("3 KB", form.lblFileSize.Text)
        Assert.Equal("High", form.lblImportance.Text)
        Assert.Contains("XML read sucessfully!", form.lblStatus.Text)
    End Sub

    <Fact>
    Public Sub CheckForUpdates_SameVersion_ShowsUpToDate()
        ' Equal to the served version, so the check must find nothing newer.
        form.versionUserIsRunning = "1.2.0.0"
        CheckForUpdates()

        Assert.Same(form.UpToDate, form.tabsteps.SelectedTab)
    End Sub

    <Fact>
    Public Sub CheckForUpdates_XmlCannotBeRead_ShowsTheErrorInTheStatusBox()
        DrasaZa.My.MySettings.Default("XMLurl") = server.Url & "missing.xml"
        CheckForUpdates()

        Assert.Contains("An error occured: ", form.lblStatus.Text)
        Assert.Same(form.CheckForUpdates, form.tabsteps.SelectedTab)
    End Sub

    <Fact>
    Public Sub Importance_NumbersBecomeWords_AnythingElseIsShownAsGiven()
        ' Called directly, with only the importance filled in. "1" must become a word, while a
        ' value that is not a number is shown unchanged.
        form.ReportXMLValues("1.2.0.0", "", "", "", "1")
        Assert.Equal("Very low", form.lblImportance.Text)
        form.ReportXMLValues("1.2.0.0", "", "", "", "critical")
        Assert.Equal("critical", form.lblImportance.Text)
    End Sub

    <Fact>
    Public Sub Download_IntoAChosenFolder_ArrivesWithProgress()
        ' Upper bound 3071 gives 3072 bytes, and 3072 / 1024 = 3.00 KB, which is the progress text
        ' expected below. The fixed seed gives the same bytes on every run.
        Dim installer(3071) As Byte
        Call New Random(1).NextBytes(installer)
        server.Pages("setup.exe") = installer
        CheckForUpdates()
        form.Button4.PerformClick()
        form.txtPath.Text = folder

        ' No wait follows this click, so the asserts expect the download to be finished by the
        ' time PerformClick returns.
        form.Button9.PerformClick()

        Assert.Equal(installer, File.ReadAllBytes(Path.Combine(folder, "setup.exe")))
        Assert.Equal(Path.Combine(folder, "setup.exe"), form.downloadedFile)
        Assert.Equal("3.00 KB of 3.00 KB downloaded", form.lblProgress.Text)
        Assert.Equal(3072, form.pbDownload.Value)
        Assert.Same(form.DownloadComplete, form.tabsteps.SelectedTab)
    End Sub

    <Fact>
    Public Sub Download_FolderThatDoesNotExist_AsksForAValidPath()
        form.tabsteps.SelectedTab = form.DownloadParams
        form.txtPath.Text = Path.Combine(folder, "nowhere")
        ' The timer answers the path warning with OK. It is stopped after the click, so
        ' MessageBoxTexts holds only the boxes this click opened.
        Dim answering = AnswerMessageBoxes(DialogResult.OK)

        form.Button9.PerformClick()

        answering.Stop()
        Assert.Equal({"You must select a valid path!"}, MessageBoxTexts)
        Assert.Same(form.DownloadParams, form.tabsteps.SelectedTab)
    End Sub

    <Fact>
    Public Sub UpdateButton_RunsTheDownloadedInstallerSilently()
        Dim installer As String = Path.Combine(folder, "setup.sh")
        ' The script writes the arguments it was started with into a file named "ran" in the
        ' folder. chmod makes the script runnable.
        File.WriteAllText(installer, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & folder & "/ran""" & vbLf)
        Process.Start("chmod", "+x " & installer).WaitForExit()
        form.downloadedFile = installer
        form.tabsteps.SelectedTab = form.DownloadComplete

        form.Button10.PerformClick()

        ' Waits for content and not just for the file, because the redirect creates the file
        ' before echo writes to it.
        WaitUntil(Function() File.Exists(Path.Combine(folder, "ran")) AndAlso File.ReadAllText(Path.Combine(folder, "ran")) <> "")
        Assert.Equal("/SILENT /NORESTART /NOCANCEL", File.ReadAllText(Path.Combine(folder, "ran")).Trim())
    End Sub

    <Fact>
    Public Sub CloseAndCancelButtons_CloseTheWindow()
        ' Each button closes its window, so every button is tried on a fresh frmMain. The button
        ' is found there by name, and its parent tab page is selected first.
        For Each button As Button In {form.Button5, form.Button2, form.Button3, form.Button8}
            Dim window As New frmMain
            window.Show()
            Dim sameButton = CType(window.Controls.Find(button.Name, True)(0), Button)
            window.tabsteps.SelectedTab = CType(sameButton.Parent, TabPage)
            sameButton.PerformClick()
            Assert.True(window.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub CancelWhileChecking_StopsTheCheckAndCloses()
        ' Every server answer is held for 5 seconds, so the check is still waiting for the XML
        ' when cancel is pressed.
        server.Delay = 5000
        form.Button6.PerformClick()
        WaitUntil(Function() form.lblStatus.Text.Contains("Getting XML from website..."))

        form.Button1.PerformClick()

        ' Reads the form's private field "t", which holds the checking thread. The 2-second wait
        ' is shorter than the server delay, so the test passes only if cancelling ends that
        ' thread.
        Dim check = CType(GetType(frmMain).GetField("t", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), Threading.Thread)
        WaitUntil(Function() Not check.IsAlive, 2)
        Assert.True(form.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not form.IsDisposed Then form.Close()
        server.Dispose()
        Directory.Delete(folder, True)
    End Sub
End Class
