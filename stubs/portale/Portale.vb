' STAND-IN: the web-radio portal and the help site, which can't be had here. A small HTTP server
' on 127.0.0.1 (port as the argument), reached by the program through http_proxy, so it gets
' absolute-URI requests for any host. Each page is made from the request itself:
'   /radio/?stazione=N[&light=1]  a station page titled from N (marked light); an empty
'                                 stazione= is a station that does not exist: 404;
'   /radio/[?light=1]             the portal's home page (light or not);
'   any other path                a help page titled from the path.
' Each request line is written to standard output.
Module Portale

    Sub Main(ByVal args() As String)
        Dim ascolto As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, CInt(args(0)))
        ascolto.Start()
        Console.WriteLine("portale in ascolto su 127.0.0.1:" & args(0))
        Do
            Dim cliente As Net.Sockets.TcpClient = ascolto.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Rispondi(cliente))
        Loop
    End Sub

    Private Sub Rispondi(ByVal cliente As Net.Sockets.TcpClient)
        Using cliente
            Dim flusso As Net.Sockets.NetworkStream = cliente.GetStream()
            Dim lettore As New IO.StreamReader(flusso)
            Dim richiesta As String = lettore.ReadLine()
            If richiesta Is Nothing Then Exit Sub
            Console.WriteLine(richiesta)
            Dim host As String = "localhost"
            Dim riga As String = lettore.ReadLine()
            Do While riga <> ""
                If riga.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = riga.Substring(5).Trim()
                riga = lettore.ReadLine()
            Loop
            ' A proxy request names the whole address; a direct one only the path.
            Dim indirizzo As New Uri(New Uri("http://" & host), richiesta.Split(" "c)(1))
            Dim parametri As Collections.Specialized.NameValueCollection = Web.HttpUtility.ParseQueryString(indirizzo.Query)
            Dim stato As String = "200 OK"
            Dim titolo As String
            If indirizzo.AbsolutePath = "/radio/" Then
                If parametri("stazione") Is Nothing Then
                    titolo = "WebRadio Live - Portale"
                ElseIf parametri("stazione") = "" Then
                    stato = "404 Not Found"
                    titolo = "Stazione inesistente"
                Else
                    titolo = "WebRadio Live - Stazione " & parametri("stazione")
                End If
                If parametri("light") = "1" Then titolo &= " (light)"
            Else
                titolo = "SmartTuner Help - " & indirizzo.AbsolutePath
            End If
            Dim pagina As Byte() = Text.Encoding.UTF8.GetBytes("<html><head><title>" & Net.WebUtility.HtmlEncode(titolo) & "</title></head><body><h1>" & Net.WebUtility.HtmlEncode(titolo) & "</h1></body></html>")
            Dim intestazione As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & stato & vbCrLf & "Content-Type: text/html; charset=utf-8" & vbCrLf & "Content-Length: " & pagina.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            flusso.Write(intestazione, 0, intestazione.Length)
            flusso.Write(pagina, 0, pagina.Length)
        End Using
    End Sub

End Module
