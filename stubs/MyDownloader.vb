' Stand-in for MyDownloader (a download manager): its main form downloads one address into the
' user's Downloads folder, or a folder the user picks, showing the progress.
Imports System.Net

Namespace MyDownloader.App.UI

    Public Class MainForm
        Inherits Form

        Public newDownloadAtStartupURL As String
        Private ReadOnly status As New Label With {.Dock = DockStyle.Top, .Height = 40}
        Private ReadOnly progress As New ProgressBar With {.Dock = DockStyle.Top}
        Private ReadOnly chooseFolder As New Button With {.Text = "Download to another folder...", .Dock = DockStyle.Top}

        Public Sub New()
            Text = "Downloads"
            Controls.AddRange({chooseFolder, progress, status})
            AddHandler chooseFolder.Click, AddressOf ChooseFolder_Click
        End Sub

        ''' <summary>Downloads newDownloadAtStartupURL into the user's Downloads folder.</summary>
        Public Sub NewFileDownload()
            DownloadInto(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads"))
        End Sub

        Private Sub DownloadInto(ByVal folder As String)
            Dim name As String = Path.GetFileName(New Uri(newDownloadAtStartupURL).LocalPath)
            If name = "" Then name = "download"
            Directory.CreateDirectory(folder)
            Dim target As String = Path.Combine(folder, name)
            Text = "Downloading " & name
            status.Text = "Downloading " & newDownloadAtStartupURL & " to " & target
            Dim client As New WebClient
            AddHandler client.DownloadProgressChanged, Sub(sender, e) progress.Value = e.ProgressPercentage
            AddHandler client.DownloadFileCompleted,
                Sub(sender, e)
                    If e.Error IsNot Nothing Then
                        status.Text = "The download failed: " & e.Error.Message
                    Else
                        progress.Value = 100
                        Text = name & " downloaded"
                        status.Text = "Saved to " & target
                    End If
                    client.Dispose()
                End Sub
            client.DownloadFileAsync(New Uri(newDownloadAtStartupURL), target)
        End Sub

        Private Sub ChooseFolder_Click(ByVal sender As Object, ByVal e As EventArgs)
            Using dialog As New FolderBrowserDialog
                If dialog.ShowDialog() = DialogResult.OK Then DownloadInto(dialog.SelectedPath)
            End Using
        End Sub
    End Class
End Namespace
