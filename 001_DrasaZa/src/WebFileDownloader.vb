Imports System.IO
Imports System.Net

''' <summary>
''' Downloads a file over HTTP in chunks, raising an event as each part arrives, so that the caller
''' can show the progress. The download runs on the caller's thread.
''' </summary>
Public Class WebFileDownloader
    Public Event FileDownloadSizeObtained(ByVal iFileSize As Long)
    Public Event AmountDownloadedChanged(ByVal iNewProgress As Long)
    Public Event FileDownloadComplete()
    Public Event FileDownloadFailed(ByVal ex As Exception)

    Private Const ChunkSize As Integer = 8192

    Public Function DownloadFileWithProgress(ByVal URL As String, ByVal Location As String) As Boolean
        Try
            Dim request As WebRequest = WebRequest.Create(URL)
            Using response As WebResponse = request.GetResponse()
                RaiseEvent FileDownloadSizeObtained(response.ContentLength)
                Using source As Stream = response.GetResponseStream(), target As New FileStream(Location, FileMode.Create)
                    Dim buffer(ChunkSize - 1) As Byte
                    Dim total As Long = 0
                    Dim read As Integer = source.Read(buffer, 0, ChunkSize)
                    Do While read > 0
                        target.Write(buffer, 0, read)
                        total += read
                        RaiseEvent AmountDownloadedChanged(total)
                        read = source.Read(buffer, 0, ChunkSize)
                    Loop
                End Using
            End Using
            RaiseEvent FileDownloadComplete()
            Return True
        Catch ex As Exception
            RaiseEvent FileDownloadFailed(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Bytes in the largest unit that keeps the number at 1 or more: 512 gives "512 bytes", 1536
    ''' gives "1.50 KB".
    ''' </summary>
    Public Shared Function FormatFileSize(ByVal Size As Long) As String
        Dim units() As String = {"bytes", "KB", "MB", "GB", "TB"}
        Dim value As Double = Size
        Dim unit As Integer = 0
        Do While value >= 1024 AndAlso unit < units.Length - 1
            value /= 1024
            unit += 1
        Loop
        If unit = 0 Then Return Size & " bytes"
        Return value.ToString("0.00") & " " & units(unit)
    End Function
End Class
