' Test helpers for the forms and a local HTTP server. WaitUntil keeps the test thread's message
' loop running while it polls a condition, so form handlers and timers go on working.
' AnswerMessageBoxes starts a Windows Forms timer whose ticks run during that pumping, or inside a
' box's own modal loop. Each tick finds the open message box forms, keeps their text and answers
' them. LocalServer claims a free port, then answers requests from a background thread with the
' bytes stored in Pages.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives forms as a user would: pumps the message loop until something happens, and answers the
''' message boxes that a job shows, keeping their texts.
''' </summary>
Public Module UI
    Public ReadOnly MessageBoxTexts As New List(Of String)

    Public Sub WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 15)
        ' The deadline uses wall-clock time. The default of 15 seconds can be shortened, as the
        ' cancel test does with 2.
        Dim limit As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > limit Then Throw New TimeoutException("The form did not get there in time.")
            ' Pumping here lets the window's own messages and timer ticks run between checks. The
            ' 10 ms sleep keeps the loop from spinning.
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Until the returned timer is stopped, every message box that opens is answered at once.
    ''' </summary>
    Public Function AnswerMessageBoxes(ByVal answer As DialogResult) As System.Windows.Forms.Timer
        ' Cleared on each call, so the list holds only the texts of boxes that open after this
        ' call.
        MessageBoxTexts.Clear()
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       ' A box whose DialogResult is already set is closing, so it
                                       ' is skipped and its text is not recorded twice. Setting
                                       ' DialogResult on a modal form closes it.
                                       If f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None Then
                                           MessageBoxTexts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                           f.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function
End Module

''' <summary>
''' Serves the bytes of Pages on 127.0.0.1, at a free port, after an optional delay.
''' </summary>
Public Class LocalServer
    Implements IDisposable

    Public ReadOnly Pages As New Dictionary(Of String, Byte())
    Public ReadOnly Url As String
    Public Delay As Integer = 0
    Private ReadOnly listener As New HttpListener

    Public Sub New()
        ' Port 0 lets the system pick a free port. The probe is stopped so that HttpListener can
        ' take that same port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Url = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        ' HttpListener prefixes must end with "/", and Url already ends with one.
        listener.Prefixes.Add(Url)
        listener.Start()
        Dim serving As New Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
    End Sub

    Public Sub Add(ByVal path As String, ByVal text As String)
        Pages(path) = System.Text.Encoding.UTF8.GetBytes(text)
    End Sub

    Private Sub Serve()
        Try
            Do
                ' GetContext blocks until a request arrives. After Dispose closes the listener it
                ' throws, and the empty Catch ends the loop and the thread.
                Dim context As HttpListenerContext = listener.GetContext()
                ' Each request is answered on the thread pool, so one delayed answer does not hold
                ' up the next request.
                ThreadPool.QueueUserWorkItem(Sub() Answer(context))
            Loop
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Try
            ' Delay is read when each request is answered, so a change applies to requests that
            ' arrive afterwards.
            Thread.Sleep(Delay)
            Dim body As Byte() = Nothing
            ' The key is the path without its leading slash, and the query string is not part of
            ' it. For example, "/files/pack.zip?x=1" looks up "files/pack.zip", and
            ' "/search?q=red+fox" looks up "search".
            If Pages.TryGetValue(context.Request.Url.AbsolutePath.TrimStart("/"c), body) Then
                ' Only paths ending in ".html" get a content type; every other body is sent
                ' without one.
                If context.Request.Url.AbsolutePath.EndsWith(".html") Then context.Response.ContentType = "text/html"
                context.Response.ContentLength64 = body.Length
                context.Response.OutputStream.Write(body, 0, body.Length)
            Else
                ' An unknown path gets a 404 with an empty body.
                context.Response.StatusCode = 404
            End If
            context.Response.Close()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub
End Class
