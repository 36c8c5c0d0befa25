' Start, choosing a rom, launching mednafen, and the windows around the launch.
Public Class LancioTests
    <Fact>
    Public Sub Start_shows_the_simple_window_and_switches_to_the_advanced_one_and_back()
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             Assert.Empty(p.Visti)
                             Assert.Equal("Select a rom or cue game", p.Simple.TextBox1.Text)
                             Assert.Equal(Programma.Impronta(Global.MedGui.My.Resources.NES), Programma.Impronta(p.Simple.PictureBox1.Image))
                             Assert.True(p.Simple.ClientRectangle.Contains(p.Simple.Button3.Bounds) And Not p.Simple.ClientRectangle.Contains(p.Simple.Button4.Bounds))
                             p.Simple.Button3.PerformClick()
                             Assert.True(p.Simple.ClientRectangle.Contains(p.Simple.Button4.Bounds) And p.Simple.ClientRectangle.Contains(p.Simple.GroupBox1.Bounds))
                             Global.MedGui.My.MyProject.Forms.GuiOpt.DSS.Checked = True
                             p.Simple.Button3.PerformClick()
                             Assert.True(p.Simple.ClientRectangle.Contains(p.Simple.Button3.Bounds) And Not p.Simple.ClientRectangle.Contains(p.Simple.Button4.Bounds))
                             Programma.Clicca(p.Simple, "OnDoubleClick")
                             Assert.True(p.Simple.ClientRectangle.Contains(p.Simple.GroupBox1.Bounds))
                             p.Simple.Button4.PerformClick()
                             Assert.True(p.Adv.Visible And Not p.Simple.Visible)
                             Assert.Equal(7, p.Adv.TabControl1.TabCount)
                             p.Adv.Button32.PerformClick()
                             Assert.True(p.Simple.Visible And Not p.Adv.Visible)
                         End Sub)
    End Sub

    <Fact>
    Public Sub The_rom_dialog_loads_the_rom_and_cancel_clears_the_title()
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             Dim rom = p.ScriviRom("chosen.nes")
                             p.Adv.SY.Text = "pce"
                             p.Rispondi("Open", "Open", rom)
                             p.Simple.Button1.PerformClick()
                             Assert.Equal({"chosen", "nes", rom}, {p.Simple.TextBox1.Text, p.Adv.SY.Text, p.Adv.TextBox1.Text})
                             Assert.Equal(Programma.Impronta(Global.MedGui.My.Resources.NES), Programma.Impronta(p.Simple.PictureBox1.Image))
                             p.Rispondi("Open", "Cancel")
                             p.Simple.Button1.PerformClick()
                             Assert.Equal({"Select a rom or cue game", ""}, {p.Simple.TextBox1.Text, p.Adv.SY.Text})
                         End Sub)
    End Sub

    <Fact>
    Public Sub A_zip_of_one_rom_sets_its_system_and_a_dropped_zip_of_two_opens_the_temp_list_where_the_chosen_one_launches()
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             Dim uno = p.ScriviRom("one.nes"), due = p.ScriviRom("two.nes")
                             Dim cartella = IO.Path.GetDirectoryName(uno)
                             For Each archivio In {"pocket.zip", "pair.zip"}
                                 IO.File.Delete(IO.Path.Combine(cartella, archivio))
                             Next
                             Process.Start("7z", "a """ & IO.Path.Combine(cartella, "pocket.zip") & """ """ & p.ScriviZeri("pocket.gb", 32768) & """").WaitForExit()
                             Process.Start("7z", "a """ & IO.Path.Combine(cartella, "pair.zip") & """ """ & uno & """ """ & due & """").WaitForExit()
                             p.Rispondi("Open", "Open", IO.Path.Combine(cartella, "pocket.zip"))
                             p.Simple.Button1.PerformClick()
                             Assert.Equal({"gb", "pocket"}, {p.Adv.SY.Text, p.Simple.TextBox1.Text})
                             p.Simple.Button1_DragDrop(p.Simple.Button1, New DragEventArgs(New DataObject(DataFormats.FileDrop, {IO.Path.Combine(cartella, "pair.zip")}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
                             Dim lista = Global.MedGui.My.MyProject.Forms.RomSelector
                             Assert.True(lista.Visible)
                             Assert.Equal({"one.nes", "two.nes"}, lista.ListBox1.Items.Cast(Of String).OrderBy(Function(x) x))
                             lista.ListBox1.SelectedItem = "two.nes"
                             lista.GetType().GetMethod("ListBox1_DoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lista, {lista.ListBox1, EventArgs.Empty})
                             Dim scelta = IO.Path.Combine(p.Cartella, "rom_temp", "two.nes")
                             Assert.Equal({scelta, "two", "nes"}, {p.Adv.TextBox1.Text, p.Simple.TextBox1.Text, p.Adv.SY.Text})
                             p.Simple.Button2.PerformClick()
                             Assert.True(Programma.Attendi(Function() Programma.Mednafen().Any(Function(a) a.Last() = scelta), 10), "mednafen did not start")
                         End Sub)
    End Sub

    <Fact>
    Public Sub Launch_starts_mednafen_on_the_dropped_rom_with_the_preset()
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             Dim rom = p.ScriviRom("game.nes")
                             p.Simple.Button1_DragDrop(p.Simple.Button1, New DragEventArgs(New DataObject(DataFormats.FileDrop, {rom}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
                             Assert.Equal({"game", "nes"}, {p.Simple.TextBox1.Text, p.Adv.SY.Text})
                             p.Simple.PSM.Checked = True
                             p.Simple.AR.Text = "3"
                             p.Simple.Button2.PerformClick()
                             Assert.True(Programma.Attendi(Function() Programma.Mednafen().Count > 0, 10), "mednafen did not start")
                             Dim args = String.Join(" ", Programma.Mednafen().Single())
                             Assert.Contains("-force_module nes", args)
                             Assert.Contains("-sound.rate 44100", args)
                             Assert.Contains("-nes.xres 800 -nes.yres 600", args)
                             Assert.Contains("-nes.xscale 3", args)
                             Assert.EndsWith(rom, args)
                             Programma.Attendi(Function() False, 1)
                             Assert.Empty(p.Visti)
                         End Sub)
    End Sub

    <Fact>
    Public Sub Minimize_at_launch_hides_the_window_until_mednafen_ends()
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             Global.MedGui.My.MyProject.Forms.GuiOpt.MAL.Checked = True
                             p.Adv.TextBox1.Text = p.ScriviRom("tray.nes")
                             p.Simple.Button2.PerformClick()
                             Assert.True(Programma.Attendi(Function() Not p.Simple.Visible And p.Adv.NotifyIcon1.Visible, 10), "the window did not go to the tray")
                             Programma.ChiudiMednafen()
                             Assert.True(Programma.Attendi(Function() p.Simple.Visible And Not p.Adv.NotifyIcon1.Visible, 10), "the window did not come back")
                         End Sub)
    End Sub

    <Fact>
    Public Sub A_refused_launch_shows_the_error_and_then_the_log_in_its_window_or_the_text_editor()
        Programma.Esegui(Sub(p)
                             Dim aperti = Programma.Browser()
                             p.Avvia()
                             p.Adv.TextBox1.Text = p.ScriviRom("refused.nes")
                             p.Adv.Custom.Text = "-no.such.setting 1"
                             p.Rispondi("Generic Error", "Cancel")
                             p.Rispondi("Mednafen log", "")
                             p.Adv.lancia_rom()
                             Assert.True(Programma.Attendi(Function() p.Risposte.Count = 0, 10), String.Join("|", p.Visti))
                             Assert.Contains("Unrecognized argument: -no.such.setting", Global.MedGui.My.MyProject.Forms.ErLog.Log.Items.Cast(Of String).Last())
                             Assert.Equal("Select a rom or cue game", p.Simple.TextBox1.Text)
                             Global.MedGui.My.MyProject.Forms.GuiOpt.STLog.Checked = True
                             p.Adv.TextBox1.Text = p.ScriviRom("refused.nes")
                             p.Rispondi("Generic Error", "Cancel")
                             p.Adv.lancia_rom()
                             Assert.True(Programma.Attendi(Function() p.Adv.TextBox1.Text = "", 10), String.Join("|", p.Visti))
                             Assert.True(Programma.Attendi(Function() IO.File.ReadAllText(aperti) <> "", 5))
                             Assert.Equal(IO.Path.Combine(p.Cartella, "stdout.txt"), IO.File.ReadAllText(aperti).Trim())
                         End Sub)
    End Sub

    <Fact>
    Public Sub Help_opens_the_systems_page_and_about_shows_the_version()
        Programma.Esegui(Sub(p)
                             Dim aperti = Programma.Browser()
                             p.Avvia()
                             p.Adv.SY.Text = "pce"
                             p.Simple.Button5.PerformClick()
                             Assert.True(Programma.Attendi(Function() IO.File.ReadAllText(aperti) <> "", 5))
                             Assert.Equal("/usr/share/doc/mednafen/pce.html", IO.File.ReadAllText(aperti).Trim())
                             p.Rispondi("About MedGui", "OK")
                             p.Simple.Button6.PerformClick()
                             Assert.Contains("About MedGui", p.Visti.Single())
                         End Sub)
    End Sub

    <Fact>
    Public Sub The_snaps_window_shows_the_snapshot_mednafen_took()
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             For Each vecchio In IO.Directory.GetFiles(p.Cartella, "snapped-*.png")
                                 IO.File.Delete(vecchio)
                             Next
                             p.Adv.TextBox1.Text = p.ScriviRom("snapped.nes")
                             p.Simple.Button2.PerformClick()
                             Assert.True(Programma.Attendi(Function() Programma.Mednafen().Count > 0, 10))
                             Programma.Attendi(Function() False, 2)
                             Process.Start("xdotool", "key F9").WaitForExit()
                             Assert.True(Programma.Attendi(Function() IO.Directory.GetFiles(p.Cartella, "snapped-*.png").Length > 0, 5), "mednafen took no snapshot")
                             p.Simple.Button9.PerformClick()
                             Dim foto = Global.MedGui.My.MyProject.Forms.F_Snaps
                             Assert.True(foto.Visible)
                             Assert.StartsWith(IO.Path.Combine(p.Cartella, "snapped-"), foto.ListBox1.SelectedItem)
                             Assert.NotNull(foto.PictureBox1.Image)
                             ' Mono's file dialogs hang on closing in a folder with pictures: leave none behind.
                             For Each vecchio In IO.Directory.GetFiles(p.Cartella, "snapped-*.png")
                                 IO.File.Delete(vecchio)
                             Next
                         End Sub)
    End Sub

    <Fact>
    Public Sub The_cd_window_readies_a_cue_image_for_launch()
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             Dim cue = IO.Path.Combine(IO.Path.GetDirectoryName(p.ScriviRom("x.nes")), "disc.cue")
                             p.Rispondi("Virtual or physical", "OK", cue)
                             p.Simple.Button11.PerformClick()
                             Assert.True(p.Adv.PCD.Checked)
                             Assert.Equal({cue, "", "pce", "disc"}, {p.Adv.TextBox2.Text, p.Adv.TextBox1.Text, p.Adv.SY.Text, p.Simple.TextBox1.Text})
                         End Sub)
    End Sub

    <Fact>
    Public Sub Settings_are_kept_across_a_restart()
        Dim rom As String = Nothing
        ' Each start reads the settings afresh from the saved file, and the first start finds none.
        Dim avvio = Sub() GetType(Global.MedGui.My.MySettings).GetField("defaultInstance", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, New Global.MedGui.My.MySettings())
        For Each salvate In IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories)
            If IO.Path.GetFileName(IO.Path.GetDirectoryName(salvate)).StartsWith("MedGui") Then IO.File.Delete(salvate)
        Next
        avvio()
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             rom = p.ScriviRom("kept.nes")
                             p.Adv.TextBox1.Text = rom
                             p.Adv.SY.Text = "snes"
                             p.Simple.PSB.Checked = True
                             p.Adv.FUS.Checked = True
                             p.Adv.RES.Text = " 640X480 "
                             Global.MedGui.My.MySettings.Default.Save()
                         End Sub, azzera:=False)
        avvio()
        Assert.Equal(" 640X480 ", Global.MedGui.My.MySettings.Default.RES_PRESETS)
        Programma.Esegui(Sub(p)
                             p.Avvia()
                             Assert.Equal({rom, "snes", "kept", "aspect", "2"}, {p.Adv.TextBox1.Text, p.Adv.SY.Text, p.Simple.TextBox1.Text, p.Adv.STR.Text, p.Adv.XA.Text})
                             Assert.True(p.Simple.PSB.Checked And p.Adv.FUS.Checked And p.Simple.FULS.Checked)
                         End Sub, azzera:=False)
    End Sub
End Class
