' Downloads from the program's site and its update check, through the stand-in server downloads-server.exe.
Public Class ScaricaTests
    <Fact>
    Public Sub A_missing_mednafen_is_downloaded_at_start_and_then_launches()
        Programma.Esegui(Sub(p)
                             ' Sito(True) points the process's default web proxy at a local server
                             ' that serves mednafen.zip, so the program's downloads reach it.
                             ' Using restores the proxy and stops the server at the end.
                             Using s As New Sito(True)
                                 Dim exe = p.Cartella & "/mednafen.exe"
                                 ' Moving mednafen.exe aside makes the program find it missing on
                                 ' start, and the Finally puts it back even if an assertion fails.
                                 IO.File.Move(exe, exe & ".orig")
                                 Try
                                     ' The answers are registered before Avvia because both
                                     ' dialogs appear during start: Yes accepts the download, and
                                     ' OK closes the message that follows.
                                     p.Rispondi("Error Load message", "Yes")
                                     p.Rispondi("Generic message", "OK")
                                     p.Avvia()
                                     ' Visti lists the dialogs seen, joined into the failure
                                     ' message to show where the flow stopped.
                                     Assert.True(IO.File.Exists(exe), String.Join("|", p.Visti))
                                     ' Richieste holds the lines the server printed for the
                                     ' requests it answered, so this proves the archive came from
                                     ' this server and not from a file left behind.
                                     Assert.Contains("200 OK https://downloads.example/MedGui/mednafen.zip", s.Richieste)
                                     p.Adv.TextBox1.Text = p.ScriviRom("downloaded.nes")
                                     ' The downloaded launcher must actually run, not merely
                                     ' exist.
                                     p.Adv.lancia_rom()
                                     Assert.True(Programma.Attendi(Function() Programma.Mednafen().Count > 0, 10), "mednafen did not start")
                                 Finally
                                     ' The downloaded copy is deleted so the original can be moved
                                     ' back under its name. scaricato.txt, an entry of the served
                                     ' zip, is removed so later tests do not mistake it for a
                                     ' fresh extraction.
                                     IO.File.Delete(exe)
                                     IO.File.Move(exe & ".orig", exe)
                                     IO.File.Delete(p.Cartella & "/scaricato.txt")
                                 End Try
                             End Using
                         End Sub)
    End Sub

    <Fact>
    Public Sub A_refused_launch_answered_OK_downloads_and_extracts_mednafen()
        Programma.Esegui(Sub(p)
                             Using s As New Sito(True)
                                 Try
                                     p.Avvia()
                                     p.Adv.TextBox1.Text = p.ScriviRom("refused.nes")
                                     ' An unknown setting makes mednafen refuse the launch, which
                                     ' brings up the Generic Error dialog that, answered OK,
                                     ' starts the download.
                                     p.Adv.Custom.Text = "-no.such.setting 1"
                                     p.Rispondi("Generic Error", "OK")
                                     p.Rispondi("Generic message", "OK")
                                     p.Adv.lancia_rom()
                                     ' The dialogs come while the launch proceeds, so the test
                                     ' waits until both registered answers are used up; 15 leaves
                                     ' time for the download and the extraction.
                                     Assert.True(Programma.Attendi(Function() p.Risposte.Count = 0, 15), String.Join("|", p.Visti))
                                     ' scaricato.txt exists only inside the served archive, so
                                     ' finding it in the program folder shows that the zip was
                                     ' extracted there.
                                     Assert.True(IO.File.Exists(p.Cartella & "/scaricato.txt"))
                                     Assert.Contains("200 OK https://downloads.example/MedGui/mednafen.zip", s.Richieste)
                                 Finally
                                     IO.File.Delete(p.Cartella & "/scaricato.txt")
                                 End Try
                             End Using
                         End Sub)
    End Sub

    <Fact>
    Public Sub A_missing_SevenZipSharp_is_downloaded_at_start_with_the_7_Zip_library()
        Programma.Esegui(Sub(p)
                             Using s As New Sito(True)
                                 Dim dll = p.Cartella & "/SevenZipSharp.dll", libreria = p.Cartella & "/7z64.dll"
                                 ' The server folder gets SevenZipSharp.dll and a copy of 7z.dll
                                 ' named 7z64.dll, so both can be fetched from it. Only
                                 ' SevenZipSharp.dll is then moved aside in the program folder.
                                 IO.File.Copy(dll, s.Cartella & "/SevenZipSharp.dll")
                                 IO.File.Copy(p.Cartella & "/7z.dll", s.Cartella & "/7z64.dll")
                                 IO.File.Move(dll, dll & ".orig")
                                 Try
                                     p.Rispondi("Error Load message", "Yes")
                                     p.Rispondi("Generic message", "OK")
                                     ' Here the check is reached by showing p.Simple rather than
                                     ' through Avvia.
                                     p.Simple.Show()
                                     Assert.True(Programma.Attendi(Function() p.Risposte.Count = 0, 10), String.Join("|", p.Visti))
                                     ' Both the requested library and the 7-Zip library saved as
                                     ' 7z64.dll must be present.
                                     Assert.True(IO.File.Exists(dll) And IO.File.Exists(libreria))
                                     Assert.Contains("200 OK https://downloads.example/MedGui/SevenZipSharp.dll", s.Richieste)
                                 Finally
                                     IO.File.Delete(dll)
                                     IO.File.Move(dll & ".orig", dll)
                                     ' 7z64.dll came from the download and is removed, while
                                     ' SevenZipSharp.dll is restored from its saved copy.
                                     IO.File.Delete(libreria)
                                 End Try
                             End Using
                         End Sub)
    End Sub

    <Fact>
    Public Sub Search_update_says_up_to_date()
        Programma.Esegui(Sub(p)
                             Using s As New Sito(True)
                                 ' The update check reads version.txt from the site. The only
                                 ' difference from the next test is this value, which here must
                                 ' lead to the up-to-date message.
                                 IO.File.WriteAllText(s.Cartella & "/version.txt", "v1.99996")
                                 p.Avvia()
                                 p.Adv.Show()
                                 p.Rispondi("Generic message", "OK")
                                 p.Adv.Button33.PerformClick()
                                 ' Single fails if any other dialog was shown, so the check must
                                 ' produce exactly one Generic message.
                                 Assert.StartsWith("Generic message:", p.Visti.Single())
                             End Using
                         End Sub)
    End Sub

    <Fact>
    Public Sub Search_update_offers_a_newer_version_and_the_rom_finder_a_search_each_opened_in_the_browser()
        Programma.Esegui(Sub(p)
                             Using s As New Sito(True)
                                 IO.File.WriteAllText(s.Cartella & "/version.txt", "v1.99997")
                                 ' Browser returns a file that collects the addresses opened in
                                 ' the browser, one per line, which is read back below.
                                 Dim aperti = Programma.Browser()
                                 p.Avvia()
                                 p.Adv.Show()
                                 p.Rispondi("MedGui update", "Yes")
                                 p.Adv.Button33.PerformClick()
                                 ' The opening happens outside the test's control, so the test
                                 ' polls until the file has content.
                                 Assert.True(Programma.Attendi(Function() IO.File.ReadAllText(aperti) <> "", 5), String.Join("|", p.Visti))
                                 Assert.Equal("http://downloads.example/MedGui/MedGui.zip", IO.File.ReadAllText(aperti).Trim())
                                 p.Adv.TabControl1.SelectedTab = p.Adv.TabPage5
                                 p.Adv.WS.Text = "Rom Find"
                                 p.Adv.TextBox26.Text = "super mario"
                                 p.Adv.Button29.PerformClick()
                                 ' The search is opened after the update page, so it is the second
                                 ' line, and the space in the query appears as %20.
                                 Assert.True(Programma.Attendi(Function() IO.File.ReadAllLines(aperti).Length = 2, 5))
                                 Assert.Equal("http://www.romfind.com/search.php?q=super%20mario", IO.File.ReadAllLines(aperti)(1))
                             End Using
                         End Sub)
    End Sub

    <Fact>
    Public Sub Without_the_site_search_update_asks_for_an_internet_connection()
        Programma.Esegui(Sub(p)
                             ' Sito(False) still redirects the proxy to a free port but starts no
                             ' server there, so every request fails as it would without a
                             ' connection.
                             Using s As New Sito(False)
                                 p.Avvia()
                                 p.Adv.Show()
                                 p.Rispondi("Online service missing", "OK")
                                 p.Adv.Button33.PerformClick()
                                 Assert.StartsWith("Online service missing:", p.Visti.Single())
                             End Using
                         End Sub)
    End Sub
