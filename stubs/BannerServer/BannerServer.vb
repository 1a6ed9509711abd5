' Stand-in for the banner server (images.example, banners.example), which is out of reach here.
' A small HTTP server on this machine that the program reaches through the http_proxy setting:
' l.php?i=<ID> answers the banner <ID>.jpg of its folder, or an HTML error for an ID it does not
' hold; any other address ending in .jpg answers that file of the folder; anything else is 404.
' Start: mono BannerServer.exe <port> <folder>
Imports System.IO
Imports System.Net
Imports System.Text

Public Class BannerServer

    Private ReadOnly folder As String
    Private ReadOnly listener As New HttpListener()

    Public Sub New(ByVal folder As String)
        Me.folder = Path.GetFullPath(folder)
    End Sub

    Public Shared Sub Main(ByVal args() As String)
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: BannerServer <port> <folder>")
            Environment.Exit(2)
        End If
        Dim server As New BannerServer(args(1))
        server.Start(CInt(args(0)))
        Console.WriteLine("Banner server on port " & args(0) & ", serving " & server.folder)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ' Listens on the port and answers each request on a thread of its own.
    Public Sub Start(ByVal port As Integer)
        ' Requests that come through the proxy setting name the banner site's host, so any host is
        ' taken on this port.
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        Dim loopThread As New Threading.Thread(AddressOf Listen)
        loopThread.IsBackground = True
        loopThread.Start()
    End Sub

    Private Sub Listen()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim url As Uri = context.Request.Url
        Dim file As String
        If url.AbsolutePath.EndsWith("/l.php") Then
            Dim id As String = context.Request.QueryString("i")
            file = Path.Combine(folder, id & ".jpg")
            If id = "" OrElse Not IsNumeric(id) OrElse Not IO.File.Exists(file) Then
                ' The banner site answers an unknown ID with a PHP warning page.
                Send(context.Response, 200, "text/html", Encoding.UTF8.GetBytes(
                     "<br />" & vbLf & "<b>Warning</b>: no banner with the ID " & id & "<br />" & vbLf))
                Return
            End If
        ElseIf url.AbsolutePath.EndsWith(".jpg") Then
            file = Path.Combine(folder, Uri.UnescapeDataString(url.AbsolutePath).TrimStart("/"c))
        Else
            file = Nothing
        End If
        If file Is Nothing OrElse Not IO.File.Exists(file) Then
            Send(context.Response, 404, "text/plain", Encoding.UTF8.GetBytes("Not found"))
        Else
            Send(context.Response, 200, "image/jpeg", IO.File.ReadAllBytes(file))
        End If
    End Sub

    Private Shared Sub Send(ByVal response As HttpListenerResponse, ByVal status As Integer, ByVal type As String, ByVal body() As Byte)
        response.StatusCode = status
        response.ContentType = type
        response.ContentLength64 = body.Length
        response.OutputStream.Write(body, 0, body.Length)
    End Sub

End Class
