Partial Class MedGui
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GroupBox16.Controls.Add(Me.EAC)
        Me.GroupBox16.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(302, 64)
        Me.GroupBox16.TabIndex = 16
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "PC Engine options"
        '
        'PC_DSL
        '
        Me.PC_DSL.AutoSize = True
        Me.PC_DSL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PC_DSL.Location = New System.Drawing.Point(9, 19)
        Me.PC_DSL.Name = "PC_DSL"
        Me.PC_DSL.Size = New System.Drawing.Size(88, 17)
        Me.PC_DSL.TabIndex = 0
        Me.PC_DSL.Text = "No sprite limit"
        Me.PC_DSL.UseVisualStyleBackColor = True
        '
        'PEF
        '
        Me.PEF.AutoSize = True
        Me.PEF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PEF.Location = New System.Drawing.Point(160, 19)
        Me.PEF.Name = "PEF"
        Me.PEF.Size = New System.Drawing.Size(88, 17)
        Me.PEF.TabIndex = 1
        Me.PEF.Text = "Use pce_fast"
        Me.ToolTip1.SetToolTip(Me.PEF, "Emulate with the faster pce_fast module")
        Me.PEF.UseVisualStyleBackColor = True
        '
        'FSG
        '
        Me.FSG.AutoSize = True
        Me.FSG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FSG.Location = New System.Drawing.Point(9, 42)
        Me.FSG.Name = "FSG"
        Me.FSG.Size = New System.Drawing.Size(109, 17)
        Me.FSG.TabIndex = 2
        Me.FSG.Text = "Force SuperGrafx"
        Me.FSG.UseVisualStyleBackColor = True
        '
        'EAC
        '
        Me.EAC.AutoSize = True
        Me.EAC.Checked = True
        Me.EAC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EAC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EAC.Location = New System.Drawing.Point(160, 42)
        Me.EAC.Name = "EAC"
        Me.EAC.Size = New System.Drawing.Size(85, 17)
        Me.EAC.TabIndex = 3
        Me.EAC.Text = "Arcade Card"
        Me.EAC.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Location = New System.Drawing.Point(312, 76)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(302, 42)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Input options"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(9, 17)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Text = "Multitap"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.dev2)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.dev1)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 202)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 69)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Input devices"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(6, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Port 2"
        '
        'dev2
        '
        Me.dev2.FormattingEnabled = True
        Me.dev2.Items.AddRange(New Object() {"none", "gamepad", "mouse"})
        Me.dev2.Location = New System.Drawing.Point(98, 42)
        Me.dev2.Name = "dev2"
        Me.dev2.Size = New System.Drawing.Size(121, 21)
        Me.dev2.TabIndex = 3
        Me.dev2.Text = "gamepad"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(6, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Port 1"
        '
        'dev1
        '
        Me.dev1.FormattingEnabled = True
        Me.dev1.Items.AddRange(New Object() {"none", "gamepad", "mouse"})
        Me.dev1.Location = New System.Drawing.Point(98, 19)
        Me.dev1.Name = "dev1"
        Me.dev1.Size = New System.Drawing.Size(121, 21)
        Me.dev1.TabIndex = 1
        Me.dev1.Text = "gamepad"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label97)
        Me.GroupBox1.Controls.Add(Me.SCD)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.TrackBar8)
        Me.GroupBox1.Controls.Add(Me.UNI)
        Me.GroupBox1.Controls.Add(Me.PCD)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 190)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CD-ROM"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(6, 22)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(31, 13)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "Drive"
        '
        'SCD
        '
        Me.SCD.AutoSize = True
        Me.SCD.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SCD.Location = New System.Drawing.Point(29, 73)
        Me.SCD.Name = "SCD"
        Me.SCD.Size = New System.Drawing.Size(14, 13)
        Me.SCD.TabIndex = 4
        Me.SCD.Text = "1"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(6, 57)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(54, 13)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "CD speed"
        '
        'TrackBar8
        '
        Me.TrackBar8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TrackBar8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar8.Location = New System.Drawing.Point(98, 48)
        Me.TrackBar8.Maximum = 10
        Me.TrackBar8.Minimum = 1
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.Size = New System.Drawing.Size(194, 45)
        Me.TrackBar8.TabIndex = 5
        Me.TrackBar8.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip1.SetToolTip(Me.TrackBar8, "Scroll the bar to set the CD-ROM speed")
        Me.TrackBar8.Value = 1
        '
        'UNI
        '
        Me.UNI.FormattingEnabled = True
        Me.UNI.Location = New System.Drawing.Point(98, 19)
        Me.UNI.Name = "UNI"
        Me.UNI.Size = New System.Drawing.Size(60, 21)
        Me.UNI.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.UNI, "Select the drive of the CD to play")
        '
        'PCD
        '
        Me.PCD.AutoSize = True
        Me.PCD.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PCD.Location = New System.Drawing.Point(180, 21)
        Me.PCD.Name = "PCD"
        Me.PCD.Size = New System.Drawing.Size(66, 17)
        Me.PCD.TabIndex = 2
        Me.PCD.Text = "Boot CD"
        Me.PCD.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(6, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Path to the CD BIOS"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(6, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Path to the PC-FX BIOS"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(6, 162)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Path to the boot CD"
        '
        'Button4
        '
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(267, 99)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(23, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(133, 101)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(128, 20)
        Me.TextBox4.TabIndex = 7
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(133, 159)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(128, 20)
        Me.TextBox2.TabIndex = 13
        '
        'Button3
        '
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(267, 128)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(23, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(267, 157)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(23, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(133, 130)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(128, 20)
        Me.TextBox3.TabIndex = 10
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.GroupBox25)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(620, 325)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Virtual Boy/NES/WonderSwan/Lynx/Neo Geo Pocket/GBA"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.D_REV)
        Me.GroupBox25.Controls.Add(Me.D_Mode)
        Me.GroupBox25.Controls.Add(Me.Label83)
        Me.GroupBox25.Controls.Add(Me.V_PRES)
        Me.GroupBox25.Controls.Add(Me.Button37)
        Me.GroupBox25.Controls.Add(Me.PAR)
        Me.GroupBox25.Controls.Add(Me.Button36)
        Me.GroupBox25.Controls.Add(Me.Button35)
        Me.GroupBox25.Controls.Add(Me.Label80)
        Me.GroupBox25.Controls.Add(Me.Label66)
        Me.GroupBox25.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(300, 105)
        Me.GroupBox25.TabIndex = 0
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Virtual Boy"
        '
        'D_REV
        '
        Me.D_REV.AutoSize = True
        Me.D_REV.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_REV.Location = New System.Drawing.Point(160, 21)
        Me.D_REV.Name = "D_REV"
        Me.D_REV.Size = New System.Drawing.Size(81, 17)
        Me.D_REV.TabIndex = 2
        Me.D_REV.Text = "Reverse 3D"
        Me.D_REV.UseVisualStyleBackColor = True
        '
        'D_Mode
        '
        Me.D_Mode.FormattingEnabled = True
        Me.D_Mode.Items.AddRange(New Object() {"anaglyph", "cscope", "sidebyside", "vli", "hli", "left", "right"})
        Me.D_Mode.Location = New System.Drawing.Point(60, 19)
        Me.D_Mode.Name = "D_Mode"
        Me.D_Mode.Size = New System.Drawing.Size(85, 21)
        Me.D_Mode.TabIndex = 1
        Me.D_Mode.Text = "anaglyph"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(6, 22)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(50, 13)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "3D mode"
        '
        'V_PRES
        '
        Me.V_PRES.AutoSize = True
        Me.V_PRES.Checked = True
        Me.V_PRES.CheckState = System.Windows.Forms.CheckState.Checked
        Me.V_PRES.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.V_PRES.Location = New System.Drawing.Point(160, 48)
        Me.V_PRES.Name = "V_PRES"
        Me.V_PRES.Size = New System.Drawing.Size(113, 17)
        Me.V_PRES.TabIndex = 4
        Me.V_PRES.Text = "Use preset colours"
        Me.ToolTip1.SetToolTip(Me.V_PRES, "Use the preset red/blue anaglyph colours")
        Me.V_PRES.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button37.Location = New System.Drawing.Point(245, 73)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(49, 23)
        Me.Button37.TabIndex = 9
        Me.Button37.Text = "Default"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'PAR
        '
        Me.PAR.AutoSize = True
        Me.PAR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PAR.Location = New System.Drawing.Point(9, 48)
        Me.PAR.Name = "PAR"
        Me.PAR.Size = New System.Drawing.Size(100, 17)
        Me.PAR.TabIndex = 3
        Me.PAR.Text = "Disable parallax"
        Me.PAR.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Enabled = False
        Me.Button36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button36.Location = New System.Drawing.Point(128, 73)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(75, 23)
        Me.Button36.TabIndex = 7
        Me.Button36.Text = "Right colour"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Enabled = False
        Me.Button35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button35.Location = New System.Drawing.Point(9, 73)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(75, 23)
        Me.Button35.TabIndex = 5
        Me.Button35.Text = "Left colour"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(209, 74)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(30, 20)
        Me.Label80.TabIndex = 8
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(90, 74)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(30, 20)
        Me.Label66.TabIndex = 6
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.NAR)
        Me.GroupBox9.Controls.Add(Me.TextBox27)
        Me.GroupBox9.Controls.Add(Me.Button30)
        Me.GroupBox9.Controls.Add(Me.EGG)
        Me.GroupBox9.Controls.Add(Me.N106)
        Me.GroupBox9.Controls.Add(Me.N_DSL)
        Me.GroupBox9.Controls.Add(Me.C_PAL)
        Me.GroupBox9.Controls.Add(Me.ComboBox8)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.ComboBox7)
        Me.GroupBox9.Controls.Add(Me.ComboBox6)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 117)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(300, 150)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "NES"
        '
        'NAR
        '
        Me.NAR.AutoSize = True
        Me.NAR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NAR.Location = New System.Drawing.Point(9, 19)
        Me.NAR.Name = "NAR"
        Me.NAR.Size = New System.Drawing.Size(94, 17)
        Me.NAR.TabIndex = 0
        Me.NAR.Text = "Correct aspect"
        Me.NAR.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(98, 65)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(163, 20)
        Me.TextBox27.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TextBox27, "Path of the Game Genie rom")
        '
        'Button30
        '
        Me.Button30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button30.Location = New System.Drawing.Point(267, 63)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(23, 23)
        Me.Button30.TabIndex = 6
        Me.Button30.Text = "..."
        Me.Button30.UseVisualStyleBackColor = True
        '
        'EGG
        '
        Me.EGG.AutoSize = True
        Me.EGG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EGG.Location = New System.Drawing.Point(9, 67)
        Me.EGG.Name = "EGG"
        Me.EGG.Size = New System.Drawing.Size(86, 17)
        Me.EGG.TabIndex = 4
        Me.EGG.Text = "Game Genie"
        Me.EGG.UseVisualStyleBackColor = True
        '
        'N106
        '
        Me.N106.AutoSize = True
        Me.N106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.N106.Location = New System.Drawing.Point(9, 42)
        Me.N106.Name = "N106"
        Me.N106.Size = New System.Drawing.Size(142, 17)
        Me.N106.TabIndex = 3
        Me.N106.Text = "Namco 106 better sound"
        Me.N106.UseVisualStyleBackColor = True
        '
        'N_DSL
        '
        Me.N_DSL.AutoSize = True
        Me.N_DSL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.N_DSL.Location = New System.Drawing.Point(110, 19)
        Me.N_DSL.Name = "N_DSL"
        Me.N_DSL.Size = New System.Drawing.Size(88, 17)
        Me.N_DSL.TabIndex = 1
        Me.N_DSL.Text = "No sprite limit"
        Me.N_DSL.UseVisualStyleBackColor = True
        '
        'C_PAL
        '
        Me.C_PAL.AutoSize = True
        Me.C_PAL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C_PAL.Location = New System.Drawing.Point(220, 19)
        Me.C_PAL.Name = "C_PAL"
        Me.C_PAL.Size = New System.Drawing.Size(47, 17)
        Me.C_PAL.TabIndex = 2
        Me.C_PAL.Text = "PAL"
        Me.C_PAL.UseVisualStyleBackColor = True
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"none", "arkanoid", "shadow", "4player", "fkb", "hypershot", "mahjong", "partytap", "ftrainera", "ftrainerb", "oekakids", "bworld"})
        Me.ComboBox8.Location = New System.Drawing.Point(65, 119)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox8.TabIndex = 12
        Me.ComboBox8.Text = "none"
        Me.ToolTip1.SetToolTip(Me.ComboBox8, "Famicom expansion port device")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(6, 122)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 13)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "Expansion"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(155, 95)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 13)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Port 2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(6, 95)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 13)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Port 1"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"none", "gamepad", "zapper", "powerpada", "powerpadb", "arkanoid"})
        Me.ComboBox7.Location = New System.Drawing.Point(204, 92)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox7.TabIndex = 10
        Me.ComboBox7.Text = "gamepad"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"none", "gamepad", "zapper", "powerpada", "powerpadb", "arkanoid"})
        Me.ComboBox6.Location = New System.Drawing.Point(65, 92)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox6.TabIndex = 8
        Me.ComboBox6.Text = "gamepad"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox21)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.WSF)
        Me.GroupBox8.Controls.Add(Me.WSM)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.REDw)
        Me.GroupBox8.Controls.Add(Me.ComboBox5)
        Me.GroupBox8.Controls.Add(Me.ComboBox4)
        Me.GroupBox8.Controls.Add(Me.ComboBox3)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.TextBox8)
        Me.GroupBox8.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(302, 105)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "WonderSwan owner"
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"a", "b", "o", "ab"})
        Me.ComboBox21.Location = New System.Drawing.Point(50, 72)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox21.TabIndex = 10
        Me.ComboBox21.Text = "o"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(6, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Blood"
        '
        'WSF
        '
        Me.WSF.AutoSize = True
        Me.WSF.Checked = True
        Me.WSF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WSF.Location = New System.Drawing.Point(150, 74)
        Me.WSF.Name = "WSF"
        Me.WSF.Size = New System.Drawing.Size(61, 17)
        Me.WSF.TabIndex = 12
        Me.WSF.TabStop = True
        Me.WSF.Text = "Female"
        Me.WSF.UseVisualStyleBackColor = True
        '
        'WSM
        '
        Me.WSM.AutoSize = True
        Me.WSM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WSM.Location = New System.Drawing.Point(220, 74)
        Me.WSM.Name = "WSM"
        Me.WSM.Size = New System.Drawing.Size(49, 17)
        Me.WSM.TabIndex = 13
        Me.WSM.TabStop = True
        Me.WSM.Text = "Male"
        Me.WSM.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(110, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Sex"
        '
        'REDw
        '
        Me.REDw.AutoSize = True
        Me.REDw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.REDw.Location = New System.Drawing.Point(185, 21)
        Me.REDw.Name = "REDw"
        Me.REDw.Size = New System.Drawing.Size(84, 17)
        Me.REDw.TabIndex = 2
        Me.REDw.Text = "Rotate input"
        Me.REDw.UseVisualStyleBackColor = True
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(222, 45)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(55, 21)
        Me.ComboBox5.TabIndex = 8
        Me.ComboBox5.Text = "1989"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.ComboBox4.Location = New System.Drawing.Point(140, 45)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox4.TabIndex = 6
        Me.ComboBox4.Text = "6"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(50, 45)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox3.TabIndex = 4
        Me.ComboBox3.Text = "23"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(98, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Month"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(188, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Year"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(6, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Day"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(6, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Name"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(50, 19)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(120, 20)
        Me.TextBox8.TabIndex = 1
        Me.TextBox8.Text = "Mednafen"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LLP)
        Me.GroupBox6.Controls.Add(Me.RED)
        Me.GroupBox6.Location = New System.Drawing.Point(312, 117)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(302, 46)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Lynx"
        '
        'LLP
        '
        Me.LLP.AutoSize = True
        Me.LLP.Checked = True
        Me.LLP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LLP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LLP.Location = New System.Drawing.Point(9, 19)
        Me.LLP.Name = "LLP"
        Me.LLP.Size = New System.Drawing.Size(91, 17)
        Me.LLP.TabIndex = 0
        Me.LLP.Text = "Lowpass filter"
        Me.LLP.UseVisualStyleBackColor = True
        '
        'RED
        '
        Me.RED.AutoSize = True
        Me.RED.Checked = True
        Me.RED.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RED.Location = New System.Drawing.Point(160, 19)
        Me.RED.Name = "RED"
        Me.RED.Size = New System.Drawing.Size(84, 17)
        Me.RED.TabIndex = 1
        Me.RED.Text = "Rotate input"
        Me.RED.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.NGJ)
        Me.GroupBox7.Controls.Add(Me.NGE)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Location = New System.Drawing.Point(312, 169)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(302, 46)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Neo Geo Pocket"
        '
        'NGJ
        '
        Me.NGJ.AutoSize = True
        Me.NGJ.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NGJ.Location = New System.Drawing.Point(160, 19)
        Me.NGJ.Name = "NGJ"
        Me.NGJ.Size = New System.Drawing.Size(73, 17)
        Me.NGJ.TabIndex = 2
        Me.NGJ.TabStop = True
        Me.NGJ.Text = "Japanese"
        Me.NGJ.UseVisualStyleBackColor = True
        '
        'NGE
        '
        Me.NGE.AutoSize = True
        Me.NGE.Checked = True
        Me.NGE.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NGE.Location = New System.Drawing.Point(85, 19)
        Me.NGE.Name = "NGE"
        Me.NGE.Size = New System.Drawing.Size(60, 17)
        Me.NGE.TabIndex = 1
        Me.NGE.TabStop = True
        Me.NGE.Text = "English"
        Me.NGE.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(6, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Language"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Bios_Ena)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.TextBox9)
        Me.GroupBox5.Controls.Add(Me.Button11)
        Me.GroupBox5.Location = New System.Drawing.Point(312, 221)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(302, 46)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Game Boy Advance"
        '
        'Bios_Ena
        '
        Me.Bios_Ena.AutoSize = True
        Me.Bios_Ena.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bios_Ena.Location = New System.Drawing.Point(9, 19)
        Me.Bios_Ena.Name = "Bios_Ena"
        Me.Bios_Ena.Size = New System.Drawing.Size(72, 17)
        Me.Bios_Ena.TabIndex = 0
        Me.Bios_Ena.Text = "Use BIOS"
        Me.Bios_Ena.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(90, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "BIOS"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(125, 17)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(136, 20)
        Me.TextBox9.TabIndex = 2
        '
        'Button11
        '
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(267, 15)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 23)
        Me.Button11.TabIndex = 3
        Me.Button11.Text = "..."
        Me.Button11.UseVisualStyleBackColor = True
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.GroupBox34)
        Me.TabPage7.Controls.Add(Me.GroupBox33)
        Me.TabPage7.Controls.Add(Me.GroupBox24)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(620, 325)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "PlayStation/SNES/Mega Drive"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.ComboBox23)
        Me.GroupBox34.Controls.Add(Me.CheckBox6)
        Me.GroupBox34.Controls.Add(Me.CheckBox5)
        Me.GroupBox34.Controls.Add(Me.CheckBox4)
        Me.GroupBox34.Controls.Add(Me.ComboBox20)
        Me.GroupBox34.Controls.Add(Me.SPUq)
        Me.GroupBox34.Controls.Add(Me.TrackBar4)
        Me.GroupBox34.Controls.Add(Me.Label116)
        Me.GroupBox34.Controls.Add(Me.ComboBox18)
        Me.GroupBox34.Controls.Add(Me.ComboBox19)
        Me.GroupBox34.Controls.Add(Me.Label114)
        Me.GroupBox34.Controls.Add(Me.Label115)
        Me.GroupBox34.Controls.Add(Me.TextBox28)
        Me.GroupBox34.Controls.Add(Me.Button45)
        Me.GroupBox34.Controls.Add(Me.Label113)
        Me.GroupBox34.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(300, 184)
        Me.GroupBox34.TabIndex = 0
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "PlayStation"
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"jp", "na", "eu"})
        Me.ComboBox23.Location = New System.Drawing.Point(101, 154)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox23.TabIndex = 13
        Me.ComboBox23.Text = "jp"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox6.Location = New System.Drawing.Point(9, 156)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.Text = "Force region"
        Me.ToolTip1.SetToolTip(Me.CheckBox6, "Use the region selected beside instead of the one of the disc")
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox5.Location = New System.Drawing.Point(160, 129)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox5.TabIndex = 11
        Me.CheckBox5.Text = "Multitap port 2"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox4.Location = New System.Drawing.Point(160, 102)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox4.TabIndex = 8
        Me.CheckBox4.Text = "Multitap port 1"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"jp", "na", "eu"})
        Me.ComboBox20.Location = New System.Drawing.Point(50, 19)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox20.TabIndex = 1
        Me.ComboBox20.Text = "na"
        Me.ToolTip1.SetToolTip(Me.ComboBox20, "Region of the BIOS")
        '
        'SPUq
        '
        Me.SPUq.AutoSize = True
        Me.SPUq.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SPUq.Location = New System.Drawing.Point(29, 73)
        Me.SPUq.Name = "SPUq"
        Me.SPUq.Size = New System.Drawing.Size(14, 13)
        Me.SPUq.TabIndex = 5
        Me.SPUq.Text = "5"
        '
        'TrackBar4
        '
        Me.TrackBar4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TrackBar4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar4.Location = New System.Drawing.Point(98, 48)
        Me.TrackBar4.Maximum = 10
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(194, 45)
        Me.TrackBar4.TabIndex = 6
        Me.TrackBar4.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip1.SetToolTip(Me.TrackBar4, "Scroll the bar to set the SPU resampling quality")
        Me.TrackBar4.Value = 5
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(6, 57)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(62, 13)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "SPU quality"
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"none", "gamepad", "dualshock", "dualanalog", "analogjoy", "mouse", "negcon", "guncon", "justifier", "dancepad"})
        Me.ComboBox18.Location = New System.Drawing.Point(50, 100)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(95, 21)
        Me.ComboBox18.TabIndex = 7
        Me.ComboBox18.Text = "gamepad"
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"none", "gamepad", "dualshock", "dualanalog", "analogjoy", "mouse", "negcon", "guncon", "justifier", "dancepad"})
        Me.ComboBox19.Location = New System.Drawing.Point(50, 127)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(95, 21)
        Me.ComboBox19.TabIndex = 10
        Me.ComboBox19.Text = "gamepad"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(6, 103)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(36, 13)
        Me.Label114.TabIndex = 6
        Me.Label114.Text = "Port 1"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(6, 130)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(36, 13)
        Me.Label115.TabIndex = 9
        Me.Label115.Text = "Port 2"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(101, 19)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(160, 20)
        Me.TextBox28.TabIndex = 2
        '
        'Button45
        '
        Me.Button45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button45.Location = New System.Drawing.Point(267, 17)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(23, 23)
        Me.Button45.TabIndex = 3
        Me.Button45.Text = "..."
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(6, 22)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(32, 13)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "BIOS"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.SAR)
        Me.GroupBox33.Controls.Add(Me.EMTSN2)
        Me.GroupBox33.Controls.Add(Me.EMTSN1)
        Me.GroupBox33.Controls.Add(Me.ComboBox16)
        Me.GroupBox33.Controls.Add(Me.ComboBox17)
        Me.GroupBox33.Controls.Add(Me.Label112)
        Me.GroupBox33.Controls.Add(Me.Label110)
        Me.GroupBox33.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(302, 100)
        Me.GroupBox33.TabIndex = 1
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "SNES"
        '
        'SAR
        '
        Me.SAR.AutoSize = True
        Me.SAR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SAR.Location = New System.Drawing.Point(9, 75)
        Me.SAR.Name = "SAR"
        Me.SAR.Size = New System.Drawing.Size(94, 17)
        Me.SAR.TabIndex = 6
        Me.SAR.Text = "Correct aspect"
        Me.SAR.UseVisualStyleBackColor = True
        '
        'EMTSN2
        '
        Me.EMTSN2.AutoSize = True
        Me.EMTSN2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EMTSN2.Location = New System.Drawing.Point(160, 48)
        Me.EMTSN2.Name = "EMTSN2"
        Me.EMTSN2.Size = New System.Drawing.Size(93, 17)
        Me.EMTSN2.TabIndex = 5
        Me.EMTSN2.Text = "Multitap port 2"
        Me.EMTSN2.UseVisualStyleBackColor = True
        '
        'EMTSN1
        '
        Me.EMTSN1.AutoSize = True
        Me.EMTSN1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EMTSN1.Location = New System.Drawing.Point(160, 21)
        Me.EMTSN1.Name = "EMTSN1"
        Me.EMTSN1.Size = New System.Drawing.Size(93, 17)
        Me.EMTSN1.TabIndex = 2
        Me.EMTSN1.Text = "Multitap port 1"
        Me.EMTSN1.UseVisualStyleBackColor = True
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"none", "gamepad", "mouse"})
        Me.ComboBox16.Location = New System.Drawing.Point(50, 19)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(95, 21)
        Me.ComboBox16.TabIndex = 1
        Me.ComboBox16.Text = "gamepad"
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"none", "gamepad", "mouse"})
        Me.ComboBox17.Location = New System.Drawing.Point(50, 46)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(95, 21)
        Me.ComboBox17.TabIndex = 4
        Me.ComboBox17.Text = "gamepad"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(6, 22)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(36, 13)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "Port 1"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(6, 49)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(36, 13)
        Me.Label110.TabIndex = 3
        Me.Label110.Text = "Port 2"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label37)
        Me.GroupBox24.Controls.Add(Me.ComboBox14)
        Me.GroupBox24.Controls.Add(Me.Label67)
        Me.GroupBox24.Controls.Add(Me.ComboBox15)
        Me.GroupBox24.Controls.Add(Me.TextBox30)
        Me.GroupBox24.Controls.Add(Me.Button34)
        Me.GroupBox24.Controls.Add(Me.Label70)
        Me.GroupBox24.Controls.Add(Me.Label69)
        Me.GroupBox24.Controls.Add(Me.MRG)
        Me.GroupBox24.Controls.Add(Me.MAR)
        Me.GroupBox24.Location = New System.Drawing.Point(312, 112)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(302, 130)
        Me.GroupBox24.TabIndex = 2
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Mega Drive"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(6, 49)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 13)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Port 1"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"none", "gamepad2", "gamepad", "gamepad6", "megamouse"})
        Me.ComboBox14.Location = New System.Drawing.Point(60, 46)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(95, 21)
        Me.ComboBox14.TabIndex = 4
        Me.ComboBox14.Text = "gamepad"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(6, 76)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(36, 13)
        Me.Label67.TabIndex = 5
        Me.Label67.Text = "Port 2"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"none", "gamepad2", "gamepad", "gamepad6", "megamouse"})
        Me.ComboBox15.Location = New System.Drawing.Point(60, 73)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(95, 21)
        Me.ComboBox15.TabIndex = 6
        Me.ComboBox15.Text = "gamepad"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(60, 19)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(201, 20)
        Me.TextBox30.TabIndex = 1
        '
        'Button34
        '
        Me.Button34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button34.Location = New System.Drawing.Point(267, 17)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(23, 23)
        Me.Button34.TabIndex = 2
        Me.Button34.Text = "..."
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(6, 22)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 13)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "CD BIOS"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(6, 103)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(41, 13)
        Me.Label69.TabIndex = 7
        Me.Label69.Text = "Region"
        '
        'MRG
        '
        Me.MRG.FormattingEnabled = True
        Me.MRG.Items.AddRange(New Object() {"game", "overseas_ntsc", "overseas_pal", "domestic_ntsc", "domestic_pal"})
        Me.MRG.Location = New System.Drawing.Point(60, 100)
        Me.MRG.Name = "MRG"
        Me.MRG.Size = New System.Drawing.Size(95, 21)
        Me.MRG.TabIndex = 8
        Me.MRG.Text = "game"
        '
        'MAR
        '
        Me.MAR.AutoSize = True
        Me.MAR.Checked = True
        Me.MAR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MAR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MAR.Location = New System.Drawing.Point(170, 102)
        Me.MAR.Name = "MAR"
        Me.MAR.Size = New System.Drawing.Size(94, 17)
        Me.MAR.TabIndex = 9
        Me.MAR.Text = "Correct aspect"
        Me.MAR.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.GroupBox29)
        Me.TabPage6.Controls.Add(Me.GroupBox28)
        Me.TabPage6.Controls.Add(Me.GroupBox27)
        Me.TabPage6.Controls.Add(Me.GroupBox26)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(620, 325)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "Recording/Netplay/Audio converter"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Button50)
        Me.GroupBox29.Controls.Add(Me.Button49)
        Me.GroupBox29.Controls.Add(Me.Button48)
        Me.GroupBox29.Controls.Add(Me.DelS)
        Me.GroupBox29.Controls.Add(Me.Label100)
        Me.GroupBox29.Controls.Add(Me.ProgressBar1)
        Me.GroupBox29.Controls.Add(Me.MW)
        Me.GroupBox29.Controls.Add(Me.TotFile)
        Me.GroupBox29.Controls.Add(Me.Label102)
        Me.GroupBox29.Controls.Add(Me.SingFile)
        Me.GroupBox29.Controls.Add(Me.ListAddsFile)
        Me.GroupBox29.Controls.Add(Me.Convert)
        Me.GroupBox29.Controls.Add(Me.Label101)
        Me.GroupBox29.Controls.Add(Me.Button44)
        Me.GroupBox29.Controls.Add(Me.CUE2)
        Me.GroupBox29.Controls.Add(Me.Label99)
        Me.GroupBox29.Controls.Add(Me.CUE1)
        Me.GroupBox29.Controls.Add(Me.Label98)
        Me.GroupBox29.Location = New System.Drawing.Point(312, 112)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(302, 207)
        Me.GroupBox29.TabIndex = 3
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Audio converter"
        '
        'Button50
        '
        Me.Button50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button50.Location = New System.Drawing.Point(198, 103)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(96, 23)
        Me.Button50.TabIndex = 9
        Me.Button50.Text = "Open folder"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button49.Location = New System.Drawing.Point(198, 75)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(96, 23)
        Me.Button49.TabIndex = 8
        Me.Button49.Text = "Clear"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button48.Location = New System.Drawing.Point(198, 47)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(96, 23)
        Me.Button48.TabIndex = 7
        Me.Button48.Text = "Remove"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'DelS
        '
        Me.DelS.AutoSize = True
        Me.DelS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DelS.Location = New System.Drawing.Point(198, 131)
        Me.DelS.Name = "DelS"
        Me.DelS.Size = New System.Drawing.Size(96, 17)
        Me.DelS.TabIndex = 11
        Me.DelS.Text = "Delete sources"
        Me.ToolTip1.SetToolTip(Me.DelS, "Delete the source files after the conversion")
        Me.DelS.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(6, 162)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(49, 13)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "Progress"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(60, 158)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(190, 20)
        Me.ProgressBar1.TabIndex = 13
        '
        'MW
        '
        Me.MW.AutoSize = True
        Me.MW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MW.Location = New System.Drawing.Point(256, 162)
        Me.MW.Name = "MW"
        Me.MW.Size = New System.Drawing.Size(0, 13)
        Me.MW.TabIndex = 14
        '
        'TotFile
        '
        Me.TotFile.AutoSize = True
        Me.TotFile.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TotFile.Location = New System.Drawing.Point(65, 188)
        Me.TotFile.Name = "TotFile"
        Me.TotFile.Size = New System.Drawing.Size(14, 13)
        Me.TotFile.TabIndex = 16
        Me.TotFile.Text = "0"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(6, 188)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(56, 13)
        Me.Label102.TabIndex = 15
        Me.Label102.Text = "Files done"
        '
        'SingFile
        '
        Me.SingFile.AutoSize = True
        Me.SingFile.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SingFile.Location = New System.Drawing.Point(90, 188)
        Me.SingFile.Name = "SingFile"
        Me.SingFile.Size = New System.Drawing.Size(0, 13)
        Me.SingFile.TabIndex = 17
        '
        'ListAddsFile
        '
        Me.ListAddsFile.ContextMenuStrip = Me.AggSFile
        Me.ListAddsFile.FormattingEnabled = True
        Me.ListAddsFile.HorizontalScrollbar = True
        Me.ListAddsFile.Location = New System.Drawing.Point(9, 47)
        Me.ListAddsFile.Name = "ListAddsFile"
        Me.ListAddsFile.Size = New System.Drawing.Size(183, 82)
        Me.ListAddsFile.TabIndex = 6
        '
        'AggSFile
        '
        Me.AggSFile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAudioFilesToolStripMenuItem})
        Me.AggSFile.Name = "AggSFile"
        Me.AggSFile.Size = New System.Drawing.Size(153, 26)
        '
        'AddAudioFilesToolStripMenuItem
        '
        Me.AddAudioFilesToolStripMenuItem.Name = "AddAudioFilesToolStripMenuItem"
        Me.AddAudioFilesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AddAudioFilesToolStripMenuItem.Text = "Add audio files"
        '
        'Convert
        '
        Me.Convert.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Convert.Location = New System.Drawing.Point(244, 17)
        Me.Convert.Name = "Convert"
        Me.Convert.Size = New System.Drawing.Size(50, 23)
        Me.Convert.TabIndex = 5
        Me.Convert.Text = "Convert"
        Me.Convert.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(6, 134)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(141, 13)
        Me.Label101.TabIndex = 10
        Me.Label101.Text = "Right click the list to add files"
        '
        'Button44
        '
        Me.Button44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button44.Location = New System.Drawing.Point(198, 17)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(40, 23)
        Me.Button44.TabIndex = 4
        Me.Button44.Text = "Add"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'CUE2
        '
        Me.CUE2.FormattingEnabled = True
        Me.CUE2.Items.AddRange(New Object() {"WAV"})
        Me.CUE2.Location = New System.Drawing.Point(126, 19)
        Me.CUE2.Name = "CUE2"
        Me.CUE2.Size = New System.Drawing.Size(55, 21)
        Me.CUE2.TabIndex = 3
        Me.CUE2.Text = "WAV"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(104, 22)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(20, 13)
        Me.Label99.TabIndex = 2
        Me.Label99.Text = "To"
        '
        'CUE1
        '
        Me.CUE1.FormattingEnabled = True
        Me.CUE1.Items.AddRange(New Object() {"MP3"})
        Me.CUE1.Location = New System.Drawing.Point(42, 19)
        Me.CUE1.Name = "CUE1"
        Me.CUE1.Size = New System.Drawing.Size(55, 21)
        Me.CUE1.TabIndex = 1
        Me.CUE1.Text = "MP3"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(6, 22)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(31, 13)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "From"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Button42)
        Me.GroupBox28.Controls.Add(Me.Button41)
        Me.GroupBox28.Controls.Add(Me.S_PASS)
        Me.GroupBox28.Controls.Add(Me.Label96)
        Me.GroupBox28.Controls.Add(Me.S_POR)
        Me.GroupBox28.Controls.Add(Me.Label95)
        Me.GroupBox28.Controls.Add(Me.C_TIM)
        Me.GroupBox28.Controls.Add(Me.Label94)
        Me.GroupBox28.Controls.Add(Me.M_CLI)
        Me.GroupBox28.Controls.Add(Me.Label93)
        Me.GroupBox28.Controls.Add(Me.Button40)
        Me.GroupBox28.Controls.Add(Me.L_IP)
        Me.GroupBox28.Location = New System.Drawing.Point(6, 136)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(300, 122)
        Me.GroupBox28.TabIndex = 1
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Netplay server"
        '
        'Button42
        '
        Me.Button42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button42.Location = New System.Drawing.Point(168, 71)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(126, 23)
        Me.Button42.TabIndex = 10
        Me.Button42.Text = "Open standard.conf"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button41.Location = New System.Drawing.Point(87, 71)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(75, 23)
        Me.Button41.TabIndex = 9
        Me.Button41.Text = "Stop server"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'S_PASS
        '
        Me.S_PASS.Location = New System.Drawing.Point(96, 45)
        Me.S_PASS.Name = "S_PASS"
        Me.S_PASS.Size = New System.Drawing.Size(50, 20)
        Me.S_PASS.TabIndex = 5
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(6, 48)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(54, 13)
        Me.Label96.TabIndex = 4
        Me.Label96.Text = "Password"
        '
        'S_POR
        '
        Me.S_POR.Location = New System.Drawing.Point(96, 19)
        Me.S_POR.Name = "S_POR"
        Me.S_POR.Size = New System.Drawing.Size(50, 20)
        Me.S_POR.TabIndex = 1
        Me.S_POR.Text = "4046"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(6, 22)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(27, 13)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "Port"
        '
        'C_TIM
        '
        Me.C_TIM.Location = New System.Drawing.Point(249, 45)
        Me.C_TIM.Name = "C_TIM"
        Me.C_TIM.Size = New System.Drawing.Size(45, 20)
        Me.C_TIM.TabIndex = 7
        Me.C_TIM.Text = "5"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(160, 48)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(84, 13)
        Me.Label94.TabIndex = 6
        Me.Label94.Text = "Connect timeout"
        '
        'M_CLI
        '
        Me.M_CLI.Location = New System.Drawing.Point(249, 19)
        Me.M_CLI.Name = "M_CLI"
        Me.M_CLI.Size = New System.Drawing.Size(45, 20)
        Me.M_CLI.TabIndex = 3
        Me.M_CLI.Text = "50"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(160, 22)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(59, 13)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "Max clients"
        '
        'Button40
        '
        Me.Button40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button40.Location = New System.Drawing.Point(6, 71)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(75, 23)
        Me.Button40.TabIndex = 8
        Me.Button40.Text = "Start server"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'L_IP
        '
        Me.L_IP.AutoSize = True
        Me.L_IP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_IP.Location = New System.Drawing.Point(6, 102)
        Me.L_IP.Name = "L_IP"
        Me.L_IP.Size = New System.Drawing.Size(17, 13)
        Me.L_IP.TabIndex = 11
        Me.L_IP.Text = "IP"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.netsf)
        Me.GroupBox27.Controls.Add(Me.Label91)
        Me.GroupBox27.Controls.Add(Me.netplayer)
        Me.GroupBox27.Controls.Add(Me.netnick)
        Me.GroupBox27.Controls.Add(Me.Label90)
        Me.GroupBox27.Controls.Add(Me.netpass)
        Me.GroupBox27.Controls.Add(Me.Label89)
        Me.GroupBox27.Controls.Add(Me.port)
        Me.GroupBox27.Controls.Add(Me.Label88)
        Me.GroupBox27.Controls.Add(Me.host)
        Me.GroupBox27.Controls.Add(Me.Label87)
        Me.GroupBox27.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(302, 100)
        Me.GroupBox27.TabIndex = 2
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Netplay"
        '
        'netsf
        '
        Me.netsf.AutoSize = True
        Me.netsf.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.netsf.Location = New System.Drawing.Point(181, 73)
        Me.netsf.Name = "netsf"
        Me.netsf.Size = New System.Drawing.Size(73, 17)
        Me.netsf.TabIndex = 10
        Me.netsf.Text = "Small font"
        Me.netsf.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(178, 48)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(69, 13)
        Me.Label91.TabIndex = 6
        Me.Label91.Text = "Local players"
        '
        'netplayer
        '
        Me.netplayer.FormattingEnabled = True
        Me.netplayer.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.netplayer.Location = New System.Drawing.Point(252, 45)
        Me.netplayer.Name = "netplayer"
        Me.netplayer.Size = New System.Drawing.Size(42, 21)
        Me.netplayer.TabIndex = 7
        Me.netplayer.Text = "1"
        '
        'netnick
        '
        Me.netnick.Location = New System.Drawing.Point(62, 45)
        Me.netnick.Name = "netnick"
        Me.netnick.Size = New System.Drawing.Size(110, 20)
        Me.netnick.TabIndex = 5
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(6, 48)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(27, 13)
        Me.Label90.TabIndex = 4
        Me.Label90.Text = "Nick"
        '
        'netpass
        '
        Me.netpass.Location = New System.Drawing.Point(62, 71)
        Me.netpass.Name = "netpass"
        Me.netpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.netpass.Size = New System.Drawing.Size(110, 20)
        Me.netpass.TabIndex = 9
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(6, 74)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(54, 13)
        Me.Label89.TabIndex = 8
        Me.Label89.Text = "Password"
        '
        'port
        '
        Me.port.Location = New System.Drawing.Point(252, 19)
        Me.port.Name = "port"
        Me.port.Size = New System.Drawing.Size(42, 20)
        Me.port.TabIndex = 3
        Me.port.Text = "4046"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(178, 22)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(27, 13)
        Me.Label88.TabIndex = 2
        Me.Label88.Text = "Port"
        '
        'host
        '
        Me.host.Location = New System.Drawing.Point(62, 19)
        Me.host.Name = "host"
        Me.host.Size = New System.Drawing.Size(110, 20)
        Me.host.TabIndex = 1
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(6, 22)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(29, 13)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Host"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.FNSAR)
        Me.GroupBox26.Controls.Add(Me.vcodec)
        Me.GroupBox26.Controls.Add(Me.Label86)
        Me.GroupBox26.Controls.Add(Me.Label85)
        Me.GroupBox26.Controls.Add(Me.Button39)
        Me.GroupBox26.Controls.Add(Me.TextBox34)
        Me.GroupBox26.Controls.Add(Me.MOV)
        Me.GroupBox26.Controls.Add(Me.Label20)
        Me.GroupBox26.Controls.Add(Me.Button38)
        Me.GroupBox26.Controls.Add(Me.TextBox31)
        Me.GroupBox26.Controls.Add(Me.SND)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(300, 124)
        Me.GroupBox26.TabIndex = 0
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Recording"
        '
        'FNSAR
        '
        Me.FNSAR.AutoSize = True
        Me.FNSAR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FNSAR.Location = New System.Drawing.Point(150, 73)
        Me.FNSAR.Name = "FNSAR"
        Me.FNSAR.Size = New System.Drawing.Size(137, 17)
        Me.FNSAR.TabIndex = 8
        Me.FNSAR.Text = "Name files after the rom"
        Me.ToolTip1.SetToolTip(Me.FNSAR, "Name the recorded files after the rom")
        Me.FNSAR.UseVisualStyleBackColor = True
        '
        'vcodec
        '
        Me.vcodec.FormattingEnabled = True
        Me.vcodec.Items.AddRange(New Object() {"raw", "cscd", "png"})
        Me.vcodec.Location = New System.Drawing.Point(80, 71)
        Me.vcodec.Name = "vcodec"
        Me.vcodec.Size = New System.Drawing.Size(55, 21)
        Me.vcodec.TabIndex = 7
        Me.vcodec.Text = "cscd"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(6, 74)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(66, 13)
        Me.Label86.TabIndex = 6
        Me.Label86.Text = "Video codec"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(6, 48)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(51, 13)
        Me.Label85.TabIndex = 3
        Me.Label85.Text = "Movie file"
        '
        'Button39
        '
        Me.Button39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button39.Location = New System.Drawing.Point(267, 43)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(23, 23)
        Me.Button39.TabIndex = 5
        Me.Button39.Text = "..."
        Me.Button39.UseVisualStyleBackColor = True
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(70, 45)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(191, 20)
        Me.TextBox34.TabIndex = 4
        '
        'MOV
        '
        Me.MOV.AutoSize = True
        Me.MOV.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MOV.Location = New System.Drawing.Point(150, 98)
        Me.MOV.Name = "MOV"
        Me.MOV.Size = New System.Drawing.Size(90, 17)
        Me.MOV.TabIndex = 10
        Me.MOV.Text = "Record movie"
        Me.MOV.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(6, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Sound file"
        '
        'Button38
        '
        Me.Button38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button38.Location = New System.Drawing.Point(267, 17)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(23, 23)
        Me.Button38.TabIndex = 2
        Me.Button38.Text = "..."
        Me.Button38.UseVisualStyleBackColor = True
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(70, 19)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(191, 20)
        Me.TextBox31.TabIndex = 1
        '
        'SND
        '
        Me.SND.AutoSize = True
        Me.SND.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SND.Location = New System.Drawing.Point(9, 98)
        Me.SND.Name = "SND"
        Me.SND.Size = New System.Drawing.Size(92, 17)
        Me.SND.TabIndex = 9
        Me.SND.Text = "Record sound"
    End Sub

End Class
