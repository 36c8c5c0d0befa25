' The buttons and option controls of the advanced window.
Public Class AvanzataTests
    <Fact>
    Public Sub Rom_launch_and_the_window_buttons_do_their_jobs()
        Programma.Esegui(Sub(p)
                             p.Avanzata()
                             Dim rom = p.ScriviRom("adv.nes")
                             p.Rispondi("Open", "Open", rom)
                             p.Adv.Button1.PerformClick()
                             Assert.Equal({rom, "adv"}, {p.Adv.TextBox1.Text, p.Simple.TextBox1.Text})
                             Assert.EndsWith(rom, p.Lancia(rom))
                             p.Rispondi("MedGui Options", "")
                             p.Adv.MGO.PerformClick()
                             p.Rispondi("Virtual or physical", "Cancel")
                             p.Adv.Button10.PerformClick()
                             p.Rispondi("About MedGui", "OK")
                             p.Adv.Button18.PerformClick()
                             Assert.Empty(p.Risposte)
                             p.Adv.Button47.PerformClick()
                             Assert.True(Global.MedGui.My.MyProject.Forms.F_Snaps.Visible)
                             IO.Directory.CreateDirectory(IO.Path.Combine(p.Cartella, "rom_temp"))
                             IO.File.Copy(rom, IO.Path.Combine(p.Cartella, "rom_temp", "adv.nes"), True)
                             p.Adv.Button46.PerformClick()
                             Assert.True(Global.MedGui.My.MyProject.Forms.RomSelector.Visible)
                         End Sub)
    End Sub

    <Fact>
    Public Sub A_file_dropped_on_the_rom_box_loads()
        Programma.Esegui(Sub(p)
                             p.Avanzata()
                             Dim rom = p.ScriviZeri("dropped.pce", 8192)
                             Dim dati As New DataObject(DataFormats.FileDrop, {rom})
                             GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.Adv.TextBox1, {New DragEventArgs(dati, 0, 0, 0, DragDropEffects.All, DragDropEffects.All)})
                             Assert.Equal({rom, "pce", "dropped"}, {p.Adv.TextBox1.Text, p.Adv.SY.Text, p.Simple.TextBox1.Text})
                         End Sub)
    End Sub

    <Fact>
    Public Sub A_chosen_folder_goes_to_its_box_and_to_mednafen_and_clear_empties_them()
        Programma.Esegui(Sub(p)
                             p.Avanzata()
                             Dim cartella = IO.Path.Combine(IO.Path.GetTempPath(), "medgui-tests", "states")
                             IO.Directory.CreateDirectory(cartella)
                             p.Adv.FolderBrowserDialog1.SelectedPath = cartella
                             p.Rispondi("Browse", "OK")
                             p.Adv.Button9.PerformClick()
                             Assert.Equal(cartella, p.Adv.TextBox11.Text)
                             Assert.Contains("-path_state " & cartella, p.Lancia(p.ScriviRom("paths.nes")))
                             Assert.Contains("filesys.path_state " & cartella, IO.File.ReadAllLines(IO.Path.Combine(p.Cartella, "mednafen.cfg")))
                             p.Adv.Button19.PerformClick()
                             Assert.Equal("", p.Adv.TextBox11.Text)
                             Assert.Equal(" -path_state """"", Global.MedGui.Module1.path_state)
                         End Sub)
    End Sub

    <Fact>
    Public Sub The_rom_dialog_opens_in_the_systems_rom_folder()
        Programma.Esegui(Sub(p)
                             p.Avanzata()
                             Dim cartella = IO.Path.GetDirectoryName(p.ScriviRom("folder.nes"))
                             p.Adv.SY.Text = "nes"
                             p.Adv.TabControl1.SelectedTab = p.Adv.TabPage4
                             Programma.Clicca(p.Adv.DefRom)
                             p.Adv.FolderBrowserDialog1.SelectedPath = cartella
                             p.Rispondi("Browse", "OK")
                             p.Adv.Button24.PerformClick()
                             Assert.Equal(cartella, p.Adv.TextBox21.Text)
                             p.Rispondi("Open", "Cancel")
                             p.Adv.Button1.PerformClick()
                             Assert.True(p.Visti.Last().Contains("DirComboBox=" & IO.Path.GetFileName(cartella)), p.Visti.Last())
                         End Sub)
    End Sub

    <Fact>
    Public Sub The_option_controls_update_what_they_name()
        Programma.Esegui(Sub(p)
                             p.Avanzata()
                             p.Adv.TrackBar5.Value = 120
                             GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.Adv.TrackBar5, {EventArgs.Empty})
                             Assert.Equal("120", p.Adv.VOL.Text)
                             Programma.Clicca(p.Adv.c_set)
                             Assert.True(p.Adv.RX.Enabled And Not p.Adv.RES.Enabled)
                             Programma.Clicca(p.Adv.FUS)
                             Assert.Equal(p.Adv.FUS.Checked, p.Simple.FULS.Checked)
                             p.Adv.SY.Text = "pce"
                             p.Adv.TabControl1.SelectedTab = p.Adv.TabPage1
                             Programma.Clicca(p.Adv.PEF)
                             Assert.Equal({"pce_fast", " -pce_fast.cdbios """""}, {p.Adv.SY.Text, Global.MedGui.Module1.cd_bios})
                             p.Adv.TextBox1.Text = "/games/disc.cue"
                             Programma.Clicca(p.Adv.PCD)
                             Assert.Equal({"/games/disc.cue", ""}, {p.Adv.TextBox2.Text, p.Adv.TextBox1.Text})
                             GetType(Control).GetMethod("OnMouseEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.Adv.PictureBox2, {EventArgs.Empty})
                             Assert.Equal("Emulate PC Engine (fast) system", p.Adv.ToolTip1.GetToolTip(p.Adv.PictureBox2))
                         End Sub)
    End Sub

    <Fact>
    Public Sub Next_console_reaches_the_last_one_and_both_icons_follow()
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             For i = 1 To 20
                                 p.Simple.Button8.PerformClick()
                             Next
                             Assert.Equal("wswan", p.Adv.SY.Text)
                             Dim icona = Programma.Impronta(Global.MedGui.My.Resources.WSWAN)
                             Assert.Equal({icona, icona}, {Programma.Impronta(p.Simple.PictureBox1.Image), Programma.Impronta(p.Adv.PictureBox2.Image)})
                         End Sub)
    End Sub

    <Fact>
    Public Sub Closing_the_advanced_window_ends_the_program()
        Programma.Esegui(Sub(p)
                             p.Avanzata()
                             Dim semplice = p.Simple
                             p.Adv.Close()
                             Assert.True(semplice.IsDisposed)
                         End Sub)
    End Sub
End Class
