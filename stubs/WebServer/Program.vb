' Stand-in for the program's download site (downloads.example) and its connection check (www.google.it):
' a tiny HTTP server for proxy-style requests; the program reaches it with http_proxy=http://127.0.0.1:PORT.
' www.google.it answers 200 OK; downloads.example/.../NAME answers the file NAME from FOLDER, else 404.
' An https address comes as CONNECT: the request inside is answered over TLS with a self-signed certificate for
' downloads.example, made with openssl at the first start and kept in /tmp/downloads-server (downloads.example.pem,
' which a run trusts with cert-sync --user).
' Usage: mono downloads-server.exe PORT FOLDER
Module Program
    Private Certificato As Security.Cryptography.X509Certificates.X509Certificate2

    Sub Main(ByVal args As String())
        Dim chiavi = IO.Path.Combine(IO.Path.GetTempPath(), "downloads-server")
        If Not IO.File.Exists(IO.Path.Combine(chiavi, "downloads.example.pfx")) Then
            IO.Directory.CreateDirectory(chiavi)
            Openssl(chiavi, "req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=downloads.example -addext subjectAltName=DNS:downloads.example -keyout downloads.example.key -out downloads.example.pem")
            ' Mono reads PKCS#12 files with the older SHA1 and 3DES protection only.
            Openssl(chiavi, "pkcs12 -export -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1 -passout pass: -inkey downloads.example.key -in downloads.example.pem -out downloads.example.pfx")
        End If
        Certificato = New Security.Cryptography.X509Certificates.X509Certificate2(IO.Path.Combine(chiavi, "downloads.example.pfx"), "")
        Dim ascolto As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, CInt(args(0)))
        ascolto.Start()
        Console.WriteLine("Serving " & args(1) & " on port " & args(0))
        Do
            Dim cliente = ascolto.AcceptTcpClient()
            Threading.Tasks.Task.Run(Sub() Rispondi(cliente, args(1)))
        Loop
    End Sub

    Sub Rispondi(ByVal cliente As Net.Sockets.TcpClient, ByVal cartella As String)
        Using cliente
            Dim flusso As IO.Stream = cliente.GetStream(), lettore As New IO.StreamReader(flusso)
            Dim richiesta = lettore.ReadLine().Split(" "c)
            Do While lettore.ReadLine() <> ""
            Loop
            If richiesta(0) = "CONNECT" Then
                Dim aperto = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                flusso.Write(aperto, 0, aperto.Length)
                Dim tls As New Net.Security.SslStream(flusso)
                tls.AuthenticateAsServer(Certificato)
                flusso = tls
                lettore = New IO.StreamReader(tls)
                richiesta(1) = "https://" & richiesta(1).Split(":"c)(0) & lettore.ReadLine().Split(" "c)(1)
                Do While lettore.ReadLine() <> ""
                Loop
            End If
            Dim indirizzo As New Uri(richiesta(1))
            Dim file = IO.Path.Combine(cartella, IO.Path.GetFileName(indirizzo.AbsolutePath))
            Dim stato = "200 OK", corpo As Byte() = {}
            If indirizzo.Host = "www.google.it" Then
                corpo = Text.Encoding.ASCII.GetBytes("OK")
            ElseIf indirizzo.Host = "downloads.example" And IO.File.Exists(file) Then
                corpo = IO.File.ReadAllBytes(file)
            Else
                stato = "404 Not Found"
            End If
            Console.WriteLine(stato & " " & indirizzo.ToString())
            Dim testa = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & stato & vbCrLf & "Content-Length: " & corpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            flusso.Write(testa, 0, testa.Length)
            flusso.Write(corpo, 0, corpo.Length)
        End Using
    End Sub

    Sub Openssl(ByVal cartella As String, ByVal argomenti As String)
        Dim comando = Process.Start(New ProcessStartInfo("openssl", argomenti) With {.WorkingDirectory = cartella, .UseShellExecute = False, .RedirectStandardError = True})
        comando.StandardError.ReadToEnd()
        comando.WaitForExit()
    End Sub
End Module
