''' <summary>
''' Shared state and helpers for the MedGui and MedGuiSimple windows, with public fields for paths,
''' the chosen system and flags that other code sets and reads. The helpers copy checkbox states
''' between the two windows, hide both and later show again whichever one was visible, and place the
''' snapshot and rom selector windows beside a main window. They also extract archives and list the
''' snapshots of the loaded rom.
''' </summary>
Module Module1
    Public cartella, eseguibile, intro, personale, toolink, vint, mancante, pce_f_n, tpce As String
    Public cd_bios, rom_bios, md_bios, psx_bios, gba_bios, path_snap, path_sav, path_state, path_movie, path_cheat, path_palette, stdout As String
    Public ZipFilePath, PathZipEx, cartemp, c_OS, est_rom, c_emulate As String
    Public sw, c_a, dand, test As Boolean
    Public ppix, ppiy As Single
    Public mex_err, mednew As MsgBoxResult

    Sub tipo_pce()
        If MedGui.PEF.Checked = True Then
            tpce = "pce_fast"
        Else
            tpce = "pce"
        End If
    End Sub

    Sub contr_os()
        If Environment.Is64BitOperatingSystem Then
            c_OS = "64"
        Else
            c_OS = "32"
        End If
    End Sub

    ''' <summary>
    ''' ZipFilePath and PathZipEx must be set before the call, and cartella must hold 7z64.dll or
    ''' 7z.dll to match the c_OS value that contr_os has just set.
    ''' </summary>
    Sub extract()
        contr_os()
        If c_OS = "64" Then
            SevenZip.SevenZipExtractor.SetLibraryPath(cartella & "\7z64.dll")
        Else
            SevenZip.SevenZipExtractor.SetLibraryPath(cartella & "\7z.dll")
        End If
        Using estrattore As New SevenZip.SevenZipExtractor(ZipFilePath)
            estrattore.ExtractArchive(PathZipEx)
        End Using
    End Sub

    ''' <summary>
    ''' Callers set cartemp first, as pulisci_rom does for rom_temp, and the folder is deleted with
    ''' everything inside it.
    ''' </summary>
    Sub rim_temp()
        If IO.Directory.Exists(cartella & "\" & cartemp) Then IO.Directory.Delete(cartella & "\" & cartemp, True)
    End Sub

    Sub pulisci_rom()
        cartemp = "rom_temp"
        rim_temp()
    End Sub

    ''' <summary>
    ''' sw records whether the full window was showing, so visualizza brings back that same window
    ''' after nascondi.
    ''' </summary>
    Sub contr_stato()
        sw = MedGui.Visible
    End Sub

    Sub nascondi()
        MedGuiSimple.Hide()
        MedGui.Hide()
        MedGui.Timer2.Start()
    End Sub

    Sub visualizza()
        If sw = True Then
            MedGui.Show()
        Else
            MedGuiSimple.Show()
        End If
    End Sub

    Sub Read_Last_Rom_Used()
        If MedGui.TextBox1.Text = "" Then
            MedGuiSimple.TextBox1.Text = "Select a rom or cue game"
        Else
            MedGuiSimple.TextBox1.Text = IO.Path.GetFileNameWithoutExtension(MedGui.TextBox1.Text)
        End If
    End Sub

    Sub conemu()
        Select Case MedGui.SY.Text
            Case "gb" : c_emulate = "Game Boy (Color)"
            Case "gba" : c_emulate = "Game Boy Advance"
            Case "gg" : c_emulate = "Game Gear"
            Case "lynx" : c_emulate = "Atari Lynx"
            Case "md" : c_emulate = "Mega Drive/Genesis"
            Case "nes" : c_emulate = "Nintendo Entertainment System/Famicom"
            Case "ngp" : c_emulate = "Neo Geo Pocket (Color)"
            Case "pce" : c_emulate = "PC Engine"
            Case "pce_fast" : c_emulate = "PC Engine (fast)"
            Case "pcfx" : c_emulate = "PC-FX"
            Case "psx" : c_emulate = "PlayStation"
            Case "sms" : c_emulate = "Master System"
            Case "snes" : c_emulate = "Super Nintendo"
            Case "vb" : c_emulate = "Virtual Boy"
            Case "wswan" : c_emulate = "WonderSwan"
            Case Else : c_emulate = "no"
        End Select
    End Sub

    Sub set_dpi()
        ' The simple window is widened to scala(469) only when ppix is exactly 120, and any other
        ' value keeps its width.
        If ppix = 120 Then MedGuiSimple.Width = MedGuiSimple.scala(469)
    End Sub

    ''' <summary>
    ''' The two stato_ceck routines copy in opposite directions, so call the one whose window holds
    ''' the state that just changed, or that change is overwritten.
    ''' </summary>
    Sub stato_ceck_simple()
        MedGui.FUS.Checked = MedGuiSimple.FULS.Checked
        MedGui.FRS.Checked = MedGuiSimple.FRAS.Checked
        MedGui.DefRom.Checked = MedGuiSimple.DeRo.Checked
    End Sub

    Sub stato_ceck_normal()
        MedGuiSimple.FULS.Checked = MedGui.FUS.Checked
        MedGuiSimple.FRAS.Checked = MedGui.FRS.Checked
        MedGuiSimple.DeRo.Checked = MedGui.DefRom.Checked
    End Sub

    Sub Snaps_pos()
        F_Snaps.Location = New Point(MedGuiSimple.Right, MedGuiSimple.Top)
        ' RomSelector sits to the right of the window just below F_Snaps, so its Y is the window's
        ' top plus the height of F_Snaps.
        RomSelector.Location = New Point(MedGuiSimple.Right, MedGuiSimple.Top + F_Snaps.Height)
    End Sub

    Sub Snaps_pos1()
        F_Snaps.Location = New Point(MedGui.Right, MedGui.Top)
        RomSelector.Location = New Point(MedGui.Right, MedGui.Top + F_Snaps.Height)
    End Sub

    Sub S_Snaps()
        Dim cartella_snap As String = MedGui.TextBox12.Text
        If cartella_snap = "" Then cartella_snap = cartella
        F_Snaps.ListBox1.Items.Clear()
        F_Snaps.PictureBox1.Image = Nothing
        ' The list and picture are cleared before this exit, so with no rom or a missing folder
        ' the viewer shows nothing.
        If MedGui.TextBox1.Text = "" Or Not IO.Directory.Exists(cartella_snap) Then Exit Sub
        ' Matches files named after the rom without its extension plus a dash, so a rom Zelda.gb
        ' gives the pattern Zelda-*.png.
        For Each foto As String In IO.Directory.GetFiles(cartella_snap, IO.Path.GetFileNameWithoutExtension(MedGui.TextBox1.Text) & "-*.png")
            F_Snaps.ListBox1.Items.Add(foto)
        Next
        If F_Snaps.ListBox1.Items.Count > 0 Then F_Snaps.ListBox1.SelectedIndex = 0
    End Sub
End Module