End Class

' The site as a fresh program finds it: its requests go to a free local port, where the stand-in server
' serves a folder holding mednafen.zip (the launcher, with its mode, and scaricato.txt) if avvia, and
' records the requests that it answered.
Public Class Sito
    Implements IDisposable

    ''' <summary>
    ''' A fixed folder under the temp path, which the server serves and Dispose deletes whole.
    ''' </summary>
    Public ReadOnly Cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "medgui-site")
    ''' <summary>
    ''' The default proxy is global to the process, so its value is kept for Dispose to restore.
    ''' </summary>
    Private ReadOnly Proxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
    Private ReadOnly Server As Process
    ''' <summary>
    ''' A concurrent queue, because the output handler runs on its own thread while the tests read
    ''' the queue.
    ''' </summary>
    Public ReadOnly Richieste As New Concurrent.ConcurrentQueue(Of String)

    Public Sub New(ByVal avvia As Boolean)
        Dim porta = Programma.PortaLibera()
        ' This is set before the early return, so even without a server all web requests go to
        ' this port.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", porta)
        ' Without avvia, Server stays Nothing, which Dispose checks before killing it.
        If Not avvia Then Return
        ' Trimming and then appending gives a base path that ends in exactly one slash.
        Dim bin = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
        IO.Directory.CreateDirectory(Cartella)
        Using zip As New IO.Compression.ZipArchive(IO.File.Create(Cartella & "/mednafen.zip"), IO.Compression.ZipArchiveMode.Create)
            Dim voce = zip.CreateEntry("mednafen.exe")
            ' Zip keeps Unix permissions in the upper 16 bits of the external attributes. Octal
            ' 100755 marks a regular executable file, so the extracted launcher can be run.
            voce.ExternalAttributes = &O100755 << 16
            Using f = voce.Open()
                Dim dati = IO.File.ReadAllBytes(bin & "mednafen.exe")
                f.Write(dati, 0, dati.Length)
            End Using
            ' An empty entry whose only role is to show up in the program folder after extraction.
            zip.CreateEntry("scaricato.txt")
        End Using
        ' The server receives the port and the folder as arguments, and its output is redirected
        ' so its request lines can be collected.
        Server = Process.Start(New ProcessStartInfo("mono", """" & bin & "downloads-server.exe"" " & porta & " """ & Cartella & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler Server.OutputDataReceived, Sub(o, riga) Richieste.Enqueue(riga.Data)
        Server.BeginOutputReadLine()
        ' The server's first output line is taken as the sign that it is listening. The wait gives
        ' up after 30000 ms without failing, and that line stays in Richieste.
        Threading.SpinWait.SpinUntil(Function() Richieste.Count > 0, 30000)
        ' The program trusts the stand-in's own certificate, as a run by hand does with cert-sync (README).
        Dim certificato As New Security.Cryptography.X509Certificates.X509Certificate2(IO.Path.Combine(IO.Path.GetTempPath(), "downloads-server", "downloads.example.pfx"), "")
        ' A certificate is accepted only if its hash equals that of the loaded file, and this
        ' holds for every HTTPS request the process makes while the Sito lives.
        Net.ServicePointManager.ServerCertificateValidationCallback = Function(o, c, catena, errori) c.GetCertHashString() = certificato.GetCertHashString()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Both process-wide settings are put back so that later tests use the original proxy and
        ' the default certificate checks.
        Net.WebRequest.DefaultWebProxy = Proxy
        Net.ServicePointManager.ServerCertificateValidationCallback = Nothing
        If Server IsNot Nothing Then Server.Kill()
        If IO.Directory.Exists(Cartella) Then IO.Directory.Delete(Cartella, True)
    End Sub
End Class
