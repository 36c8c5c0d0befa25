Imports SevenZip
Imports System.IO
Imports System.Net
Imports System.Security.Permissions
Imports Microsoft.Win32

Partial Public Class MedGui
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These four buttons each fill one per-system ROM folder box that percorso reads.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then TextBox22.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then TextBox23.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then TextBox24.Text = FolderBrowserDialog1.SelectedPath
    End Sub


    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then TextBox25.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>
    ''' Rebuilds the firmware switch fragments that lancia_rom, avvio and the firmware buttons
    ''' append. Each path is quoted, and the PC CD firmware switch takes the "pce" or "pce_fast"
    ''' prefix according to PEF.
    ''' </summary>
    Sub bios()
        If PEF.Checked = True Then
            pce_f_n = "pce_fast"
        Else
            pce_f_n = "pce"
        End If


        cd_bios = " -" & pce_f_n & ".cdbios " & Chr(34) & TextBox4.Text & Chr(34)
        rom_bios = " -pcfx.bios " & Chr(34) & TextBox3.Text & Chr(34)
        md_bios = " -md.cdbios " & Chr(34) & TextBox30.Text & Chr(34)

        ' The psx switch name carries ComboBox20's text, e.g. "jp" gives ` -psx.bios_jp "path"`.
        psx_bios = " -psx.bios_" & ComboBox20.Text & " " & Chr(34) & TextBox28.Text & Chr(34)

        ' With the GBA option off, the literal "none" is sent in place of a path.
        If Bios_Ena.Checked = True Then
            gba_bios = " -gba.bios " & Chr(34) & TextBox9.Text & Chr(34)
        ElseIf Bios_Ena.Checked = False Then
            gba_bios = " -gba.bios " & Chr(34) & "none" & Chr(34)
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox12.Text = FolderBrowserDialog1.SelectedPath
        End If
        ' path() runs even on cancel, and the emulator is then started minimized with no
        ' arguments.
        path()
        Shell(Chr(34) & cartella & eseguibile & Chr(34), vbMinimizedFocus)
    End Sub

    ''' <summary>
    ''' Rebuilds the six -path_* fragments, each with a leading space and a quoted value, e.g.
    ''' TextBox12 = C:\snaps gives ` -path_snap "C:\snaps"`. These globals are current only after a
    ''' call.
    ''' </summary>
    Sub path()
        path_snap = " -path_snap " & Chr(34) & TextBox12.Text & Chr(34)
        path_sav = " -path_sav " & Chr(34) & TextBox13.Text & Chr(34)
        path_state = " -path_state " & Chr(34) & TextBox11.Text & Chr(34)
        path_movie = " -path_movie " & Chr(34) & TextBox14.Text & Chr(34)
        path_cheat = " -path_cheat " & Chr(34) & TextBox15.Text & Chr(34)
        path_palette = " -path_palette " & Chr(34) & TextBox16.Text & Chr(34)
    End Sub

    ''' <summary>
    ''' Kills every process with this name without asking; names are matched without the file
    ''' extension.
    ''' </summary>
    Sub chiudi_intro()
        For Each processo As Process In Process.GetProcessesByName("MedGui_intro")
            processo.Kill()
        Next processo
    End Sub

    Sub chiudi_mednafen()
        For Each processo As Process In Process.GetProcessesByName("mednafen")
            processo.Kill()
        Next processo
    End Sub

    ''' <summary>
    ''' Matches any process named MedGui, which can include the running one.
    ''' </summary>
    Sub chiudi_medgui()
        For Each processo As Process In Process.GetProcessesByName("MedGui")
            processo.Kill()
        Next processo
    End Sub

    ''' <summary>
    ''' Chooses the folder the file dialog opens in. With DefRom checked it is TextBox35, or the
    ''' program folder if that box is empty; otherwise it is the box for the current SY. An empty or
    ''' unmatched SY, such as "psx", keeps the previous personale.
    ''' </summary>
    Sub percorso()
        If DefRom.Checked And TextBox35.Text <> "" Then
            personale = TextBox35.Text
        ElseIf DefRom.Checked And TextBox35.Text = "" Then
            personale = cartella
        ElseIf SY.Text = "gb" Or SY.Text = "gba" Then
            personale = TextBox17.Text
        ElseIf SY.Text = "snes" Then
            personale = TextBox18.Text
        ElseIf SY.Text = "gg" Or SY.Text = "sms" Then
            personale = TextBox23.Text
        ElseIf SY.Text = "lynx" Then
            personale = TextBox19.Text
        ElseIf SY.Text = "ngp" Then
            personale = TextBox20.Text
        ElseIf SY.Text = "nes" Or SY.Text = "vb" Then
            personale = TextBox21.Text
        ElseIf SY.Text = "pce" Or SY.Text = "pcfx" Or SY.Text = "pce_fast" Then
            personale = TextBox22.Text
        ElseIf SY.Text = "md" Then
            personale = TextBox25.Text
        ElseIf SY.Text = "wswan" Then
            personale = TextBox24.Text
        End If

        ' Reset drops any earlier filter and directory before the new start folder is set;
        ' carica_rom sets its filter afterwards.
        OpenFileDialog1.Reset()
        OpenFileDialog1.InitialDirectory = personale
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Restores the window from the tray; Timer2 then watches for the emulator to exit.
        NotifyIcon1.Visible = False
        contr_stato()
        visualizza()
        Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Started by lancia_rom; on its first tick it stops and judges the launch only by whether a
    ''' mednafen process exists on this machine.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim mednafen As Process() = Process.GetProcessesByName("mednafen", My.Computer.Name)
        If mednafen.Length > 0 Then
            Timer1.Stop()
            Timer1.Enabled = False
            ' The window goes to the tray only with the minimize option on and fullscreen off.
            If GuiOpt.MAL.Checked = True And FUS.Checked = False Then
                contr_stato()
                nascondi()
                NotifyIcon1.Visible = True
            End If
            Timer1.Stop()
            Timer1.Enabled = False
        Else
            Timer1.Stop()
            Timer1.Enabled = False
            ' Cancel shows stdout.txt, through xdg-open or in ErLog's list depending on STLog; OK
            ' downloads the emulator archive again.
            mednew = MsgBox("This MedGui version is compatible only with Mednafen 0.9.XX or upper series." & vbNewLine & vbNewLine & "You have selected a incompatible rom or you have set a wrong option in the gui, press ABORT to see the log output or press OK to download last Mednafen version.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "Generic Error")
            If mednew = MsgBoxResult.Cancel Then
                If GuiOpt.STLog.Checked = True Then
                    ' Under Mono, Process.Start of a document fails (no shell execute): xdg-open opens it.
                    stdout = Chr(34) & IO.Path.Combine(cartella, "stdout.txt") & Chr(34)
                    Process.Start("xdg-open", stdout.Trim)
                ElseIf GuiOpt.STLog.Checked = False Then
                    Try
                        ErLog.Log.Items.Clear()
                        ' Lines are added until ReadLine returns Nothing; any error, a missing
                        ' file included, is shown as a message instead of the list.
                        Dim reader As New StreamReader(cartella & "\stdout.txt")
                        Dim line As String = reader.ReadLine()

                        Do While Not line Is Nothing
                            ErLog.Log.Items.Add(line)
                            line = reader.ReadLine()
                        Loop
                        reader.Close()
                        ErLog.ShowDialog()
                    Catch excpt As Exception
                        MessageBox.Show(excpt.Message)
                    End Try
                End If

                ' The game and system are cleared and the buggy image is shown on both windows.
                SY.Text = ""
                TextBox1.Text = ""
                PictureBox2.Image = My.Resources.buggy
                MedGuiSimple.PictureBox1.Image = PictureBox2.Image
                MedGuiSimple.TextBox1.Text = "Select a rom or cue game"
                MedGuiSimple.PictureBox1.Image = PictureBox2.Image

            ElseIf mednew = MsgBoxResult.Ok Then
                ver_internet()
                ' Without an "OK" status from ver_internet, the download is skipped.
                If vint <> "OK" Then MsgBox("You must connect to the internet to download Mednafen.", MsgBoxStyle.Exclamation, "Online service missing") : Exit Sub
                My.Computer.Network.DownloadFile("https://downloads.example/MedGui/mednafen.zip", cartella & "\temp\mednafen.zip", "USERNAME_PLACEHOLDER", "PASSWORD_PLACEHOLDER", True, 500, True)
                ' extract reads ZipFilePath and PathZipEx, so the archive in temp is unpacked
                ' straight into the program folder.
                ZipFilePath = cartella & "\temp\mednafen.zip"
                PathZipEx = cartella
                extract()
                MsgBox("Download successfull, Mednafen is up to date!!" & vbNewLine & "Try to launch again your game!!", vbInformation, "Generic message")
                cartemp = "temp"
                rim_temp()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Polls until no emulator process is left while the tray option is still on, then stops itself
    ''' and shows the window.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim mednafen As Process() = Process.GetProcessesByName("mednafen", My.Computer.Name)
        If mednafen.Length = 0 And GuiOpt.MAL.Checked = True Then
            Timer2.Stop()
            Timer2.Enabled = False
            NotifyIcon1.Visible = False
            visualizza()
        End If
    End Sub
    ''' <summary>
    ''' If either window is visible, it closes the simple view and kills every MedGui process;
    ''' FormClosing also calls it directly.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If MedGuiSimple.Visible = True Or Me.Visible = True Then
            MedGuiSimple.Close()
            chiudi_medgui()
        End If
    End Sub
    ''' <summary>
    ''' Hides the form that avvio showed for binding, then stops itself so it fires only once.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Me.Hide()
        Me.Visible = False
        Timer4.Stop()
        Timer4.Enabled = False
    End Sub


    ''' <summary>
    ''' Handles the component named in mancante. No closes both windows; Yes with test False
    ''' downloads it if the connection reports OK, and with test True does nothing further. Without
    ''' a connection, both windows close after a message.
    ''' </summary>
    Sub scarica()
        ver_internet()
        mex_err = MsgBox("Please put MedGui and/or SevenZipSharp.dll in the same folder of Mednafen.exe" & vbNewLine & vbNewLine & mancante & " is missing." & vbNewLine & "Would you download " & mancante & " (internet connection is required)?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Error Load message")
        If mex_err = MsgBoxResult.No Then
            MedGuiSimple.Close()
            Me.Close()
        ElseIf mex_err = MsgBoxResult.Yes And test = False Then
            If vint = "OK" Then
                If mancante = "SevenZipSharp.dll" Or mancante = "7z" Then

                    My.Computer.Network.DownloadFile("https://downloads.example/MedGui/SevenZipSharp.dll", cartella & "\SevenZipSharp.dll", "USERNAME_PLACEHOLDER", "PASSWORD_PLACEHOLDER", True, 500, True)
                    ' contr_os sets c_OS; "32" fetches 7z.dll and "64" fetches 7z64.dll, and any
                    ' other value fetches neither.
                    contr_os()
                    If c_OS = "32" Then
                        My.Computer.Network.DownloadFile("https://downloads.example/MedGui/7z.dll", cartella & "\7z.dll", "USERNAME_PLACEHOLDER", "PASSWORD_PLACEHOLDER", True, 500, True)
                    ElseIf c_OS = "64" Then
                        My.Computer.Network.DownloadFile("https://downloads.example/MedGui/7z64.dll", cartella & "\7z64.dll", "USERNAME_PLACEHOLDER", "PASSWORD_PLACEHOLDER", True, 500, True)
                    End If

                    MsgBox("Necessary compressed library download successfull!" & vbNewLine & "Please reboot MedGui!!", vbInformation, "Generic message")
                    MedGuiSimple.Close()
                    Me.Close()
                ElseIf mancante = "Mednafen.exe" Then
                    ' The emulator arrives as an archive in temp and is extracted over the program
                    ' folder.
                    My.Computer.Network.DownloadFile("https://downloads.example/MedGui/mednafen.zip", cartella & "\temp\mednafen.zip", "USERNAME_PLACEHOLDER", "PASSWORD_PLACEHOLDER", True, 500, True)
                    ZipFilePath = cartella & "\temp\mednafen.zip"
                    PathZipEx = cartella
                    extract()
                    MsgBox("Mednafen download successfull!" & vbNewLine & "Try to launch your game!!", vbInformation, "Generic message")
                    cartemp = "temp"
                    rim_temp()

                End If

            Else
                MsgBox("You must connect to the internet to download " & mancante & ".", MsgBoxStyle.Exclamation, "Online service missing")
                MedGuiSimple.Close()
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps TextBox1 and the CD fields in step with PCD. Turning CD mode on while both CD sources
    ''' are empty moves the file path into TextBox2 and sets SY to tpce. Turning it off with no file
    ''' clears both CD sources. Any other combination leaves the fields untouched.
    ''' </summary>
    Sub Load_CD()

        tipo_pce()
        If PCD.Checked = True And UNI.Text = "" And TextBox2.Text = "" Then
            TextBox2.Text = TextBox1.Text
            SY.Text = tpce
            TextBox1.Text = ""
            UNI.Focus()
        ElseIf PCD.Checked = False And TextBox1.Text = "" Then
            UNI.Text = ""
            TextBox2.Text = ""
            Button1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Copies each slider's value into its label; used at startup and after every scroll.
    ''' </summary>
    Sub barre()
        SCD.Text = TrackBar8.Value
        PSG.Text = TrackBar1.Value
        ADPC.Text = TrackBar2.Value
        CDDA.Text = TrackBar3.Value
        AUT.Text = TrackBar7.Value
        VOL.Text = TrackBar5.Value
        BUF.Text = TrackBar6.Value
        SCA.Text = TrackBar9.Value
        SPUq.Text = TrackBar4.Value
        L_BLU.Text = TrackBar10.Value
    End Sub
    ''' <summary>
    ''' Custom mode clears and disables RES and enables RX and RY. Preset mode fills an empty RES
    ''' with " 800X600 " and sets RX and RY to "0", which lancia_rom ignores because it splits RES
    ''' instead.
    ''' </summary>
    Sub resolution()
        If c_set.Checked = True Then
            RES.Enabled = False
            RES.Text = ""
            RX.Enabled = True
            RY.Enabled = True
            RX.Focus()
        Else
            c_set.Checked = False
            RES.Enabled = True
            If RES.Text = "" Then RES.Text = " 800X600 "
            RX.Text = "0"
            RY.Text = "0"
            RX.Enabled = False
            RY.Enabled = False
            RES.Focus()
        End If
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        siterom()
        richiamolink()
    End Sub

    ''' <summary>
    ''' Sets vint to the status text of a request to a fixed web page, "OK" for a normal reply. Any
    ''' failure leaves vint empty and only writes to the console; callers treat anything but "OK" as
    ''' offline.
    ''' </summary>
    Sub ver_internet()

        vint = ""
        Try
            Dim vpageRequest As System.Net.WebRequest = System.Net.WebRequest.Create("http://www.google.it")
            Dim vwebResponse As System.Net.HttpWebResponse = vpageRequest.GetResponse()
            vint = vwebResponse.StatusDescription
            vwebResponse.Close()
        Catch ex As System.Net.WebException
            Console.WriteLine(ex.Message)
            ' A protocol error still carries a response, and its code and text are logged.
            If ex.Status = System.Net.WebExceptionStatus.ProtocolError Then
                Console.WriteLine("Status Code : {0}", CType(ex.Response, System.Net.HttpWebResponse).StatusCode)
                Console.WriteLine("Status Description : {0}", CType(ex.Response, System.Net.HttpWebResponse).StatusDescription)
            End If
        Catch ex As System.Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Builds toolink from the chosen site name and the search text, escaped with
    ''' Uri.EscapeDataString, so a space becomes %20 and &amp; becomes %26; an unknown site name
    ''' leaves toolink unchanged.
    ''' </summary>
    Sub siterom()
        If WS.Text = "DOPEROMS" Then
            toolink = "http://www.doperoms.com/search.php?s=" & Uri.EscapeDataString(TextBox26.Text) & "&method=ROM"
        ElseIf WS.Text = "EMUPARADISE" Then
            toolink = "http://www.emuparadise.org/roms/search.php?query=" & Uri.EscapeDataString(TextBox26.Text)
        ElseIf WS.Text = "Frozen-Roms" Then
            toolink = "http://frozen-roms.in/?q=" & Uri.EscapeDataString(TextBox26.Text) & "&x=q&b=0"
        ElseIf WS.Text = "Planet Emu" Then
            toolink = "http://www.planetemu.net/?section=recherche&recherche=" & Uri.EscapeDataString(TextBox26.Text) & "&type=Tous%20les%20mots&rubrique=roms"
        ElseIf WS.Text = "Rom Find" Then
            toolink = "http://www.romfind.com/search.php?q=" & Uri.EscapeDataString(TextBox26.Text)
        ElseIf WS.Text = "ROM World" Then
            toolink = "http://www.rom-world.com/search/?q=" & Uri.EscapeDataString(TextBox26.Text) & "&submit"
        ElseIf WS.Text = "ROMULATION" Then
            toolink = "http://www.romulation.net/downloads/search/" & Uri.EscapeDataString(TextBox26.Text)
        ElseIf WS.Text = "SnesOrama" Then
            toolink = "http://snesorama.us/ROMS/?s=%2A&q=" & Uri.EscapeDataString(TextBox26.Text)
        ElseIf WS.Text = "Mednafen Bios" Then
            toolink = "http://downloads.example/MedGui/firmware.zip"
        End If
    End Sub

    ''' <summary>
    ''' Opens toolink with xdg-open only after ver_internet reports "OK".
    ''' </summary>
    Sub richiamolink()

        ver_internet()
        If vint = "OK" Then
            Process.Start("xdg-open", Chr(34) & toolink & Chr(34))
        Else
            MsgBox("You must connect to internet", vbExclamation, "Online service missing")
        End If

    End Sub

    Private Sub Forum_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        toolink = "http://forum.fobby.net/index.php?t=msg&goto=1501&"
        richiamolink()
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        toolink = "http://mednafen.sourceforge.net/"
        richiamolink()
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        toolink = "http://www.daemon-tools.cc/ita/home"
        richiamolink()
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        toolink = "http://www.bulkrenameutility.co.uk"
        richiamolink()
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        toolink = "http://notepad-plus.sourceforge.net/"
        richiamolink()
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        toolink = "http://www.romcenter.com/"
        richiamolink()
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        toolink = "http://www.logiqx.com/"
        richiamolink()
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        toolink = "http://www.necstasy.net/download/TocFixer101.rar"
        richiamolink()
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        toolink = "http://www.necstasy.net/download/TurboRipV100.rar"
        richiamolink()
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        toolink = "http://winlame.sourceforge.net/"
        richiamolink()
    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        toolink = "http://profile.example/artist"
        richiamolink()
    End Sub

    Private Sub TextBox26_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox26.KeyUp
        ' SuppressKeyPress keeps Enter from reaching the box once the search starts.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            siterom()
            richiamolink()
        End If
    End Sub

    ''' <summary>
    ''' Looks up a resource named after SY in upper case, e.g. "gba" becomes "GBA". An empty SY
    ''' shows the buggy image, and a name with no resource gives Nothing. The result is mirrored to
    ''' the simple view.
    ''' </summary>
    Sub ico_console()
        If SY.Text = "" Then
            PictureBox2.Image = My.Resources.buggy
        Else
            PictureBox2.Image = My.Resources.ResourceManager.GetObject(UCase(SY.Text))
        End If

        MedGuiSimple.PictureBox1.Image = PictureBox2.Image

    End Sub


    Private Sub Bios_Ena_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bios_Ena.Click

        bios()

        ' After the GBA option changes, the emulator is started minimized with only the GBA
        ' firmware switch.
        Shell(Chr(34) & cartella & eseguibile & Chr(34) & gba_bios, vbMinimizedFocus)
    End Sub


    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click

        ' Restores the sound defaults of 22050 Hz, volume 75, buffer 52, sound on and mono off.
        ' The labels are set by hand because changing Value in code does not raise Scroll, so
        ' barre would not run.
        SR.Text = "22050"
        TrackBar5.Value = 75
        VOL.Text = "75"
        TrackBar6.Value = 52
        BUF.Text = "52"
        ES.Checked = True
        FM.Checked = False
    End Sub

    ''' <summary>
    ''' Startup sequence. It records the program folder and executable names, then checks for the
    ''' archive library, a native 7z library and the emulator in that order, sending the first
    ''' missing one to scarica. With all present it binds the tabs, runs the emulator once, sets up
    ''' the CD, slider and resolution state, lists drive letters in UNI, and may open the simple
    ''' view.
    ''' </summary>
    Sub avvio()
        cartella = System.Windows.Forms.Application.StartupPath
        OpenFileDialog1.InitialDirectory = cartella
        eseguibile = "\mednafen.exe"
        intro = "\MedGui_intro.exe"
        If Dir(cartella & "\SevenZipSharp.dll", FileAttribute.Normal) = "" Then
            mancante = "SevenZipSharp.dll"
            scarica()
        ElseIf Dir(cartella & "\7z64.dll", FileAttribute.Normal) = "" And Dir(cartella & "\7z.dll", FileAttribute.Normal) = "" Then
            mancante = "7z"
            scarica()
        ElseIf Dir(cartella & eseguibile, FileAttribute.Normal) = "" Then
            mancante = "Mednafen.exe"
            scarica()
        Else
            ' With c_a True, the visible tab pass and Timer4 are skipped.
            If c_a = True Then

            Else
                ' Controls bind to My.Settings only once created: the window shows while each tab is
                ' selected, and Timer4 hides it again.
                Me.Show()
                TabControl1.SelectedTab = TabPage1
                TabControl1.SelectedTab = TabPage2
                TabControl1.SelectedTab = TabPage3
                TabControl1.SelectedTab = TabPage4
                TabControl1.SelectedTab = TabPage5
                TabControl1.SelectedTab = TabPage6
                TabControl1.SelectedTab = TabPage7
                TabControl1.SelectedTab = TabPage3
                Timer4.Start()
            End If
            TabControl1.SelectedTab = TabPage3

            ' Button42, which opens the server config, is disabled while standard.conf is absent.
            If Dir(cartella & "/standard.conf", FileAttribute.Normal) = "" Then
                Button42.Enabled = False
            End If
            ' bios and path must run before the Shell so its fragments are filled; the emulator
            ' then starts minimized with them and no game.
            bios()
            path()
            Shell(Chr(34) & cartella & eseguibile & Chr(34) & gba_bios & md_bios & psx_bios & rom_bios & cd_bios & path_snap & path_sav & path_state & path_movie & path_cheat & path_palette, vbMinimizedFocus)
            Load_CD()
            barre()
            resolution()
            Dim localcomputerhd As System.IO.DriveInfo() = IO.DriveInfo.GetDrives()
            For Each hd As IO.DriveInfo In localcomputerhd
                Try
                    ' Mid keeps the first two characters of each drive name, e.g. "D:\" becomes
                    ' "D:", which CUE and lancia_rom pass on as the game; any error while adding
                    ' one drive is ignored.
                    UNI.Items.Add(Mid(hd.Name.ToString(), 1, 2))
                Catch ex As Exception
                End Try
            Next

            If c_a = True Then

            ElseIf GuiOpt.SUL.Checked Then
                ' With c_a False and the startup option on, Button33 is clicked in code.
                Button33.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches to the simple view: hides this form, clears sw, checks PSC, sets AR to "C" and
    ''' restores the last game through Read_Last_Rom_Used.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click

        Me.Hide()
        sw = False
        MedGuiSimple.Visible = True
        MedGuiSimple.PSC.Focus()
        MedGuiSimple.PSC.Checked = True
        MedGuiSimple.AR.Text = "C"
        Read_Last_Rom_Used()
        If MedGuiSimple.Visible = True Then Snaps_pos() Else If Me.Visible = True Then Snaps_pos1()

    End Sub

End Class
