' Records each event of a WebFileDownloader, as a short string in raised, through Handles methods,
' so that tests can compare the order of the events. xUnit builds a new instance for each test, so
' raised and downloader start fresh every time. Each download test runs its own LocalServer.
Imports System.Collections.Generic

Public Class WebFileDownloaderTests
    Private WithEvents downloader As New WebFileDownloader
    Private ReadOnly raised As New List(Of String)

    Private Sub OnSize(ByVal size As Long) Handles downloader.FileDownloadSizeObtained
        raised.Add("size " & size)
    End Sub

    Private Sub OnProgress(ByVal amount As Long) Handles downloader.AmountDownloadedChanged
        raised.Add("progress " & amount)
    End Sub

    Private Sub OnComplete() Handles downloader.FileDownloadComplete
        raised.Add("complete")
    End Sub

    Private Sub OnFailed(ByVal ex As Exception) Handles downloader.FileDownloadFailed
        raised.Add("failed")
    End Sub

    <Fact>
    Public Sub Download_RaisesTheSizeThenEachChunkThenComplete()
        Using server As New LocalServer
            ' Twenty thousand zero bytes, large enough to come in several chunks.
            server.Pages("big.bin") = New Byte(19999) {}
            Dim target As String = Path.GetTempFileName()

            downloader.DownloadFileWithProgress(server.Url & "big.bin", target)

            Assert.Equal("size 20000", raised(0))
            Assert.Equal("progress 20000", raised(raised.Count - 2))
            ' More than four entries means at least three progress events between "size" and
            ' "complete".
            Assert.True(raised.Count > 4, "the file comes in several chunks")
            Assert.Equal("complete", raised(raised.Count - 1))
            Assert.Equal(20000, New FileInfo(target).Length)
        End Using
    End Sub

    <Fact>
    Public Sub Download_MissingFile_RaisesFailedOnly()
        Using server As New LocalServer
            ' LocalServer answers an unknown path with 404. No size, progress or complete event
            ' may come before or after the failure.
            downloader.DownloadFileWithProgress(server.Url & "gone.bin", Path.GetTempFileName())

            Assert.Equal({"failed"}, raised)
        End Using
    End Sub

    <Fact>
    Public Sub FormatFileSize_UsesTheLargestUnitThatKeepsOneOrMore()
        ' 1023 stays in bytes. 1536 / 1024 = 1.5 gives "1.50 KB", and 2097152 / 1024² = 2 gives
        ' "2.00 MB".
        Assert.Equal("1023 bytes", WebFileDownloader.FormatFileSize(1023))
        Assert.Equal("1.50 KB", WebFileDownloader.FormatFileSize(1536))
        Assert.Equal("2.00 MB", WebFileDownloader.FormatFileSize(2097152))
    End Sub
End Class
