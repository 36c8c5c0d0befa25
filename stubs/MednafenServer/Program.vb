' Stand-in for mednafen-server, Mednafen's netplay server (no registry serves it): reads its conf file (the argument, or
' standard.conf beside it: lines "key value" with maxclients, connecttimeout, port, password), listens on 0.0.0.0:port
' and logs each connection to the console and to mednafen-server.log beside it. It speaks no netplay protocol: clients
' stay connected until they close. Runs until killed.
Module Program
    Dim registro As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mednafen-server.log")

    Sub Main(ByVal args As String())
        Dim conf As New Dictionary(Of String, String)
        For Each riga In IO.File.ReadAllLines(If(args.Length > 0, args(0), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "standard.conf")))
            Dim parti = riga.Trim().Split(New Char() {" "c, ChrW(9)}, 2, StringSplitOptions.RemoveEmptyEntries)
            If parti.Length = 2 AndAlso Not parti(0).StartsWith(";") Then conf(parti(0).ToLower()) = parti(1).Trim()
        Next
        Dim ascolto As New Net.Sockets.TcpListener(Net.IPAddress.Any, CInt(conf("port")))
        ascolto.Start()
        Scrivi("Listening on port " & conf("port") & ", maxclients " & conf("maxclients") & ", connecttimeout " & conf("connecttimeout") & ", password " & If(conf.ContainsKey("password"), "set", "none"))
        Do
            Dim cliente = ascolto.AcceptTcpClient()
            Scrivi("Connection from " & cliente.Client.RemoteEndPoint.ToString())
            Dim filo As New Threading.Thread(Sub()
                                                 Dim dove = cliente.Client.RemoteEndPoint.ToString()
                                                 Dim buffer(4095) As Byte
                                                 Try
                                                     While cliente.GetStream().Read(buffer, 0, buffer.Length) > 0
                                                     End While
                                                 Catch
                                                 End Try
                                                 cliente.Close()
                                                 Scrivi("Closed " & dove)
                                             End Sub)
            filo.IsBackground = True
            filo.Start()
        Loop
    End Sub

    Sub Scrivi(ByVal testo As String)
        SyncLock registro
            Console.WriteLine(testo)
            IO.File.AppendAllText(registro, Date.Now.ToString("s") & " " & testo & Environment.NewLine)
        End SyncLock
    End Sub
End Module
