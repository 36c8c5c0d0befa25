''' <summary>
''' A compact launcher window that drives the main MedGui form: it picks a ROM by button or
''' drag-and-drop, writes one of several preset quality profiles onto MedGui's controls, then asks
''' MedGui to launch. The presets PSB, PSM and PSL each call resetta for shared defaults and then
''' set their own values in opzioni, which runs on load, on launch and before switching to the full
''' MedGui. It shares module-level state with other code, such as dand, sw, c_a, ppix, ppiy, est_rom
''' and toolink. Button3 toggles the width between scala(317) and scala(469), and the snapshot and
''' ROM selector windows are repositioned whenever this form moves. Closing this window also closes
''' MedGui.
''' </summary>
Public Class MedGuiSimple
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' dand records whether the load came from a drop; it is False here, while Button1_DragDrop
        ' sets it True before its own carica_rom call.
        dand = False
        MedGui.carica_rom()
        ' After carica_rom, an empty box here, or both path boxes on MedGui empty, means no ROM
        ' was picked, so the system is cleared and a placeholder text and image are shown;
        ' otherwise the console icon is refreshed.
        If TextBox1.Text = "" Then
            MedGui.SY.Text = ""
            TextBox1.Text = "Select a rom or cue game"
            PictureBox1.Image = My.Resources.buggy
        Else
            If MedGui.TextBox1.Text = "" And MedGui.TextBox2.Text = "" Then
                MedGui.SY.Text = ""
                TextBox1.Text = "Select a rom or cue game"
                PictureBox1.Image = My.Resources.buggy
            Else
                MedGui.ico_console()
            End If
        End If


    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' opzioni runs first so the chosen preset is already on MedGui's controls when lancia_rom
        ' is called.
        opzioni()


        MedGui.lancia_rom()


    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' After resizing, the snapshot windows follow whichever form is visible: Snaps_pos for
        ' this one, Snaps_pos1 for MedGui.
        ridimensiona()
        If Me.Visible = True Then
            Snaps_pos()
        ElseIf MedGui.Visible Then
            Snaps_pos1()
        End If
    End Sub
    Private Sub MedGuiSimple_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        ' Forcing 120 in ppix makes ridimensiona skip all width changes from then on.
        ppix = 120
        ppiy = 120
        set_dpi()
    End Sub
    Private Sub MedGuiSimple_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        MedGui.Close()
    End Sub
    Private Sub MedGuiSimple_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Read_Last_Rom_Used()
        MedGui.ico_console()
        sw = False
        ' dpi_corr must run before scala and set_dpi, since it fills ppix and ppiy; opzioni then
        ' applies the checked preset before stato_ceck_normal.
        dpi_corr()
        Me.Width = scala(317)
        set_dpi()
        Me.Text = "MedGui Simple " + MedGui.Versione.Text
        MedGui.avvio()
        opzioni()
        stato_ceck_normal()


    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MedGui.avvia_help()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MedGui.avvia_about()
    End Sub

    ''' <summary>
    ''' Only the first checked preset is applied. PSB gives 48000 Hz, desktop resolution, vsync and
    ''' OpenGL; PSM gives 44100 Hz and 800X600; PSL gives 22050 Hz, 640X480, SDL and frameskip, and
    ''' it also checks GuiOpt.DSS. PSC changes nothing on MedGui.
    ''' </summary>
    Sub opzioni()
        If PSB.Checked = True Then
            resetta()
            MedGui.SR.Text = "48000"
            MedGui.RES.Text = "Desktop"
            MedGui.VS.Checked = True
            MedGui.V_DR.Text = "Opengl"
            MedGui.FRS.Checked = False
        ElseIf PSM.Checked = True Then
            resetta()
            MedGui.SR.Text = "44100"
            MedGui.RES.Text = " 800X600 "
            MedGui.VS.Checked = False
            MedGui.V_DR.Text = "Opengl"
            MedGui.FRS.Checked = False
        ElseIf PSL.Checked = True Then
            resetta()
            MedGui.SR.Text = "22050"
            MedGui.RES.Text = " 640X480 "
            MedGui.VS.Checked = False
            GuiOpt.DSS.Checked = True
            MedGui.V_DR.Text = "Sdl"
            MedGui.FRS.Checked = True

        ElseIf PSC.Checked = True Then
        End If
        ' Val of "C" is already 0, so the text test only repeats that case. Example: "2" puts 2 in
        ' all four scale boxes, while "0" or "abc" leaves them unchanged.
        If Val(AR.Text) > 0 And AR.Text <> "C" Then
            MedGui.XA.Text = AR.Text
            MedGui.YA.Text = AR.Text
            MedGui.XAF.Text = AR.Text
            MedGui.YAF.Text = AR.Text
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Once this form is hidden, the visibility check below takes the Snaps_pos1 branch for
        ' MedGui.
        sw = True
        opzioni()
        Me.Hide()
        c_a = True
        MedGui.Visible = True
        set_dpi()
        If Me.Visible = True Then
            Snaps_pos()
        ElseIf MedGui.Visible Then
            Snaps_pos1()
        End If
    End Sub
    ''' <summary>
    ''' The caption of Button3 holds the state: "&gt;" means narrow, so the form grows to
    ''' scala(469); "&lt;" means wide, so it shrinks back. Without DSS the width changes one pixel
    ''' per pass, which animates the resize, for example 153 passes at scale 6; with DSS it jumps at
    ''' once.
    ''' </summary>
    Sub ridimensiona()
        If ppix <> 120 Then
            If Button3.Text = ">" Then
                If GuiOpt.DSS.Checked = False Then


                    For i As Integer = scala(317) To scala(469)
                        Me.Width += 1
                    Next
                Else
                    Me.Width = scala(469)
                End If

                Button3.Text = "<"

            ElseIf Button3.Text = "<" Then
                If GuiOpt.DSS.Checked = False Then
                    For i As Integer = scala(317) To scala(469)
                        Me.Width -= 1
                    Next
                Else
                    Me.Width = scala(317)
                End If

                Button3.Text = ">"
            End If


        End If
    End Sub
    ''' <summary>
    ''' Shared defaults restored before every preset. The trackbar values must lie inside each
    ''' trackbar's Minimum and Maximum, or the assignment throws ArgumentOutOfRangeException.
    ''' </summary>
    Sub resetta()
        MedGui.c_set.Checked = False
        MedGui.resolution()

        MedGui.TrackBar5.Value = 75
        MedGui.VOL.Text = "75"
        MedGui.TrackBar6.Value = 52
        MedGui.BUF.Text = "52"
        MedGui.ES.Checked = True
        MedGui.FM.Checked = False
        MedGui.SCA.Text = "0"
        MedGui.TrackBar9.Value = 0
        MedGui.FIL.Text = "none"
        MedGui.SHA.Text = "none"
        MedGui.Custom.Text = ""


    End Sub

    Private Sub Forum_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Forum.LinkClicked
        ' toolink is set first, since MedGui.richiamolink takes no argument.
        toolink = "http://forum.fobby.net/index.php?t=msg&goto=1501&"
        MedGui.richiamolink()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        toolink = "http://mednafen.sourceforge.net/"
        MedGui.richiamolink()
    End Sub

    Private Sub lock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lock.Click
        ' Any colour other than lime or red leaves the button unchanged.
        If lock.BackColor = Color.Lime Then
            lock.BackColor = Color.Red

        ElseIf lock.BackColor = Color.Red Then
            lock.BackColor = Color.Lime

        End If
    End Sub
    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        ' Switches between the pce and pce_fast cores and keeps pce_f_n in step; any other system
        ' is left alone.
        If MedGui.SY.Text = "pce" Then
            MedGui.SY.Text = "pce_fast"
            pce_f_n = "pce_fast"
        ElseIf MedGui.SY.Text = "pce_fast" Then
            MedGui.SY.Text = "pce"
            pce_f_n = "pce"
        End If

    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        ' conemu runs before c_emulate is read for the tooltip text.
        conemu()
        ToolTip1.SetToolTip(PictureBox1, "Emulate " + c_emulate + " system")
    End Sub
    Private Sub PSL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PSL.Click
        PSL.Checked = True
    End Sub

    Private Sub PSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PSC.Click
        PSC.Checked = True
    End Sub
    ' Under Mono the form scales its controls for its font (designed at 6x13, AutoScaleDimensions), so
    ' the fixed widths of this window follow the same scale.
    Function scala(ByVal larghezza As Integer) As Integer
        ' \ drops the fraction. Example: at width 7, 317 * 7 \ 6 = 2219 \ 6 = 369.
        Return larghezza * CurrentAutoScaleDimensions.Width \ 6
    End Function

    Sub dpi_corr()
        ' The DPI is read from a Graphics object for this form, which is then disposed;
        ' ridimensiona compares ppix with 120.
        Dim g As System.Drawing.Graphics = Me.CreateGraphics()
        ppix = g.DpiX
        ppiy = g.DpiY
        g.Dispose()
    End Sub

    Private Sub FULS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FULS.Click
        ' FULS, FRAS and DeRo all share stato_ceck_simple.
        stato_ceck_simple()
    End Sub

    Private Sub FRAS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FRAS.Click
        stato_ceck_simple()
    End Sub

    Private Sub DeRo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeRo.Click
        stato_ceck_simple()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Stops at index 0, so the first console is the lower bound.
        If MedGui.SY.SelectedIndex > 0 Then
            MedGui.SY.SelectedIndex -= 1

        Else : Exit Sub
        End If

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Moving forward is allowed up to index 13, so the last console (index 14) is reachable.
        If MedGui.SY.SelectedIndex > 13 Then : Exit Sub
        Else : MedGui.SY.SelectedIndex += 1
        End If
    End Sub

    Friend Sub Button1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button1.DragDrop
        ' If several files are dropped, each path overwrites MedGui.TextBox1, so the last one is
        ' kept.
        RomSelector.Close()
        pulisci_rom()
        MedGui.PCD.Checked = False
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim fileList As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
            Dim i As Integer
            For i = 0 To fileList.Length - 1
                MedGui.TextBox1.Text = fileList(i)

            Next i
        End If
        dand = True

        Dim e_acca As Integer = 1
        ' Only the last eight characters of the path (all of a shorter one) are kept, split on dots, and the last piece
        ' becomes the extension. Example: "C:\roms\mario.nes" gives "ario.nes", then ".nes". With
        ' no dot, the lowercase eight-character tail is kept as it is.
        est_rom = LCase(Strings.Right(MedGui.TextBox1.Text, 8))

        Dim arr As String() = Split(est_rom, ".")
        For e_acca = 1 To UBound(arr)
            est_rom = "." + arr(e_acca)

        Next
        MedGui.carica_rom()


    End Sub

    Friend Sub Button1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button1.DragEnter
        ' Only file drops are accepted; for any other data the effect stays None and no drop
        ' happens.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' When the snapshot window opens, it is positioned before S_Snaps runs.
        If F_Snaps.Visible = False Then
            F_Snaps.Show()
            Snaps_pos()
            S_Snaps()
        Else
            F_Snaps.Close()
        End If
    End Sub

    Private Sub MedGuiSimple_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Each move of this form also moves the helper windows.
        Snaps_pos()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Dir on a folder path ending in a backslash returns its first file, so an empty rom_temp
        ' folder and a missing one both give the message.
        If Dir(cartella + "\rom_temp\") = "" Then
            MsgBox("No rom_temp folder avaiable", MsgBoxStyle.Information)
        Else
            If RomSelector.Visible = False Then
                RomSelector.Show()
                Snaps_pos()
            Else
                RomSelector.Close()
            End If
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' ShowDialog blocks, so CheckBox1 is only checked after the CUE dialog closes.
        CUE.ShowDialog()
        CUE.CheckBox1.Checked = True
    End Sub
End Class
