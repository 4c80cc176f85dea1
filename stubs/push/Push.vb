''' <summary>
''' Stand-in for the push server (http://push.example/admin/aplicativo/enviaPush.php): listens on
''' port 80, takes the form fields token and msg of each POST, appends "token&lt;TAB&gt;msg" to
''' push.log in the folder given as argument, and answers 200 "ok" as the server would.
''' Run with mono: Push.exe RUN_DIR
''' </summary>
Module Push
    Sub Main(args As String())
        Dim log = Path.Combine(args(0), "push.log")
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://*:80/")
        listener.Start()
        Do
            Dim context = listener.GetContext()
            Dim body As String
            Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                body = reader.ReadToEnd()
            End Using
            Dim fields As New Dictionary(Of String, String)
            For Each pair In body.Split("&"c)
                Dim parts = pair.Split({"="c}, 2)
                fields(WebUtility.UrlDecode(parts(0))) = If(parts.Length > 1, WebUtility.UrlDecode(parts(1)), "")
            Next
            If context.Request.HttpMethod = "POST" AndAlso context.Request.Url.AbsolutePath = "/admin/aplicativo/enviaPush.php" Then
                File.AppendAllText(log, If(fields.ContainsKey("token"), fields("token"), "") & vbTab & If(fields.ContainsKey("msg"), fields("msg"), "") & vbLf, New UTF8Encoding(False))
                context.Response.StatusCode = 200
            Else
                context.Response.StatusCode = 404
            End If
            Dim answer = Encoding.UTF8.GetBytes(If(context.Response.StatusCode = 200, "ok", "not found"))
            context.Response.ContentType = "text/plain; charset=utf-8"
            context.Response.ContentLength64 = answer.Length
            context.Response.OutputStream.Write(answer, 0, answer.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
