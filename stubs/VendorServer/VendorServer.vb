' Stands in for the vendor's web server. Started as VendorServer PREFIX VERSION (PREFIX a loopback address
' such as http://127.0.0.1:8765/), it answers GET version with VERSION and GET license?serial=... with
' "invalid", whatever the serial; any other path is not found.
Public Module VendorServer
    Public Sub Main(args As String())
        Start(args(0), args(1))
        Console.WriteLine("Serving version {0} at {1}", args(1), args(0))
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Public Function Start(prefix As String, version As String) As HttpListener
        Dim listener As New HttpListener
        listener.Prefixes.Add(prefix)
        listener.Start()
        Dim worker As New Thread(Sub() Serve(listener, version)) With {.IsBackground = True}
        worker.Start()
        Return listener
    End Function

    Private Sub Serve(listener As HttpListener, version As String)
        Do While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When Not listener.IsListening
                Return
            End Try
            Dim answer As String = Nothing
            Select Case context.Request.Url.AbsolutePath.TrimEnd("/"c).Split("/"c).Last()
                Case "version" : answer = version
                Case "license" : answer = "invalid"
            End Select
            context.Response.StatusCode = If(answer Is Nothing, 404, 200)
            Dim body = Encoding.UTF8.GetBytes(If(answer, "not found"))
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
