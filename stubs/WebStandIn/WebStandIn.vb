' Stand-in for every web server KyoteiVote6 and its updater call (download, data, licence, driver sites).
' An HTTP proxy (http_proxy/https_proxy=http://127.0.0.1:PORT): GET http://host/path and, after CONNECT
' host:443, TLS with a certificate for host signed by the local test CA, serve the file ROOT/host/path or 404.
' The licence hosts always refuse: a "siteowner" page listing no serial.
' Args: ROOT PORT CERTDIR (ca.crt, ca.key). Port 0 takes a free one; the port in use is printed.
Module WebStandIn
    Dim Root As String
    Dim Ca As X509Certificate2
    ReadOnly Certs As New Dictionary(Of String, X509Certificate2)

    Sub Main(args As String())
        Root = Path.GetFullPath(args(0))
        Ca = X509Certificate2.CreateFromPemFile(Path.Combine(args(2), "ca.crt"), Path.Combine(args(2), "ca.key"))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Console.WriteLine(CType(listener.LocalEndpoint, IPEndPoint).Port)
        Do
            Dim client = listener.AcceptTcpClient()
            Task.Run(Sub() Serve(client))
        Loop
    End Sub

    Sub Serve(client As TcpClient)
        Try
            Using client
                Dim s As Stream = client.GetStream()
                Dim req = ReadHead(s).Split(" "c)
                Dim host As String
                If req(0) = "CONNECT" Then
                    host = req(1).Split(":"c)(0).ToLowerInvariant()
                    Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                    s.Write(head, 0, head.Length)
                    Dim tls As New SslStream(s)
                    tls.AuthenticateAsServer(CertFor(host))
                    s = tls
                    req = ReadHead(s).Split(" "c)
                Else
                    host = New Uri(req(1)).Host
                    req(1) = New Uri(req(1)).PathAndQuery
                End If
                Dim p = Uri.UnescapeDataString(req(1).Split("?"c)(0))
                If p.EndsWith("/") Then p &= "index.html"
                Dim file = Path.Combine(Root, host, p.TrimStart("/"c))
                Dim status = "200 OK", body As Byte() = Nothing
                If (host = "primary.example" OrElse host = "backup.example") AndAlso p = "/Veto6User.html" Then
                    body = Encoding.ASCII.GetBytes("<html><body>siteowner: no user registered</body></html>")
                ElseIf IO.File.Exists(file) Then
                    body = IO.File.ReadAllBytes(file)
                Else
                    status = "404 Not Found" : body = Encoding.ASCII.GetBytes("not found")
                End If
                Console.WriteLine(req(0) & " " & host & p & " " & status)
                Dim resp = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length &
                                                   vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                s.Write(resp, 0, resp.Length)
                If req(0) <> "HEAD" Then s.Write(body, 0, body.Length)
                s.Flush()
                s.Close()
            End Using
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
        End Try
    End Sub

    ' The request line; the headers are read and dropped.
    Function ReadHead(s As Stream) As String
        Dim sb As New StringBuilder()
        Do
            Dim b = s.ReadByte()
            If b < 0 Then Exit Do
            sb.Append(ChrW(b))
        Loop Until sb.Length >= 4 AndAlso sb.ToString(sb.Length - 4, 4) = vbCrLf & vbCrLf
        Return sb.ToString().Split(vbCrLf)(0)
    End Function

    Function CertFor(host As String) As X509Certificate2
        SyncLock Certs
            If Not Certs.ContainsKey(host) Then
                Dim key = RSA.Create(2048)
                Dim cr As New CertificateRequest("CN=" & host, key, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)
                Dim san As New SubjectAlternativeNameBuilder()
                san.AddDnsName(host)
                cr.CertificateExtensions.Add(san.Build())
                cr.CertificateExtensions.Add(New X509BasicConstraintsExtension(False, False, 0, False))
                cr.CertificateExtensions.Add(New X509EnhancedKeyUsageExtension(New OidCollection From {New Oid("1.3.6.1.5.5.7.3.1")}, False))
                Dim serial = RandomNumberGenerator.GetBytes(16)
                serial(0) = serial(0) And &H7F
                Dim leaf = cr.Create(Ca, Ca.NotBefore, Ca.NotAfter, serial)
                Certs(host) = leaf.CopyWithPrivateKey(key)
            End If
            Return Certs(host)
        End SyncLock
    End Function
End Module
