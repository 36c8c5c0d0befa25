' The per-system tabs pass their options to the real mednafen.
Public Class SchedeTests
    <Fact>
    Public Sub The_pc_engine_tab_options_reach_pce_and_pce_fast()
        Programma.Esegui(Sub(p)
                             p.Avanzata(p.Adv.TabPage1)
                             p.Adv.SY.Text = "pce"
                             ' Each control is toggled by one click from its starting state, and
                             ' the expected flags below follow from those states.
                             For Each c In {p.Adv.PC_DSL, p.Adv.FSG, p.Adv.EAC, p.Adv.CheckBox2}
                                 Programma.Clicca(c)
                             Next
                             p.Adv.dev1.Text = "mouse"
                             ' TrackBar1's value passes through unchanged, as -pce.cdpsgvolume
                             ' 150.
                             p.Adv.TrackBar1.Value = 150
                             Dim rom = p.ScriviZeri("card.pce", 8192)
                             ' Lancia returns the arguments of the launch. Each fragment is
                             ' matched whole, so the order within a fragment matters.
                             Dim args = p.Lancia(rom)
                             For Each atteso In {"-pce.nospritelimit 1 -pce.forcesgx 1 -pce.arcadecard 0 -pce.cdpsgvolume 150", "-pce.input.port1 mouse", "-pce.input.multitap 0"}
                                 Assert.Contains(atteso, args)
                             Next
                             ' Clicking PEF moves the options to pce_fast, where TrackBar8's value
                             ' becomes -pce_fast.cdspeed 3.
                             Programma.Clicca(p.Adv.PEF)
                             p.Adv.TrackBar8.Value = 3
                             Assert.Contains("-pce_fast.adpcmlp 0 -pce_fast.cdspeed 3", p.Lancia(rom))
                         End Sub)
    End Sub

    <Fact>
    Public Sub A_bios_chosen_with_its_button_reaches_mednafens_settings()
        Programma.Esegui(Sub(p)
                             p.Avanzata(p.Adv.TabPage1)
                             Dim bios = p.ScriviZeri("syscard.pce", 16)
                             ' The Open dialog is answered with this file, so Button4 puts its
                             ' path into TextBox4.
                             p.Rispondi("Open", "Open", bios)
                             p.Adv.Button4.PerformClick()
                             Assert.Equal(bios, p.Adv.TextBox4.Text)
                             Dim cfg = IO.Path.Combine(p.Cartella, "mednafen.cfg")
                             ' The setting is read from mednafen.cfg itself, so the wait also
                             ' requires that no mednafen process is still running before the file
                             ' is read.
                             Assert.True(Programma.Attendi(Function() Programma.Mednafen().Count = 0 AndAlso IO.File.ReadAllLines(cfg).Contains("pce.cdbios " & bios), 10))
                         End Sub)
    End Sub

    <Fact>
    Public Sub The_virtual_boy_nes_wonderswan_and_neo_geo_options_reach_mednafen()
        Programma.Esegui(Sub(p)
                             p.Avanzata(p.Adv.TabPage2)
                             p.Adv.SY.Text = "nes"
                             For Each c In {p.Adv.NAR, p.Adv.N106, p.Adv.N_DSL, p.Adv.C_PAL}
                                 Programma.Clicca(c)
                             Next
                             ' ComboBox6 and ComboBox8 come out as -nes.input.port1 and
                             ' -nes.input.fcexp, while port2, which is not set, appears as
                             ' gamepad.
                             p.Adv.ComboBox6.Text = "zapper"
                             p.Adv.ComboBox8.Text = "4player"
                             Dim genie = p.ScriviZeri("gg.rom", 16)
                             ' Button30 picks the file through the answered Open dialog, and its
                             ' path becomes -nes.ggrom.
                             p.Rispondi("Open", "Open", genie)
                             p.Adv.Button30.PerformClick()
                             ' These combos are set with TabPage4 selected, and TabPage2 is
                             ' selected again before launching. Their values come out as
                             ' -nes.xscale 3, -nes.yscale 4, -nes.xscalefs 1 and -nes.yscalefs 3.
                             p.Adv.TabControl1.SelectedTab = p.Adv.TabPage4
                             p.Adv.ComboBox2.Text = "hq2x"
                             p.Adv.ComboBox1.Text = "sabr"
                             p.Adv.ComboBox13.Text = "3"
                             p.Adv.ComboBox12.Text = "4"
                             p.Adv.ComboBox11.Text = "1"
                             p.Adv.ComboBox10.Text = "3"
                             p.Adv.TabControl1.SelectedTab = p.Adv.TabPage2
                             Dim nes = p.Lancia(p.ScriviRom("options.nes"))
                             Assert.Contains("-nes.special hq2x -nes.shader sabr -nes.scanlines 0 -nes.xscale 3 -nes.yscale 4 -nes.xscalefs 1 -nes.yscalefs 3", nes)
                             Assert.Contains("-nes.correct_aspect 1 -nes.gg 0 -nes.ggrom " & genie & " -nes.n106bs 1 -nes.no8lim 1 -nes.pal 1 -nes.input.port1 zapper -nes.input.port2 gamepad -nes.input.fcexp 4player", nes)

                             p.Adv.SY.Text = "vb"
                             Programma.Clicca(p.Adv.V_PRES)
                             ' Button35 is expected to be enabled once V_PRES has been clicked.
                             Assert.True(p.Adv.Button35.Enabled)
                             ' The colour is placed on ColorDialog1 in advance and the dialog is
                             ' answered OK, so Red comes out as -vb.anaglyph.lcolor 0xFF0000.
                             p.Adv.ColorDialog1.Color = Color.Red
                             p.Rispondi("Color", "OK")
                             p.Adv.Button35.PerformClick()
                             p.Adv.D_Mode.Text = "sidebyside"
                             Programma.Clicca(p.Adv.D_REV)
                             Programma.Clicca(p.Adv.PAR)
                             Assert.Contains("-vb.3dmode sidebyside -vb.3dreverse 1 -vb.disable_parallax 1 -vb.anaglyph.preset disabled -vb.anaglyph.lcolor 0xFF0000 -vb.anaglyph.rcolor 0x00BAFF", p.Lancia(p.ScriviZeri("boy.vb", 65536)))
                             p.Adv.Button37.PerformClick()
                             ' After Button37, Label66 is expected to show the colour 255, 186, 0.
                             Assert.Equal(Color.FromArgb(255, 186, 0).ToArgb(), p.Adv.Label66.BackColor.ToArgb())

                             p.Adv.SY.Text = "wswan"
                             p.Adv.TextBox8.Text = "Tester"
                             p.Adv.ComboBox21.Text = "ab"
                             Programma.Clicca(p.Adv.WSM)
                             Programma.Clicca(p.Adv.REDw)
                             Dim cigno = p.ScriviZeri("swan.ws", 65536)
                             ' The birth fields are not set here, so the expected year, month and
                             ' day are the values the tab already holds.
                             Assert.Contains("-wswan.name Tester -wswan.byear 1989 -wswan.bmonth 6 -wswan.bday 23 -wswan.blood ab -wswan.sex male -wswan.input.builtin gamepadraa", p.Lancia(cigno))
                             ' A second click on REDw turns it back. The trailing space in the
                             ' expected text keeps gamepadraa from also matching.
                             Programma.Clicca(p.Adv.REDw)
                             Assert.Contains("-wswan.input.builtin gamepad ", p.Lancia(cigno))

                             p.Adv.SY.Text = "ngp"
                             Programma.Clicca(p.Adv.NGJ)
                             Assert.Contains("-ngp.language japanese", p.Lancia(p.ScriviZeri("pocket.ngp", 65536)))
                         End Sub)
    End Sub

    <Fact>
    Public Sub The_snes_mega_drive_and_playstation_options_reach_mednafen()
        Programma.Esegui(Sub(p)
                             p.Avanzata(p.Adv.TabPage7)
                             p.Adv.SY.Text = "snes"
                             Programma.Clicca(p.Adv.SAR)
                             Programma.Clicca(p.Adv.EMTSN1)
                             p.Adv.ComboBox17.Text = "mouse"
                             Assert.Contains("-snes.correct_aspect 1 -snes.input.port1.multitap 1 -snes.input.port2.multitap 0 -snes.input.port1 gamepad -snes.input.port2 mouse", p.Lancia(p.ScriviZeri("super.sfc", 32768)))

                             p.Adv.SY.Text = "md"
                             p.Adv.MRG.Text = "overseas_pal"
                             Programma.Clicca(p.Adv.MAR)
                             p.Adv.ComboBox14.Text = "gamepad6"
                             Assert.Contains("-md.region overseas_pal -md.correct_aspect 0 -md.input.port1 gamepad6", p.Lancia(p.ScriviZeri("mega.md", 131072)))

                             ' Without a PlayStation BIOS mednafen stops after reading the settings: none may be refused.
                             p.Adv.SY.Text = "psx"
                             p.Adv.TrackBar4.Value = 7
                             p.Adv.ComboBox18.Text = "dualshock"
                             Programma.Clicca(p.Adv.CheckBox6)
                             ' The error is cancelled and the log dialog is answered, so the
                             ' launch ends without further input.
                             p.Rispondi("Generic Error", "Cancel")
                             p.Rispondi("Mednafen log", "")
                             p.Adv.TextBox1.Text = p.ScriviZeri("play.cue", 16)
                             p.Adv.Button17.PerformClick()
                             Assert.True(Programma.Attendi(Function() p.Risposte.Count = 0, 10), String.Join("|", p.Visti) & p.Risposte.Count & p.Adv.TextBox1.Text)
                             ' The log dialog's lines are read from ErLog, where any refused
                             ' setting would be reported.
                             Dim log = String.Join(vbLf, Global.MedGui.My.MyProject.Forms.ErLog.Log.Items.Cast(Of String))
                             ' Neither Unrecognized nor invalid, in any letter case, may appear,
                             ' so every option the tabs passed must have been accepted.
                             Assert.DoesNotContain("Unrecognized", log)
                             Assert.DoesNotContain("invalid", log.ToLower())
                         End Sub)
    End Sub
End Class
