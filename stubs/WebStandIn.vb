' Stand-in for the two web servers that BeagleTimer calls: the guild code server and the Twitch
' streams API. It is an HTTP proxy on 127.0.0.1, reached through http_proxy. The guild code is a
' fresh random value for every request, never shown or kept, so the guild gate always refuses.
' The streams API is served over TLS (CONNECT) with a certificate signed by a CA made at start,
' and lists a channel as live while its name is a line of the file "live" in the run folder.
' Every other host is refused.
' Usage: WebStandIn RUNFOLDER  - writes RUNFOLDER/ca.pem, then RUNFOLDER/proxy-port.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Text

Module WebStandIn
    Private RunFolder As String
    Private HostCert As X509Certificate2

    Sub Main(args As String())
        RunFolder = args(0)
        Using caKey = RSA.Create(2048), hostKey = RSA.Create(2048)
            Dim caReq As New CertificateRequest("CN=BeagleTimer stand-in CA", caKey, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)
            caReq.CertificateExtensions.Add(New X509BasicConstraintsExtension(True, False, 0, True))
            caReq.CertificateExtensions.Add(New X509KeyUsageExtension(X509KeyUsageFlags.KeyCertSign Or X509KeyUsageFlags.CrlSign, True))
            Dim ca = caReq.CreateSelfSigned(DateTimeOffset.UtcNow.AddDays(-1), DateTimeOffset.UtcNow.AddYears(1))
            Dim hostReq As New CertificateRequest("CN=api.twitch.tv", hostKey, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)
            Dim names As New SubjectAlternativeNameBuilder()
            names.AddDnsName("api.twitch.tv")
            hostReq.CertificateExtensions.Add(names.Build())
            hostReq.CertificateExtensions.Add(New X509EnhancedKeyUsageExtension(New OidCollection From {New Oid("1.3.6.1.5.5.7.3.1")}, False))
            Dim serial = Guid.NewGuid().ToByteArray()
            Using signed = hostReq.Create(ca, DateTimeOffset.UtcNow.AddDays(-1), DateTimeOffset.UtcNow.AddMonths(6), serial)
                HostCert = X509CertificateLoader.LoadPkcs12(signed.CopyWithPrivateKey(hostKey).Export(X509ContentType.Pfx), Nothing)
            End Using
            File.WriteAllText(Path.Combine(RunFolder, "ca.pem"), ca.ExportCertificatePem() & vbLf)
        End Using
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        File.WriteAllText(Path.Combine(RunFolder, "proxy-port"), CStr(CType(listener.LocalEndpoint, IPEndPoint).Port))
        Do
            Dim client = listener.AcceptTcpClient()
            Threading.Tasks.Task.Run(Sub() Serve(client))
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            Using client
                Dim stream As Stream = client.GetStream()
                Dim request = ReadHead(stream)
                Dim target = request.Split(" "c)(1)
                If request.StartsWith("CONNECT ") AndAlso target = "api.twitch.tv:443" Then
                    Reply(stream, "200 Connection established", Nothing, Nothing)
                    Using tls As New SslStream(stream)
                        tls.AuthenticateAsServer(HostCert)
                        Dim path = ReadHead(tls).Split(" "c)(1)
                        If path.StartsWith("/kraken/streams?") Then
                            Reply(tls, "200 OK", "application/json", Streams(path))
                        Else
                            Reply(tls, "404 Not Found", "text/plain", "not found")
                        End If
                    End Using
                ElseIf target = "http://auth.example/Authorization.php" Then
                    Reply(stream, "200 OK", "text/plain", Convert.ToBase64String(RandomNumberGenerator.GetBytes(18)))
                Else
                    Reply(stream, "403 Forbidden", "text/plain", "refused by the stand-in")
                End If
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("WebStandIn: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The streams answer: the channel's stream with its created_at while it is listed in the live
    ''' file, read afresh each time, else an empty list.
    ''' </summary>
    Private Function Streams(path As String) As String
        Dim channel = ""
        For Each pair In path.Substring(path.IndexOf("?"c) + 1).Split("&"c)
            If pair.StartsWith("channel=") Then channel = Uri.UnescapeDataString(pair.Substring(8))
        Next
        Dim liveFile = IO.Path.Combine(RunFolder, "live")
        Dim live = File.Exists(liveFile) AndAlso File.ReadAllLines(liveFile).Any(Function(l) l.Trim() = channel)
        If Not live Then Return "{""_total"":0,""streams"":[]}"
        Return "{""_total"":1,""streams"":[{""channel"":{""name"":""" & channel & """},""created_at"":""" &
            File.GetLastWriteTimeUtc(liveFile).ToString("yyyy-MM-ddTHH:mm:ssZ") & """}]}"
    End Function

    Private Function ReadHead(stream As Stream) As String
        Dim head As New StringBuilder()
        Do Until head.ToString().EndsWith(vbCrLf & vbCrLf)
            Dim b = stream.ReadByte()
            If b < 0 Then Exit Do
            head.Append(ChrW(b))
        Loop
        Return head.ToString()
    End Function

    Private Sub Reply(stream As Stream, status As String, type As String, body As String)
        Dim text = "HTTP/1.1 " & status & vbCrLf
        If body IsNot Nothing Then
            text &= "Content-Type: " & type & vbCrLf & "Content-Length: " & Encoding.UTF8.GetByteCount(body) & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & body
        Else
            text &= vbCrLf
        End If
        Dim bytes = Encoding.UTF8.GetBytes(text)
        stream.Write(bytes, 0, bytes.Length)
        stream.Flush()
    End Sub
End Module
