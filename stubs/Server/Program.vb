' Stand-in for the outside servers that the program calls, all on this machine (127.0.0.1):
' the update server and the geocoder (HTTP, port 80: the files of the folder www, the update
' installer stand-in built beside this server as qrcc.exe, and the places of places.txt) and the
' mail server (SMTP with STARTTLS, port 25, each mail saved as a file). The program's settings
' UpdateServer, GeocodeServer and MailServer point here (see setup.sh, which also makes the mail
' server's certificate).
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading

Public Module Program

    ''' <summary>The folder of this server, with places.txt and the update installer stand-in.</summary>
    Private ReadOnly Here As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)

    ''' <summary>The mail server's certificate, made by setup.sh.</summary>
    Private Const MailCertificate As String = "/var/lib/qr-standin/mail.pfx"

    ''' <summary>Arguments: the folder of the update files, the mail folder.</summary>
    Sub Main(args As String())
        Listen(80, Sub(client) ServeHttp(client, args(0)))
        Listen(25, Sub(client) ServeMail(client, args(1)))
        Console.WriteLine("Stand-in servers are running on 127.0.0.1 (ports 80, 25).")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Private Sub Listen(port As Integer, serve As Action(Of TcpClient))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim loopThread As New Thread(Sub()
                                         Do
                                             Dim client = listener.AcceptTcpClient()
                                             Dim worker As New Thread(Sub()
                                                                          Try
                                                                              Using client
                                                                                  serve(client)
                                                                              End Using
                                                                          Catch ex As Exception
                                                                              Console.Error.WriteLine(ex.Message)
                                                                          End Try
                                                                      End Sub) With {.IsBackground = True}
                                             worker.Start()
                                         Loop
                                     End Sub) With {.IsBackground = True}
        loopThread.Start()
    End Sub

    ''' <summary>Reads the request line and headers; returns the path with its query.</summary>
    Private Function ReadRequest(stream As Stream) As String
        Dim header As New StringBuilder
        Do
            Dim b = stream.ReadByte()
            If b < 0 Then Exit Do
            header.Append(ChrW(b))
        Loop Until header.ToString().EndsWith(vbCrLf & vbCrLf)
        Return header.ToString().Split(" "c)(1)
    End Function

    Private Sub Answer(stream As Stream, status As String, contentType As String, body As Byte())
        Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: " & contentType & vbCrLf &
                                           "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
        stream.Flush()
    End Sub

    ''' <summary>
    ''' Answers /maps/api/geocode/xml?address=... by the geocoder, /qrcc.exe by the update installer
    ''' stand-in, any other path by the file of the folder.
    ''' </summary>
    Private Sub ServeHttp(client As TcpClient, folder As String)
        Dim stream = client.GetStream()
        Dim request = ReadRequest(stream)
        If request.StartsWith("/maps/api/geocode/xml?") Then
            Answer(stream, "200 OK", "application/xml; charset=UTF-8", Encoding.UTF8.GetBytes(Geocode(request).ToString()))
            Return
        End If
        Dim name = Path.GetFileName(request.Split("?"c)(0))
        Dim file = Path.Combine(If(name = "qrcc.exe", Here, folder), name)
        If IO.File.Exists(file) Then
            Answer(stream, "200 OK", "application/octet-stream", IO.File.ReadAllBytes(file))
        Else
            Answer(stream, "404 Not Found", "text/plain", Encoding.ASCII.GetBytes("not found"))
        End If
    End Sub

    ''' <summary>
    ''' The geocoder's answer: the first place of places.txt named in the address, or ZERO_RESULTS.
    ''' </summary>
    Private Function Geocode(query As String) As XElement
        Dim address = ""
        For Each pair In query.Substring(query.IndexOf("?"c) + 1).Split("&"c)
            If pair.StartsWith("address=") Then address = Uri.UnescapeDataString(pair.Substring(8).Replace("+", " "))
        Next
        Dim places = IO.File.ReadAllLines(Path.Combine(Here, "places.txt"), Encoding.UTF8)
        Dim found = places.Select(Function(line) line.Split(";"c)).
            Where(Function(p) address.IndexOf(p(0), StringComparison.OrdinalIgnoreCase) >= 0).
            OrderByDescending(Function(p) p(0).Length).FirstOrDefault()
        If found Is Nothing Then Return <GeocodeResponse><status>ZERO_RESULTS</status></GeocodeResponse>
        Return <GeocodeResponse><status>OK</status><result><formatted_address><%= found(0) %></formatted_address>
                   <geometry><location><lat><%= found(1) %></lat><lng><%= found(2) %></lng></location></geometry></result>
               </GeocodeResponse>
    End Function

    ''' <summary>
    ''' Takes mail by SMTP and saves each message as a .eml file in the folder. As mail servers that
    ''' take a password do, it takes a mail only after STARTTLS has made the connection secure.
    ''' </summary>
    Private Sub ServeMail(client As TcpClient, folder As String)
        Dim stream As Stream = client.GetStream()
        Dim secure = False
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim writer As New StreamWriter(stream, Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
        writer.WriteLine("220 localhost SMTP stand-in")
        Do
            Dim line = reader.ReadLine()
            If line Is Nothing Then Exit Do
            Dim verb = line.Split(" "c)(0).ToUpperInvariant()
            Select Case verb
                Case "EHLO", "HELO"
                    writer.WriteLine(If(secure, "250 localhost", "250-localhost" & vbCrLf & "250 STARTTLS"))
                Case "STARTTLS"
                    writer.WriteLine("220 Ready to start TLS")
                    Dim tls As New SslStream(stream)
                    ' Mono's SmtpClient offers TLS 1.0 at most.
                    tls.AuthenticateAsServer(New X509Certificate2(MailCertificate, "standin"), False, SslProtocols.Tls Or SslProtocols.Tls12, False)
                    stream = tls
                    secure = True
                    reader = New StreamReader(stream, Encoding.ASCII)
                    writer = New StreamWriter(stream, Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
                Case "MAIL"
                    writer.WriteLine(If(secure, "250 OK", "530 Must issue a STARTTLS command first"))
                Case "DATA"
                    writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                    Dim message As New StringBuilder
                    Do
                        Dim dataLine = reader.ReadLine()
                        If dataLine Is Nothing OrElse dataLine = "." Then Exit Do
                        message.AppendLine(If(dataLine.StartsWith(".."), dataLine.Substring(1), dataLine))
                    Loop
                    Directory.CreateDirectory(folder)
                    IO.File.WriteAllText(Path.Combine(folder, Guid.NewGuid().ToString("N") & ".eml"), message.ToString())
                    writer.WriteLine("250 OK")
                Case "QUIT"
                    writer.WriteLine("221 Bye")
                    Exit Do
                Case Else
                    writer.WriteLine("250 OK")
            End Select
        Loop
    End Sub

End Module
