''' <summary>
''' Drives controls under p.Adv, starting from TabPage6, inside Programma.Esegui, which hands each
''' test a p to act on. It checks the effects outside the GUI: recordings written by mednafen, a
''' server's log and listening port, and a WAV converted from an MP3. Controls are filled in and
''' pressed with PerformClick or Programma.Clicca. Programma.Attendi then polls for work done by
''' other processes. Outputs left by earlier runs are deleted first, so each assertion reflects only
''' the current run.
''' </summary>
Public Class ReteTests
    <Fact>
    Public Sub A_launch_with_movie_and_sound_set_records_both_named_after_the_rom()
        Dim rom As String = Nothing
        Programma.Esegui(Sub(p)
                             p.Avanzata(p.Adv.TabPage6)
                             rom = p.ScriviRom("recorded.nes")
                             ' ScriviRom returns the path it wrote, and the recordings are
                             ' expected beside it under the same name, so the deletes and final
                             ' checks derive their paths with ChangeExtension. Removing old
                             ' outputs first makes those checks prove that this launch produced
                             ' them.
                             IO.File.Delete(IO.Path.ChangeExtension(rom, ".wav"))
                             IO.File.Delete(IO.Path.ChangeExtension(rom, ".mov"))
                             ' A first launch: mednafen keeps the settings of earlier launches in mednafen.cfg.
                             IO.File.Delete(IO.Path.Combine(p.Cartella, "mednafen.cfg"))
                             p.Adv.TextBox1.Text = rom
                             p.Adv.SY.Text = "nes"
                             p.Adv.MOV.Checked = True
                             p.Adv.SND.Checked = True
                             Programma.Clicca(p.Adv.FNSAR)
                             p.Adv.Button17.PerformClick()
                             ' mednafen runs as a separate process, so the test polls for it with
                             ' a limit of 10 instead of checking at once, and the message explains
                             ' a timeout.
                             Assert.True(Programma.Attendi(Function() Programma.Mednafen().Count > 0, 10), "mednafen did not start")
                             ' Waiting on a condition that never becomes true just lets the full
                             ' limit pass, which keeps the emulator running long enough to write
                             ' both recordings.
                             Programma.Attendi(Function() False, 2)
                         End Sub)
        ' These checks run after Esegui returns. A WAV file must be longer than its 44-byte
        ' canonical header, so > 44 demands actual sample data rather than an empty recording.
        Assert.True(IO.File.Exists(IO.Path.ChangeExtension(rom, ".mov")))
        Assert.True(New IO.FileInfo(IO.Path.ChangeExtension(rom, ".wav")).Length > 44)
    End Sub

    <Fact>
    Public Sub A_launch_with_a_host_connects_to_the_server_started_here()
        Programma.Esegui(Sub(p)
                             Dim conf = IO.Path.Combine(p.Cartella, "standard.conf")
                             Dim registro = IO.Path.Combine(p.Cartella, "mednafen-server.log")
                             ' Deleting the configuration and the log first lets the log's
                             ' appearance serve as the sign that the server started in this test.
                             IO.File.Delete(conf)
                             IO.File.Delete(registro)
                             ' PortaLibera supplies a port that is unused at this moment, so the
                             ' server does not collide with anything else listening.
                             Dim porta = Programma.PortaLibera().ToString()
                             p.Avanzata(p.Adv.TabPage6)
                             ' Button42 starts disabled and must become enabled once Button40
                             ' starts the server.
                             Assert.False(p.Adv.Button42.Enabled)
                             p.Adv.S_POR.Text = porta
                             p.Adv.Button40.PerformClick()
                             ' The Finally makes Button41 run and removes standard.conf even when
                             ' an assertion fails, so no server outlives the test.
                             Try
                                 Assert.True(p.Adv.Button42.Enabled)
                                 Assert.True(Programma.Attendi(Function() IO.File.Exists(registro), 10), "the server did not start")
                                 p.Adv.TextBox1.Text = p.ScriviRom("netplay.nes")
                                 p.Adv.SY.Text = "nes"
                                 p.Adv.host.Text = "127.0.0.1"
                                 p.Adv.port.Text = porta
                                 p.Adv.Button17.PerformClick()
                                 ' Passing the log text as the message shows what the server did
                                 ' record if the connection line never appears within 20.
                                 Assert.True(Programma.Attendi(Function() IO.File.ReadAllText(registro).Contains("Connection from 127.0.0.1"), 20), IO.File.ReadAllText(registro))
                             Finally
                                 p.Adv.Button41.PerformClick()
                                 IO.File.Delete(conf)
                             End Try
                             ' TcpClient connects in its constructor, so a SocketException here
                             ' shows that nothing listens on the port after Button41.
                             Assert.Throws(Of Net.Sockets.SocketException)(Function() New Net.Sockets.TcpClient("127.0.0.1", CInt(porta)))
                         End Sub)
    End Sub

    <Fact>
    Public Sub Convert_turns_an_mp3_into_a_wav_of_the_same_tone_and_deletes_the_source()
        Programma.Esegui(Sub(p)
                             Dim cartella = IO.Path.Combine(IO.Path.GetTempPath(), "medgui-tests")
                             Dim mp3 = IO.Path.Combine(cartella, "tone.mp3")
                             IO.Directory.CreateDirectory(cartella)
                             ' Writes one second of raw audio: 44100 signed 16-bit samples of a
                             ' 440 Hz sine at amplitude 16000, 88200 bytes in all, in the
                             ' machine's byte order.
                             IO.File.WriteAllBytes(mp3 & ".pcm", Enumerable.Range(0, 44100).SelectMany(Function(i) BitConverter.GetBytes(CShort(Math.Sin(2 * Math.PI * 440 * i / 44100) * 16000))).ToArray())
                             ' lame reads the headerless input (-r) as mono (-m m) at 44.1 kHz (-s
                             ' 44.1), and WaitForExit ensures the MP3 exists before it is listed.
                             Process.Start(New ProcessStartInfo("lame", "-r -s 44.1 -m m --silent " & mp3 & ".pcm " & mp3) With {.UseShellExecute = False}).WaitForExit()
                             p.Avanzata(p.Adv.TabPage6)
                             p.Adv.ListAddsFile.Items.Add(mp3)
                             ' With DelS checked the conversion is expected to delete the source,
                             ' which the later absence of the MP3 confirms.
                             p.Adv.DelS.Checked = True
                             p.Adv.Convert.PerformClick()
                             Dim wav = IO.File.ReadAllBytes(IO.Path.ChangeExtension(mp3, ".wav"))
                             ' In a canonical WAV header the sample rate is the 32-bit value at
                             ' byte 24, and the samples begin at byte 44.
                             Assert.Equal(44100, BitConverter.ToInt32(wav, 24))
                             Dim campioni = Enumerable.Range(0, (wav.Length - 44) \ 2).Select(Function(i) BitConverter.ToInt16(wav, 44 + i * 2)).ToArray()
                             ' Indices where the signal crosses zero going upward, one for each
                             ' cycle of the tone.
                             Dim salite = Enumerable.Range(1, campioni.Length - 1).Where(Function(i) campioni(i - 1) < 0 And campioni(i) >= 0).ToArray()
                             ' The most frequent gap between crossings is taken as the period, so
                             ' an odd gap from encoding does not skew it. At 440 Hz a cycle is
                             ' about 100.2 samples, so most gaps are 100, and 44100 / 100 = 441,
                             ' within 430 to 450.
                             Dim periodo = Enumerable.Range(1, salite.Length - 1).GroupBy(Function(j) salite(j) - salite(j - 1)).OrderByDescending(Function(g) g.Count()).First().Key
                             Assert.InRange(44100 / periodo, 430, 450)
                             Assert.False(IO.File.Exists(mp3))
                             ' With one file listed and converted, TotFile is expected to read
                             ' 1/1.
                             Assert.Equal("1/1", p.Adv.TotFile.Text)
                         End Sub)
    End Sub

    <Fact>
    Public Sub A_double_click_removes_the_chosen_audio_file_and_Clear_the_rest()
        Programma.Esegui(Sub(p)
                             p.Avanzata(p.Adv.TabPage6)
                             p.Adv.ListAddsFile.Items.AddRange({"a.mp3", "b.mp3", "c.mp3"})
                             ' Index 1 is b.mp3, so the double click must remove exactly that item
                             ' and keep the others in order.
                             p.Adv.ListAddsFile.SelectedIndex = 1
                             Programma.Clicca(p.Adv.ListAddsFile, "OnDoubleClick")
                             Assert.Equal({"a.mp3", "c.mp3"}, p.Adv.ListAddsFile.Items.Cast(Of String))
                             ' Button49 then empties the list, whatever it still holds.
                             p.Adv.Button49.PerformClick()
                             Assert.Empty(p.Adv.ListAddsFile.Items)
                         End Sub)
    End Sub
End Class
