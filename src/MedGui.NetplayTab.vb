Partial Public Class MedGui
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Process of the server started by Button40, kept so Button41 can stop it; Nothing until the
    ''' first start.
    ''' </summary>
    Dim server As Process
    ''' <summary>
    ''' Folder of the last converted file, opened by Button50; empty until Convert has finished at
    ''' least one file.
    ''' </summary>
    Dim cartella_audio As String

    Private Sub MedGui_Load_IP(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lists every IPv4 address the local host name resolves to, separated by spaces; IPv6
        ' entries are filtered out.
        L_IP.Text = String.Join(" ", Net.Dns.GetHostAddresses(Net.Dns.GetHostName()).Where(Function(a) a.AddressFamily = Net.Sockets.AddressFamily.InterNetwork).Select(Function(a) a.ToString()))
    End Sub

    ''' <summary>
    ''' Returns the chosen path, or Nothing on cancel; callers compare the result with "", which in
    ''' VB is also true for Nothing.
    ''' </summary>
    Function salva_come(ByVal filtro As String) As String
        Using dialogo As New SaveFileDialog With {.Filter = filtro}
            If dialogo.ShowDialog() = DialogResult.OK Then Return dialogo.FileName
        End Using
        Return Nothing
    End Function

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Dim file As String = salva_come("Wav file|*.wav")
        If file <> "" Then TextBox31.Text = file
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Dim file As String = salva_come("QuickTime movie|*.mov")
        If file <> "" Then TextBox34.Text = file
    End Sub

    Private Sub FNSAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FNSAR.Click
        Dim rom As String = TextBox1.Text
        If rom = "" Then rom = TextBox2.Text
        If FNSAR.Checked Then
            ' With the option checked, both recording paths are the game path with its extension
            ' swapped, e.g. C:\g\game.cue gives C:\g\game.wav and C:\g\game.mov; TextBox2 is used
            ' when TextBox1 is empty.
            TextBox31.Text = IO.Path.ChangeExtension(rom, ".wav")
            TextBox34.Text = IO.Path.ChangeExtension(rom, ".mov")
        End If
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Dim conf As String = IO.Path.Combine(cartella, "standard.conf")
        ' Writes the server config with one setting per line; an empty password gets ";" in front
        ' of its line. The server is then started with the quoted config path.
        IO.File.WriteAllText(conf, "maxclients " & M_CLI.Text & vbNewLine & "connecttimeout " & C_TIM.Text & vbNewLine &
            "port " & S_POR.Text & vbNewLine & IIf(S_PASS.Text = "", ";", "") & "password " & S_PASS.Text & vbNewLine)
        server = Process.Start(IO.Path.Combine(cartella, "mednafen-server.exe"), Chr(34) & conf & Chr(34))
        Button42.Enabled = True
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' Nothing is done when no server was started or it has already exited; WaitForExit makes
        ' the kill complete before the handler returns.
        If server Is Nothing OrElse server.HasExited Then Exit Sub
        server.Kill()
        server.WaitForExit()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Process.Start("xdg-open", Chr(34) & IO.Path.Combine(cartella, "standard.conf") & Chr(34))
    End Sub

    Private Sub AddAudioFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAudioFilesToolStripMenuItem.Click, Button44.Click
        ' The filter comes from CUE1's text, e.g. "MP3" gives "MP3 files|*.mp3"; several files can
        ' be added at once.
        Using dialogo As New OpenFileDialog With {.Filter = CUE1.Text & " files|*." & LCase(CUE1.Text), .Multiselect = True}
            If dialogo.ShowDialog() = DialogResult.OK Then ListAddsFile.Items.AddRange(dialogo.FileNames)
        End Using
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click, ListAddsFile.DoubleClick
        ListAddsFile.Items.Remove(ListAddsFile.SelectedItem)
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ListAddsFile.Items.Clear()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        If cartella_audio <> "" Then Process.Start("xdg-open", Chr(34) & cartella_audio & Chr(34))
    End Sub

    Private Sub Convert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Convert.Click
        ' The list is consumed head-first and each entry is removed only after conversion, so it
        ' ends empty; a file that throws stays at the head. DoEvents lets the labels repaint
        ' between files.
        Dim totale As Integer = ListAddsFile.Items.Count
        ProgressBar1.Maximum = totale
        ProgressBar1.Value = 0
        MW.Text = "Converting..."
        Do While ListAddsFile.Items.Count > 0
            Dim sorgente As String = ListAddsFile.Items(0)
            SingFile.Text = IO.Path.GetFileName(sorgente)
            Application.DoEvents()
            ' The output sits beside the source with CUE2's extension, e.g. song.mp3 becomes
            ' song.wav.
            Dim wav As String = IO.Path.ChangeExtension(sorgente, "." & LCase(CUE2.Text))
            mp3_wav(sorgente, wav)
            If DelS.Checked Then IO.File.Delete(sorgente)
            cartella_audio = IO.Path.GetDirectoryName(wav)
            ListAddsFile.Items.RemoveAt(0)
            ProgressBar1.Value += 1
            TotFile.Text = ProgressBar1.Value & "/" & totale
        Loop
        MW.Text = "Done"
    End Sub

    Sub mp3_wav(ByVal sorgente As String, ByVal wav As String)
        Using mp3 As New NLayer.MpegFile(sorgente), scrivi As New IO.BinaryWriter(IO.File.Create(wav))
            ' The buffer holds one second of interleaved samples: 44100 Hz stereo gives 88200
            ' floats.
            Dim campioni(mp3.SampleRate * mp3.Channels - 1) As Single
            ' 44 zero bytes reserve room for the WAV header, filled in once the data length is
            ' known.
            scrivi.Write(New Byte(43) {})
            Dim letti As Integer = mp3.ReadSamples(campioni, 0, campioni.Length)
            Do While letti > 0
                For i As Integer = 0 To letti - 1
                    ' Each float is clamped to [-1, 1] and scaled to 16 bits: 0.5 gives 16383.5,
                    ' which CShort rounds to the even 16384.
                    scrivi.Write(CShort(Math.Max(-1.0F, Math.Min(1.0F, campioni(i))) * 32767))
                Next
                letti = mp3.ReadSamples(campioni, 0, campioni.Length)
            Loop
            ' Data length is the file size minus the 44-byte header; the RIFF size written next is
            ' that plus 36, i.e. the whole file minus 8.
            Dim dati As Integer = scrivi.BaseStream.Length - 44
            scrivi.Seek(0, IO.SeekOrigin.Begin)
            ' Char arrays are written without the length prefix that Write(String) would add.
            scrivi.Write("RIFF".ToCharArray())
            scrivi.Write(dati + 36)
            scrivi.Write("WAVEfmt ".ToCharArray())
            scrivi.Write(16)
            scrivi.Write(CShort(1))
            scrivi.Write(CShort(mp3.Channels))
            scrivi.Write(mp3.SampleRate)
            ' Byte rate is rate × channels × 2 bytes, e.g. 44100 × 2 × 2 = 176400; block align
            ' follows as channels × 2.
            scrivi.Write(mp3.SampleRate * mp3.Channels * 2)
            scrivi.Write(CShort(mp3.Channels * 2))
            scrivi.Write(CShort(16))
            scrivi.Write("data".ToCharArray())
            scrivi.Write(dati)
        End Using
    End Sub
End Class
