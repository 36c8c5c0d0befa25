' Stand-in for the program's download site (downloads.example) and its connection check (www.google.it):
' a tiny HTTP server for proxy-style requests; the program reaches it with http_proxy=http://127.0.0.1:PORT.
' www.google.it answers 200 OK; downloads.example/.../NAME answers the file NAME from FOLDER, else 404.
' Usage: mono downloads-server.exe PORT FOLDER
Module Program
    Sub Main(ByVal args As String())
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
            Dim flusso = cliente.GetStream(), lettore As New IO.StreamReader(flusso)
            Dim indirizzo As New Uri(lettore.ReadLine().Split(" "c)(1))
            Do While lettore.ReadLine() <> ""
            Loop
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
End Module
