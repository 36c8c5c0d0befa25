Partial Public Class MedGui
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a game into the form. Unless dand is set, it asks for a file in the folder percorso
    ''' picks. Archives are unpacked into rom_temp; a single extracted file is used directly,
    ''' otherwise RomSelector is left open and loading stops. The extension then chooses SY, and a
    ''' cue image is routed to the CD fields.
    ''' </summary>
    Sub carica_rom()
        ' With dand True the dialog is skipped, so TextBox1 and est_rom must already hold the game
        ' path and its lower-case extension.
        If dand = False Then
            percorso()
            OpenFileDialog1.Filter = "Rom, archive or cue file|*.nes;*.fds;*.unf;*.gb;*.gbc;*.gba;*.gg;*.sms;*.lnx;*.md;*.gen;*.smd;*.bin;*.ngp;*.ngc;*.pce;*.sgx;*.smc;*.sfc;*.vb;*.vboy;*.ws;*.wsc;*.zip;*.7z;*.rar;*.cue|All files|*.*"
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
                ' Cancel clears the simple view's title but leaves the previous game fields as
                ' they were.
                MedGuiSimple.TextBox1.Text = ""
                Exit Sub
            End If
            ' Any archive chooser left open by an earlier load is closed once a new file is
            ' picked.
            RomSelector.Close()
            TextBox1.Text = OpenFileDialog1.FileName
            ' Lower-cased so that ".ZIP" and ".zip" reach the same Case below.
            est_rom = LCase(IO.Path.GetExtension(TextBox1.Text))
        End If

        If est_rom = ".7z" Or est_rom = ".rar" Or est_rom = ".zip" Then
            pulisci_rom()
            ZipFilePath = TextBox1.Text
            ' extract reads ZipFilePath and PathZipEx, so both are set before the call.
            PathZipEx = cartella & "\rom_temp"
            IO.Directory.CreateDirectory(PathZipEx)
            extract()
            ' Every file in rom_temp is counted; zero files or more than one hand the choice to
            ' RomSelector and end here, before SY or the CD fields change.
            Dim estratti As String() = IO.Directory.GetFiles(PathZipEx)
            If estratti.Length <> 1 Then
                RomSelector.Show()
                ' Snaps_pos is used while the simple view is visible, Snaps_pos1 otherwise.
                If MedGuiSimple.Visible Then Snaps_pos() Else Snaps_pos1()
                Exit Sub
            End If
            ' The single extracted file replaces the archive path, and its own extension drives
            ' the system choice below.
            TextBox1.Text = estratti(0)
            est_rom = LCase(IO.Path.GetExtension(TextBox1.Text))
        End If

        ' Extensions not listed, ".cue" included, leave SY as it was, so a cue image keeps the
        ' system chosen before; ".bin" is always taken as "md".
        Select Case est_rom
            Case ".gb", ".gbc" : SY.Text = "gb"
            Case ".gba" : SY.Text = "gba"
            Case ".gg" : SY.Text = "gg"
            Case ".lnx" : SY.Text = "lynx"
            Case ".md", ".gen", ".smd", ".bin" : SY.Text = "md"
            Case ".nes", ".fds", ".unf" : SY.Text = "nes"
            Case ".ngp", ".ngc" : SY.Text = "ngp"
            ' Both extensions take whatever tipo_pce stores in tpce instead of a fixed name.
            Case ".pce", ".sgx"
                tipo_pce()
                SY.Text = tpce
            Case ".sms" : SY.Text = "sms"
            Case ".smc", ".sfc" : SY.Text = "snes"
            Case ".vb", ".vboy" : SY.Text = "vb"
            Case ".ws", ".wsc" : SY.Text = "wswan"
        End Select

        ' Both CD sources are cleared first, so only a ".cue" file turns CD mode back on.
        UNI.Text = ""
        TextBox2.Text = ""
        PCD.Checked = (est_rom = ".cue")
        MedGuiSimple.TextBox1.Text = IO.Path.GetFileNameWithoutExtension(TextBox1.Text)
        ' For these three systems the cue path moves straight to TextBox2. Otherwise Load_CD
        ' decides; since UNI and TextBox2 were just cleared, a cue then also moves to TextBox2 and
        ' SY becomes tpce, e.g. a .cue loaded while SY is "gb" ends with SY = tpce.
        If PCD.Checked And (SY.Text = "psx" Or SY.Text = "pcfx" Or SY.Text = "md") Then
            TextBox2.Text = TextBox1.Text
            TextBox1.Text = ""
        Else
            Load_CD()
        End If
        ico_console()
    End Sub

    ''' <summary>
    ''' Maps a check box to the "1"/"0" values the command-line switches take.
    ''' </summary>
    Function attivo(ByVal casella As CheckBox) As String
        If casella.Checked Then Return "1" Else Return "0"
    End Function

    ''' <summary>
    ''' Builds one command line from the form's controls and starts the emulator with it: shared
    ''' video and sound switches, per-system switches prefixed with SY, optional recording and
    ''' netplay, custom text, and finally the quoted game path. Timer1 then checks whether the
    ''' emulator process appeared.
    ''' </summary>
    Sub lancia_rom()
        ' While the simple view's lock shows red, every running mednafen process is killed before
        ' the new launch.
        If MedGuiSimple.lock.BackColor = Color.Red Then chiudi_mednafen()
        ' bios and path refresh the firmware and path_* fragments appended below; without them the
        ' command would carry values from an earlier call.
        bios()
        path()
        Dim s As String = SY.Text
        ' Every fragment starts with a space, so plain concatenation yields e.g. " -force_module
        ' gba -video.fs 0 ..."; the path_* fragments already carry their own leading space and
        ' quotes.
        Dim opzioni As String = " -force_module " & s & " -video.fs " & attivo(FUS) & " -video.glvsync " & attivo(VS) &
            " -video.frameskip " & attivo(FRS) & " -autosave " & attivo(EAS) & " -video.driver " & LCase(V_DR.Text) &
            " -sound " & attivo(ES) & " -sound.rate " & SR.Text & " -sound.volume " & TrackBar5.Value &
            " -sound.buffer_time " & TrackBar6.Value & " -input.autofirefreq " & TrackBar7.Value & path_snap & path_sav & path_state & path_movie & path_cheat & path_palette

        ' RX and RY are used only when c_set is checked. Otherwise RES such as " 800X600 " is
        ' trimmed, upper-cased and split on X into "800" and "600", and "Desktop" becomes 0 by 0.
        Dim xres As String = RX.Text, yres As String = RY.Text
        If c_set.Checked = False Then
            If RES.Text = "Desktop" Then
                xres = "0"
                yres = "0"
            Else
                xres = Split(UCase(RES.Text.Trim), "X")(0)
                yres = Split(UCase(RES.Text.Trim), "X")(1)
            End If
        End If
        ' Per-system video switches take SY as prefix, e.g. s = "snes" gives " -snes.xres 800
        ' -snes.yres 600"; tblur and tblur.accum both follow BLU.
        opzioni &= " -" & s & ".xres " & xres & " -" & s & ".yres " & yres & " -" & s & ".stretch " & STR.Text &
            " -" & s & ".videoip " & ComboBox25.Text & " -" & s & ".tblur " & attivo(BLU) & " -" & s & ".tblur.accum " & attivo(BLU) &
            " -" & s & ".tblur.accum.amount " & TrackBar10.Value & " -" & s & ".special " & FIL.Text.Trim &
            " -" & s & ".shader " & LCase(SHA.Text) & " -" & s & ".scanlines " & TrackBar9.Value &
            " -" & s & ".xscale " & XA.Text & " -" & s & ".yscale " & YA.Text &
            " -" & s & ".xscalefs " & XAF.Text & " -" & s & ".yscalefs " & YAF.Text
        ' The force-mono switch is sent for every system except nes.
        If s <> "nes" Then opzioni &= " -" & s & ".forcemono " & attivo(FM)

        ' Only the branch matching SY adds switches; systems with no branch, such as gg or sms,
        ' get only the shared ones.
        Select Case s
            Case "pce", "pce_fast"
                opzioni &= cd_bios & " -" & s & ".nospritelimit " & attivo(PC_DSL) & " -" & s & ".forcesgx " & attivo(FSG) &
                    " -" & s & ".arcadecard " & attivo(EAC) & " -" & s & ".cdpsgvolume " & TrackBar1.Value &
                    " -" & s & ".adpcmvolume " & TrackBar2.Value & " -" & s & ".cddavolume " & TrackBar3.Value &
                    " -" & s & ".input.port1 " & dev1.Text & " -" & s & ".input.port2 " & dev2.Text
                ' pce_fast gets the ADPCM and CD speed switches, pce gets the multitap switch
                ' instead.
                If s = "pce_fast" Then
                    opzioni &= " -pce_fast.adpcmlp " & attivo(ADP) & " -pce_fast.cdspeed " & TrackBar8.Value
                Else
                    opzioni &= " -pce.input.multitap " & attivo(CheckBox2)
                End If
            Case "pcfx"
                opzioni &= rom_bios
            Case "gb"
                opzioni &= " -gb.system_type " & ComboBox24.Text
            Case "gba"
                opzioni &= gba_bios
            Case "nes"
                opzioni &= " -nes.correct_aspect " & attivo(NAR) & " -nes.gg " & attivo(EGG) & " -nes.ggrom " & Chr(34) & TextBox27.Text & Chr(34) &
                    " -nes.n106bs " & attivo(N106) & " -nes.no8lim " & attivo(N_DSL) & " -nes.pal " & attivo(C_PAL) &
                    " -nes.input.port1 " & ComboBox6.Text & " -nes.input.port2 " & ComboBox7.Text & " -nes.input.fcexp " & ComboBox8.Text
            Case "vb"
                opzioni &= " -vb.3dmode " & D_Mode.Text & " -vb.3dreverse " & attivo(D_REV) & " -vb.disable_parallax " & attivo(PAR)
                ' With the preset box checked, red_blue is sent and both colour labels are
                ' ignored. Otherwise each colour goes out as six hex digits: Color.FromArgb(255,
                ' 186, 0) masked with &HFFFFFF is &HFFBA00, sent as "0xFFBA00"; pure blue gives
                ' "FF", padded to "0000FF".
                If V_PRES.Checked Then
                    opzioni &= " -vb.anaglyph.preset red_blue"
                Else
                    opzioni &= " -vb.anaglyph.preset disabled -vb.anaglyph.lcolor 0x" & Hex(Label66.BackColor.ToArgb And &HFFFFFF).PadLeft(6, "0"c) &
                        " -vb.anaglyph.rcolor 0x" & Hex(Label80.BackColor.ToArgb And &HFFFFFF).PadLeft(6, "0"c)
                End If
            Case "wswan"
                ' The name is quoted so a name with spaces stays one argument.
                opzioni &= " -wswan.name " & Chr(34) & TextBox8.Text & Chr(34) & " -wswan.byear " & ComboBox5.Text &
                    " -wswan.bmonth " & ComboBox4.Text & " -wswan.bday " & ComboBox3.Text & " -wswan.blood " & ComboBox21.Text &
                    " -wswan.sex " & IIf(WSF.Checked, "female", "male") & " -wswan.input.builtin " & IIf(REDw.Checked, "gamepadraa", "gamepad")
            Case "lynx"
                opzioni &= " -lynx.lowpass " & attivo(LLP) & " -lynx.rotateinput " & attivo(RED)
            Case "ngp"
                opzioni &= " -ngp.language " & IIf(NGJ.Checked, "japanese", "english")
            Case "psx"
                ' Region autodetect is the inverse of CheckBox6: checked sends 0.
                opzioni &= psx_bios & " -psx.spu.resamp_quality " & TrackBar4.Value &
                    " -psx.input.port1 " & ComboBox18.Text & " -psx.input.port2 " & ComboBox19.Text &
                    " -psx.input.pport1.multitap " & attivo(CheckBox4) & " -psx.input.pport2.multitap " & attivo(CheckBox5) &
                    " -psx.region_autodetect " & IIf(CheckBox6.Checked, "0", "1") & " -psx.region_default " & ComboBox23.Text
            Case "snes"
                opzioni &= " -snes.correct_aspect " & attivo(SAR) & " -snes.input.port1.multitap " & attivo(EMTSN1) &
                    " -snes.input.port2.multitap " & attivo(EMTSN2) & " -snes.input.port1 " & ComboBox16.Text & " -snes.input.port2 " & ComboBox17.Text
            Case "md"
                opzioni &= md_bios & " -md.region " & MRG.Text & " -md.correct_aspect " & attivo(MAR) &
                    " -md.input.port1 " & ComboBox14.Text & " -md.input.port2 " & ComboBox15.Text
        End Select

        ' Recording paths are quoted so folders with spaces survive as one argument.
        If MOV.Checked Then opzioni &= " -qtrecord " & Chr(34) & TextBox34.Text & Chr(34) & " -qtrecord.vcodec " & vcodec.Text
        If SND.Checked Then opzioni &= " -soundrecord " & Chr(34) & TextBox31.Text & Chr(34)
        ' A non-empty host turns netplay on with -connect; nick and password are quoted, and the
        ' console font is 5x7 when netsf is checked, else 9x18.
        If host.Text <> "" Then
            opzioni &= " -connect -netplay.host " & Chr(34) & host.Text & Chr(34) & " -netplay.port " & port.Text &
                " -netplay.nick " & Chr(34) & netnick.Text & Chr(34) & " -netplay.password " & Chr(34) & netpass.Text & Chr(34) &
                " -netplay.localplayers " & netplayer.Text & " -netplay.console.font " & IIf(netsf.Checked, "5x7", "9x18")
        End If
        ' Custom text is appended verbatim as the last option, just before the game path.
        If Custom.Text <> "" Then opzioni &= " " & Custom.Text

        ' Game path priority: in CD mode a drive in UNI wins, then the cue in TextBox2; outside CD
        ' mode the file in TextBox1 is used.
        Dim rom As String = TextBox1.Text
        If PCD.Checked And UNI.Text <> "" Then
            rom = UNI.Text
        ElseIf PCD.Checked Then
            rom = TextBox2.Text
        End If
        ' cartella & eseguibile is the executable path set by avvio; Shell returns without
        ' waiting, and Timer1 then looks for the process.
        Shell(Chr(34) & cartella & eseguibile & Chr(34) & opzioni & " " & Chr(34) & rom & Chr(34), AppWinStyle.NormalFocus)
        Timer1.Start()
    End Sub

    Sub avvia_help()
        ' Tries SY's html page in the Documentation folder beside the program first, then the same
        ' name under the system doc folder.
        Dim pagina As String = IO.Path.Combine(cartella, "Documentation", SY.Text & ".html")
        If Not IO.File.Exists(pagina) Then pagina = "/usr/share/doc/mednafen/" & SY.Text & ".html"
        Process.Start("xdg-open", Chr(34) & pagina & Chr(34))
    End Sub

    Sub avvia_about()
        MsgBox("MedGui " & Versione.Text & vbNewLine & "A front end for the Mednafen multi-system emulator", MsgBoxStyle.Information, "About MedGui")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' dand is cleared so carica_rom shows the file dialog.
        dand = False
        carica_rom()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        lancia_rom()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        avvia_help()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        avvia_about()
    End Sub

    Private Sub MGO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MGO.Click
        GuiOpt.ShowDialog()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' Dir on the folder returns "" when it is missing or holds no files, and both cases are
        ' reported as unavailable; otherwise the button toggles RomSelector.
        If Dir(cartella + "\rom_temp\") = "" Then
            MsgBox("No rom_temp folder avaiable", MsgBoxStyle.Information)
        ElseIf RomSelector.Visible = False Then
            RomSelector.Show()
            Snaps_pos1()
        Else
            RomSelector.Close()
        End If
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        If F_Snaps.Visible = False Then
            F_Snaps.Show()
            Snaps_pos1()
            S_Snaps()
        Else
            F_Snaps.Close()
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        CUE.ShowDialog()
    End Sub

    Private Sub TextBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox1.DragEnter
        ' Dropping onto the path box reuses the simple view's drop handlers.
        MedGuiSimple.Button1_DragEnter(sender, e)
    End Sub

    Private Sub TextBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox1.DragDrop
        MedGuiSimple.Button1_DragDrop(sender, e)
    End Sub

    Private Sub Path_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click, Button9.Click, Button14.Click, Button15.Click, Button16.Click
        ' One handler serves five buttons: the dictionary maps the clicked button (sender) to the
        ' text box it fills. path() then rebuilds the path_* switches, even when the dialog is
        ' cancelled.
        Dim caselle As New Dictionary(Of Object, TextBox) From {{Button12, TextBox13}, {Button9, TextBox11}, {Button14, TextBox14}, {Button15, TextBox15}, {Button16, TextBox16}}
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then caselle(sender).Text = FolderBrowserDialog1.SelectedPath
        path()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Clearing all six boxes makes path() emit each switch with empty quotes, e.g. `
        ' -path_snap ""`.
        For Each casella As TextBox In {TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16}
            casella.Text = ""
        Next
        path()
    End Sub

    Private Sub PathRom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button43.Click
        ' Same sender-to-box lookup for the per-system ROM folders that percorso reads; no launch
        ' switch uses these, so path() is not called.
        Dim caselle As New Dictionary(Of Object, TextBox) From {{Button20, TextBox17}, {Button21, TextBox18}, {Button22, TextBox19}, {Button23, TextBox20}, {Button24, TextBox21}, {Button43, TextBox35}}
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then caselle(sender).Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub TrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll, TrackBar2.Scroll, TrackBar3.Scroll, TrackBar4.Scroll, TrackBar5.Scroll, TrackBar6.Scroll, TrackBar7.Scroll, TrackBar8.Scroll, TrackBar9.Scroll, TrackBar10.Scroll
        ' Any slider refreshes every value label through barre.
        barre()
    End Sub

    Private Sub c_set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_set.Click
        resolution()
    End Sub

    Private Sub FUS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FUS.Click, FRS.Click, DefRom.Click
        stato_ceck_normal()
    End Sub

    Private Sub PCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCD.Click
        Load_CD()
    End Sub

    Private Sub PEF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PEF.Click
        ' tpce is recomputed, but SY changes only if it already is "pce" or "pce_fast"; bios then
        ' rebuilds cd_bios with the prefix PEF selects.
        tipo_pce()
        If SY.Text = "pce" Or SY.Text = "pce_fast" Then SY.Text = tpce
        bios()
    End Sub

    Private Sub PictureBox2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        ' conemu fills c_emulate, which the tooltip text uses.
        conemu()
        ToolTip1.SetToolTip(PictureBox2, "Emulate " + c_emulate + " system")
    End Sub

    Private Sub SY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SY.TextChanged
        ico_console()
    End Sub

    Private Sub MedGui_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Settings are saved only while the form is visible; Timer3_Tick then closes the simple
        ' view and kills every MedGui process.
        If Me.Visible = True Then
            My.Settings.Save()
            Timer3_Tick(sender, e)
        End If
    End Sub

    Private Sub Bios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button4.Click, Button11.Click, Button34.Click, Button45.Click
        ' Same sender lookup for the five firmware boxes. After bios() rebuilds the fragments, the
        ' emulator starts minimized with just the firmware switches and no game.
        Dim caselle As New Dictionary(Of Object, TextBox) From {{Button3, TextBox3}, {Button4, TextBox4}, {Button11, TextBox9}, {Button34, TextBox30}, {Button45, TextBox28}}
        OpenFileDialog1.Filter = "BIOS|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then caselle(sender).Text = OpenFileDialog1.FileName
        bios()
        Shell(Chr(34) & cartella & eseguibile & Chr(34) & gba_bios & md_bios & psx_bios & rom_bios & cd_bios, vbMinimizedFocus)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenFileDialog1.Filter = "CD image (*.cue)|*.cue"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Setting Checked in code does not raise PCD's Click handler, so Load_CD is not run
            ' here; lancia_rom will pass TextBox2 unless UNI holds a drive.
            TextBox2.Text = OpenFileDialog1.FileName
            PCD.Checked = True
        End If
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        OpenFileDialog1.Filter = "Game Genie rom|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBox27.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then Label66.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then Label80.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' Restores the two anaglyph colours that lancia_rom sends while the preset box is off.
        Label66.BackColor = Color.FromArgb(255, 186, 0)
        Label80.BackColor = Color.FromArgb(0, 186, 255)
    End Sub

    ' Under Mono a box on the Filter tab does not follow its twin beneath it, bound to the same setting, and
    ' launch reads the twin: each copies the other.
    Private Sub Gemelli_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged, SHA.TextChanged, ComboBox2.TextChanged, FIL.TextChanged, ComboBox10.TextChanged, YAF.TextChanged, ComboBox11.TextChanged, XAF.TextChanged, ComboBox12.TextChanged, YA.TextChanged, ComboBox13.TextChanged, XA.TextChanged
        ' Each pair appears in both directions, so a change in either box is copied to the other.
        ' Only the twelve boxes listed in Handles can raise this handler, and each one is a key
        ' here.
        Dim gemelli As New Dictionary(Of Object, ComboBox) From {{ComboBox1, SHA}, {SHA, ComboBox1}, {ComboBox2, FIL}, {FIL, ComboBox2}, {ComboBox10, YAF}, {YAF, ComboBox10}, {ComboBox11, XAF}, {XAF, ComboBox11}, {ComboBox12, YA}, {YA, ComboBox12}, {ComboBox13, XA}, {XA, ComboBox13}}
        gemelli(sender).Text = sender.Text
    End Sub

    Private Sub V_PRES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V_PRES.Click
        ' The colour pickers stay usable only while the preset is off, the only case in which
        ' lancia_rom reads the colours.
        Button35.Enabled = Not V_PRES.Checked
        Button36.Enabled = Not V_PRES.Checked
    End Sub
End Class
