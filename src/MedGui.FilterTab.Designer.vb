Partial Class MedGui
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MedGui))
        '
        'FRS
        '
        Me.FRS.Location = New System.Drawing.Point(151, 295)
        Me.FRS.Name = "FRS"
        Me.FRS.Size = New System.Drawing.Size(74, 17)
        Me.FRS.TabIndex = 28
        Me.FRS.Text = "&Frameskip"
        Me.ToolTip1.SetToolTip(Me.FRS, "Enable/Disable Frameskip in game")
        Me.FRS.UseVisualStyleBackColor = True
        '
        'STR
        '
        Me.STR.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "STRETCH", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.STR.FormattingEnabled = True
        Me.STR.Items.AddRange(New Object() {"0", "full", "aspect", "aspect_int", "aspect_mult2"})
        Me.STR.Location = New System.Drawing.Point(411, 293)
        Me.STR.Name = "STR"
        Me.STR.Size = New System.Drawing.Size(87, 21)
        Me.STR.TabIndex = 26
        Me.STR.Text = My.MySettings.Default.STRETCH
        Me.ToolTip1.SetToolTip(Me.STR, resources.GetString("STR.ToolTip"))
        '
        'VS
        '
        Me.VS.AutoSize = True
        Me.VS.Checked = My.MySettings.Default.VSYNC
        Me.VS.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VSYNC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VS.Location = New System.Drawing.Point(91, 295)
        Me.VS.Name = "VS"
        Me.VS.Size = New System.Drawing.Size(55, 17)
        Me.VS.TabIndex = 21
        Me.VS.Text = "&Vsync"
        Me.ToolTip1.SetToolTip(Me.VS, "Attempt to synchronize OpenGL page flips to vertical retrace period")
        Me.VS.UseVisualStyleBackColor = True
        '
        'FUS
        '
        Me.FUS.AutoSize = True
        Me.FUS.Checked = My.MySettings.Default.FULL_SCREEN
        Me.FUS.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FULL_SCREEN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FUS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FUS.Location = New System.Drawing.Point(7, 295)
        Me.FUS.Name = "FUS"
        Me.FUS.Size = New System.Drawing.Size(79, 17)
        Me.FUS.TabIndex = 20
        Me.FUS.Text = "Full Scr&een"
        Me.ToolTip1.SetToolTip(Me.FUS, "Enable/Disable Full screen")
        Me.FUS.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.GroupBox20)
        Me.TabPage4.Controls.Add(Me.GroupBox32)
        Me.TabPage4.Controls.Add(Me.GroupBox19)
        Me.TabPage4.Controls.Add(Me.GroupBox18)
        Me.TabPage4.Controls.Add(Me.GroupBox31)
        Me.TabPage4.Controls.Add(Me.GroupBox17)
        Me.TabPage4.Controls.Add(Me.GroupBox30)
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(620, 325)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Filter/ROM Path"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Custom)
        Me.GroupBox20.Controls.Add(Me.Label56)
        Me.GroupBox20.Location = New System.Drawing.Point(306, 283)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(294, 36)
        Me.GroupBox20.TabIndex = 30
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Custom"
        '
        'Custom
        '
        Me.Custom.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CUSTOM_PAR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Custom.Location = New System.Drawing.Point(95, 11)
        Me.Custom.Name = "Custom"
        Me.Custom.Size = New System.Drawing.Size(184, 20)
        Me.Custom.TabIndex = 23
        Me.Custom.Text = My.MySettings.Default.CUSTOM_PAR
        Me.ToolTip1.SetToolTip(Me.Custom, "You can input your custom emulation parameters." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press Help button to know all parameters")
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(6, 15)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(60, 13)
        Me.Label56.TabIndex = 22
        Me.Label56.Text = "Parameters"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label106)
        Me.GroupBox32.Controls.Add(Me.Label107)
        Me.GroupBox32.Controls.Add(Me.Label108)
        Me.GroupBox32.Controls.Add(Me.ComboBox10)
        Me.GroupBox32.Controls.Add(Me.ComboBox11)
        Me.GroupBox32.Controls.Add(Me.ComboBox12)
        Me.GroupBox32.Controls.Add(Me.Label109)
        Me.GroupBox32.Controls.Add(Me.ComboBox13)
        Me.GroupBox32.Location = New System.Drawing.Point(6, 244)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(294, 75)
        Me.GroupBox32.TabIndex = 28
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Scaling Factor"
        Me.ToolTip1.SetToolTip(Me.GroupBox32, "Specify the scaling factor for each axis")
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(169, 45)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(51, 13)
        Me.Label106.TabIndex = 29
        Me.Label106.Text = "Y axis FS"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(169, 20)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(35, 13)
        Me.Label107.TabIndex = 28
        Me.Label107.Text = "Y axis"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(6, 45)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(51, 13)
        Me.Label108.TabIndex = 27
        Me.Label108.Text = "X axis FS"
        '
        'ComboBox10
        '
        Me.ComboBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "S_FACTORY_Y_F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox10.Location = New System.Drawing.Point(239, 42)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(47, 21)
        Me.ComboBox10.TabIndex = 26
        Me.ComboBox10.Text = My.MySettings.Default.S_FACTORY_Y_F
        '
        'ComboBox11
        '
        Me.ComboBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "S_FACTORY_X_F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox11.Location = New System.Drawing.Point(102, 42)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(47, 21)
        Me.ComboBox11.TabIndex = 25
        Me.ComboBox11.Text = My.MySettings.Default.S_FACTORY_X_F
        '
        'ComboBox12
        '
        Me.ComboBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "S_FACTORY_Y", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox12.Location = New System.Drawing.Point(239, 17)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(47, 21)
        Me.ComboBox12.TabIndex = 24
        Me.ComboBox12.Text = My.MySettings.Default.S_FACTORY_Y
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(6, 21)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(35, 13)
        Me.Label109.TabIndex = 23
        Me.Label109.Text = "X axis"
        '
        'ComboBox13
        '
        Me.ComboBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "S_FACTORY_X", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox13.Location = New System.Drawing.Point(102, 16)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(47, 21)
        Me.ComboBox13.TabIndex = 22
        Me.ComboBox13.Text = My.MySettings.Default.S_FACTORY_X
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label55)
        Me.GroupBox19.Controls.Add(Me.Label54)
        Me.GroupBox19.Controls.Add(Me.Label53)
        Me.GroupBox19.Controls.Add(Me.YAF)
        Me.GroupBox19.Controls.Add(Me.XAF)
        Me.GroupBox19.Controls.Add(Me.YA)
        Me.GroupBox19.Controls.Add(Me.Label52)
        Me.GroupBox19.Controls.Add(Me.XA)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 244)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(294, 75)
        Me.GroupBox19.TabIndex = 28
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Scaling Factor"
        Me.ToolTip1.SetToolTip(Me.GroupBox19, "Specify the scaling factor for each axis")
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(169, 45)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(51, 13)
        Me.Label55.TabIndex = 29
        Me.Label55.Text = "Y axis FS"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(169, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(35, 13)
        Me.Label54.TabIndex = 28
        Me.Label54.Text = "Y axis"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(6, 45)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(51, 13)
        Me.Label53.TabIndex = 27
        Me.Label53.Text = "X axis FS"
        '
        'YAF
        '
        Me.YAF.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "S_FACTORY_Y_F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.YAF.FormattingEnabled = True
        Me.YAF.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.YAF.Location = New System.Drawing.Point(239, 42)
        Me.YAF.Name = "YAF"
        Me.YAF.Size = New System.Drawing.Size(47, 21)
        Me.YAF.TabIndex = 26
        Me.YAF.Text = My.MySettings.Default.S_FACTORY_Y_F
        '
        'XAF
        '
        Me.XAF.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "S_FACTORY_X_F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XAF.FormattingEnabled = True
        Me.XAF.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.XAF.Location = New System.Drawing.Point(102, 42)
        Me.XAF.Name = "XAF"
        Me.XAF.Size = New System.Drawing.Size(47, 21)
        Me.XAF.TabIndex = 25
        Me.XAF.Text = My.MySettings.Default.S_FACTORY_X_F
        '
        'YA
        '
        Me.YA.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "S_FACTORY_Y", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.YA.FormattingEnabled = True
        Me.YA.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.YA.Location = New System.Drawing.Point(239, 17)
        Me.YA.Name = "YA"
        Me.YA.Size = New System.Drawing.Size(47, 21)
        Me.YA.TabIndex = 24
        Me.YA.Text = My.MySettings.Default.S_FACTORY_Y
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(6, 21)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(35, 13)
        Me.Label52.TabIndex = 23
        Me.Label52.Text = "X axis"
        '
        'XA
        '
        Me.XA.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "S_FACTORY_X", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.XA.FormattingEnabled = True
        Me.XA.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.XA.Location = New System.Drawing.Point(102, 16)
        Me.XA.Name = "XA"
        Me.XA.Size = New System.Drawing.Size(47, 21)
        Me.XA.TabIndex = 22
        Me.XA.Text = My.MySettings.Default.S_FACTORY_X
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Button43)
        Me.GroupBox18.Controls.Add(Me.TextBox35)
        Me.GroupBox18.Controls.Add(Me.DefRom)
        Me.GroupBox18.Controls.Add(Me.Label51)
        Me.GroupBox18.Controls.Add(Me.Button28)
        Me.GroupBox18.Controls.Add(Me.Button20)
        Me.GroupBox18.Controls.Add(Me.TextBox25)
        Me.GroupBox18.Controls.Add(Me.Label49)
        Me.GroupBox18.Controls.Add(Me.Button26)
        Me.GroupBox18.Controls.Add(Me.TextBox23)
        Me.GroupBox18.Controls.Add(Me.Label50)
        Me.GroupBox18.Controls.Add(Me.Label48)
        Me.GroupBox18.Controls.Add(Me.Label47)
        Me.GroupBox18.Controls.Add(Me.Label46)
        Me.GroupBox18.Controls.Add(Me.Label45)
        Me.GroupBox18.Controls.Add(Me.Label44)
        Me.GroupBox18.Controls.Add(Me.Label43)
        Me.GroupBox18.Controls.Add(Me.Button27)
        Me.GroupBox18.Controls.Add(Me.Button25)
        Me.GroupBox18.Controls.Add(Me.Button24)
        Me.GroupBox18.Controls.Add(Me.Button23)
        Me.GroupBox18.Controls.Add(Me.Button22)
        Me.GroupBox18.Controls.Add(Me.Button21)
        Me.GroupBox18.Controls.Add(Me.TextBox24)
        Me.GroupBox18.Controls.Add(Me.TextBox22)
        Me.GroupBox18.Controls.Add(Me.TextBox21)
        Me.GroupBox18.Controls.Add(Me.TextBox20)
        Me.GroupBox18.Controls.Add(Me.TextBox19)
        Me.GroupBox18.Controls.Add(Me.TextBox18)
        Me.GroupBox18.Controls.Add(Me.TextBox17)
        Me.GroupBox18.Location = New System.Drawing.Point(306, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(294, 275)
        Me.GroupBox18.TabIndex = 26
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Path ROM"
        Me.ToolTip1.SetToolTip(Me.GroupBox18, "(Optional)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select your custom rom folders for each system")
        '
        'Button43
        '
        Me.Button43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button43.Location = New System.Drawing.Point(265, 10)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(23, 23)
        Me.Button43.TabIndex = 57
        Me.Button43.Text = "..."
        Me.Button43.UseVisualStyleBackColor = True
        '
        'TextBox35
        '
        Me.TextBox35.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_DEF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox35.Location = New System.Drawing.Point(95, 12)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(164, 20)
        Me.TextBox35.TabIndex = 56
        Me.TextBox35.Text = My.MySettings.Default.P_DEF
        '
        'DefRom
        '
        Me.DefRom.AutoSize = True
        Me.DefRom.Checked = My.MySettings.Default.DEF_ROM
        Me.DefRom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DefRom.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DEF_ROM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DefRom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DefRom.Location = New System.Drawing.Point(16, 14)
        Me.DefRom.Name = "DefRom"
        Me.DefRom.Size = New System.Drawing.Size(60, 17)
        Me.DefRom.TabIndex = 55
        Me.DefRom.Text = "Default"
        Me.ToolTip1.SetToolTip(Me.DefRom, "If selected it set the default path rom.")
        Me.DefRom.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(13, 145)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(62, 13)
        Me.Label51.TabIndex = 54
        Me.Label51.Text = "Mega Drive"
        '
        'Button28
        '
        Me.Button28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button28.Location = New System.Drawing.Point(265, 140)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(23, 23)
        Me.Button28.TabIndex = 53
        Me.Button28.Text = "..."
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(265, 35)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(23, 23)
        Me.Button20.TabIndex = 27
        Me.Button20.Text = "..."
        Me.Button20.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_SMS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox25.Location = New System.Drawing.Point(95, 142)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(164, 20)
        Me.TextBox25.TabIndex = 52
        Me.TextBox25.Text = My.MySettings.Default.P_SMS
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(13, 67)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(51, 13)
        Me.Label49.TabIndex = 51
        Me.Label49.Text = "GG/SMS"
        '
        'Button26
        '
        Me.Button26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button26.Location = New System.Drawing.Point(265, 62)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(23, 23)
        Me.Button26.TabIndex = 50
        Me.Button26.Text = "..."
        Me.Button26.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_GG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox23.Location = New System.Drawing.Point(95, 64)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(164, 20)
        Me.TextBox23.TabIndex = 49
        Me.TextBox23.Text = My.MySettings.Default.P_GG
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(13, 249)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(75, 13)
        Me.Label50.TabIndex = 48
        Me.Label50.Text = "WONDERSW"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(13, 223)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 13)
        Me.Label48.TabIndex = 46
        Me.Label48.Text = "PCE/PCFX"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(13, 197)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(58, 13)
        Me.Label47.TabIndex = 45
        Me.Label47.Text = "NES/Vboy"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(13, 171)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(81, 13)
        Me.Label46.TabIndex = 44
        Me.Label46.Text = "NeoGeoPocket"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(13, 119)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 13)
        Me.Label45.TabIndex = 43
        Me.Label45.Text = "Lynx"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(13, 93)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(36, 13)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "SNES"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(13, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 13)
        Me.Label43.TabIndex = 41
        Me.Label43.Text = "GB/GBA"
        '
        'Button27
        '
        Me.Button27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button27.Location = New System.Drawing.Point(265, 244)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(23, 23)
        Me.Button27.TabIndex = 40
        Me.Button27.Text = "..."
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(265, 218)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(23, 23)
        Me.Button25.TabIndex = 38
        Me.Button25.Text = "..."
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(265, 192)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(23, 23)
        Me.Button24.TabIndex = 37
        Me.Button24.Text = "..."
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button23.Location = New System.Drawing.Point(265, 166)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(23, 23)
        Me.Button23.TabIndex = 36
        Me.Button23.Text = "..."
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button22.Location = New System.Drawing.Point(265, 114)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(23, 23)
        Me.Button22.TabIndex = 35
        Me.Button22.Text = "..."
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(265, 88)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(23, 23)
        Me.Button21.TabIndex = 28
        Me.Button21.Text = "..."
        Me.Button21.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_WSW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox24.Location = New System.Drawing.Point(95, 246)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(164, 20)
        Me.TextBox24.TabIndex = 34
        Me.TextBox24.Text = My.MySettings.Default.P_WSW
        '
        'TextBox22
        '
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_PCE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox22.Location = New System.Drawing.Point(95, 220)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(164, 20)
        Me.TextBox22.TabIndex = 32
        Me.TextBox22.Text = My.MySettings.Default.P_PCE
        '
        'TextBox21
        '
        Me.TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_NES", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox21.Location = New System.Drawing.Point(95, 194)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(164, 20)
        Me.TextBox21.TabIndex = 31
        Me.TextBox21.Text = My.MySettings.Default.P_NES
        '
        'TextBox20
        '
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_NGP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox20.Location = New System.Drawing.Point(95, 168)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(164, 20)
        Me.TextBox20.TabIndex = 30
        Me.TextBox20.Text = My.MySettings.Default.P_NGP
        '
        'TextBox19
        '
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_LYNX", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox19.Location = New System.Drawing.Point(95, 116)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(164, 20)
        Me.TextBox19.TabIndex = 29
        Me.TextBox19.Text = My.MySettings.Default.P_LYNX
        '
        'TextBox18
        '
        Me.TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_GBA", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox18.Location = New System.Drawing.Point(95, 90)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(164, 20)
        Me.TextBox18.TabIndex = 28
        Me.TextBox18.Text = My.MySettings.Default.P_GBA
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "P_GB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox17.Location = New System.Drawing.Point(95, 37)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(164, 20)
        Me.TextBox17.TabIndex = 27
        Me.TextBox17.Text = My.MySettings.Default.P_GB
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label105)
        Me.GroupBox31.Controls.Add(Me.ComboBox2)
        Me.GroupBox31.Location = New System.Drawing.Point(6, 127)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(294, 54)
        Me.GroupBox31.TabIndex = 25
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Normal Filter"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(6, 27)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(34, 13)
        Me.Label105.TabIndex = 25
        Me.Label105.Text = "Filters"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "FILTERS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"none", "hq2x", "hq3x", "hq4x", "scale2x", "scale3x", "scale4x", "2xsai ", "super2xsai ", "supereagle", "nn2x", "nn3x", "nn4x", "nny2x", "nny3x", "nny4x"})
        Me.ComboBox2.Location = New System.Drawing.Point(102, 24)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 24
        Me.ComboBox2.Text = My.MySettings.Default.FILTERS
        Me.ToolTip1.SetToolTip(Me.ComboBox2, "Use a video scaling filter applied before OpenGL rasterization" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will decreased the emulation perform" & _
                "ance")
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label38)
        Me.GroupBox17.Controls.Add(Me.FIL)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 127)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(294, 54)
        Me.GroupBox17.TabIndex = 25
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Normal Filter"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(6, 27)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(34, 13)
        Me.Label38.TabIndex = 25
        Me.Label38.Text = "Filters"
        '
        'FIL
        '
        Me.FIL.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "FILTERS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FIL.FormattingEnabled = True
        Me.FIL.Items.AddRange(New Object() {"none", "hq2x", "hq3x", "hq4x", "scale2x", "scale3x", "scale4x", "2xsai ", "super2xsai ", "supereagle", "nn2x", "nn3x", "nn4x", "nny2x", "nny3x", "nny4x"})
        Me.FIL.Location = New System.Drawing.Point(102, 24)
        Me.FIL.Name = "FIL"
        Me.FIL.Size = New System.Drawing.Size(121, 21)
        Me.FIL.TabIndex = 24
        Me.FIL.Text = My.MySettings.Default.FILTERS
        Me.ToolTip1.SetToolTip(Me.FIL, "Use a video scaling filter applied before OpenGL rasterization" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will decreased the emulation perform" & _
                "ance")
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Label104)
        Me.GroupBox30.Controls.Add(Me.ComboBox1)
        Me.GroupBox30.Location = New System.Drawing.Point(6, 187)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(294, 51)
        Me.GroupBox30.TabIndex = 24
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Pixel Shader"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(6, 25)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(76, 13)
        Me.Label104.TabIndex = 23
        Me.Label104.Text = "Shader effects"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SHADERS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"none", "autoip", "autoipsharper", "scale2x", "sabr", "ipsharper", "ipxnoty", "ipynotx", "ipxnotysharper", "ipynotxsharper"})
        Me.ComboBox1.Location = New System.Drawing.Point(102, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 22
        Me.ComboBox1.Text = My.MySettings.Default.SHADERS
        Me.ToolTip1.SetToolTip(Me.ComboBox1, resources.GetString("ComboBox1.ToolTip"))
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label39)
        Me.GroupBox15.Controls.Add(Me.SHA)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 187)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(294, 51)
        Me.GroupBox15.TabIndex = 24
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Pixel Shader"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(6, 25)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 13)
        Me.Label39.TabIndex = 23
        Me.Label39.Text = "Shader effects"
        '
        'SHA
        '
        Me.SHA.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SHADERS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SHA.FormattingEnabled = True
        Me.SHA.Items.AddRange(New Object() {"none", "ipXnotY", "ipYnotX", "ipsharper", "ipXnotYsharper", "ipYnotXsharper", "scale2x"})
        Me.SHA.Location = New System.Drawing.Point(102, 22)
        Me.SHA.Name = "SHA"
        Me.SHA.Size = New System.Drawing.Size(121, 21)
        Me.SHA.TabIndex = 22
        Me.SHA.Text = My.MySettings.Default.SHADERS
        Me.ToolTip1.SetToolTip(Me.SHA, resources.GetString("SHA.ToolTip"))
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.L_BLU)
        Me.GroupBox23.Controls.Add(Me.TrackBar10)
        Me.GroupBox23.Controls.Add(Me.Label111)
        Me.GroupBox23.Controls.Add(Me.SCA)
        Me.GroupBox23.Controls.Add(Me.TrackBar9)
        Me.GroupBox23.Controls.Add(Me.Label103)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(294, 115)
        Me.GroupBox23.TabIndex = 23
        Me.GroupBox23.TabStop = False
        '
        'L_BLU
        '
        Me.L_BLU.AutoSize = True
        Me.L_BLU.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_BLU.Location = New System.Drawing.Point(70, 67)
        Me.L_BLU.Name = "L_BLU"
        Me.L_BLU.Size = New System.Drawing.Size(13, 13)
        Me.L_BLU.TabIndex = 25
        Me.L_BLU.Text = "0"
        '
        'TrackBar10
        '
        Me.TrackBar10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TrackBar10.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "A_BLUR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrackBar10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar10.Location = New System.Drawing.Point(92, 67)
        Me.TrackBar10.Maximum = 100
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(194, 45)
        Me.TrackBar10.TabIndex = 23
        Me.TrackBar10.TickFrequency = 5
        Me.ToolTip1.SetToolTip(Me.TrackBar10, "Blur amount in accumulation mode, scroll the bar to specified in percentage of acc" & _
                "umulation buffer to mix with the current frame.")
        Me.TrackBar10.Value = My.MySettings.Default.A_BLUR
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(6, 67)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(25, 13)
        Me.Label111.TabIndex = 24
        Me.Label111.Text = "Blur"
        '
        'SCA
        '
        Me.SCA.AutoSize = True
        Me.SCA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SCA.Location = New System.Drawing.Point(70, 20)
        Me.SCA.Name = "SCA"
        Me.SCA.Size = New System.Drawing.Size(13, 13)
        Me.SCA.TabIndex = 22
        Me.SCA.Text = "0"
        '
        'TrackBar9
        '
        Me.TrackBar9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TrackBar9.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SCANLINES", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrackBar9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar9.Location = New System.Drawing.Point(92, 15)
        Me.TrackBar9.Maximum = 100
        Me.TrackBar9.Name = "TrackBar9"
        Me.TrackBar9.Size = New System.Drawing.Size(194, 45)
        Me.TrackBar9.TabIndex = 20
        Me.TrackBar9.TickFrequency = 5
        Me.ToolTip1.SetToolTip(Me.TrackBar9, "Scroll the bar to set scanlines")
        Me.TrackBar9.Value = My.MySettings.Default.SCANLINES
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(6, 20)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(53, 13)
        Me.Label103.TabIndex = 21
        Me.Label103.Text = "Scanlines"
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(294, 77)
        Me.GroupBox14.TabIndex = 23
        Me.GroupBox14.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.GroupBox35)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox16)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(620, 325)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "PC Engine/PC-FX/TurboGrafx 16/Game Boy"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.ComboBox24)
        Me.GroupBox35.Controls.Add(Me.Label117)
        Me.GroupBox35.Location = New System.Drawing.Point(6, 277)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(300, 42)
        Me.GroupBox35.TabIndex = 20
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Game Boy options"
        '
        'ComboBox24
        '
        Me.ComboBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "GB_SYS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"auto", "dmg", "cgb", "agb"})
        Me.ComboBox24.Location = New System.Drawing.Point(169, 15)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox24.TabIndex = 1
        Me.ComboBox24.Text = My.MySettings.Default.GB_SYS
        Me.ToolTip1.SetToolTip(Me.ComboBox24, resources.GetString("ComboBox24.ToolTip"))
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(119, 18)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(41, 13)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "System"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CDDA)
        Me.GroupBox2.Controls.Add(Me.ADPC)
        Me.GroupBox2.Controls.Add(Me.PSG)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TrackBar1)
        Me.GroupBox2.Controls.Add(Me.TrackBar2)
        Me.GroupBox2.Controls.Add(Me.TrackBar3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ADP)
        Me.GroupBox2.Location = New System.Drawing.Point(312, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(302, 167)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sound options"
        '
        'CDDA
        '
        Me.CDDA.AutoSize = True
        Me.CDDA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CDDA.Location = New System.Drawing.Point(29, 122)
        Me.CDDA.Name = "CDDA"
        Me.CDDA.Size = New System.Drawing.Size(25, 13)
        Me.CDDA.TabIndex = 15
        Me.CDDA.Text = "100"
        '
        'ADPC
        '
        Me.ADPC.AutoSize = True
        Me.ADPC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADPC.Location = New System.Drawing.Point(29, 80)
        Me.ADPC.Name = "ADPC"
        Me.ADPC.Size = New System.Drawing.Size(25, 13)
        Me.ADPC.TabIndex = 14
        Me.ADPC.Text = "100"
        '
        'PSG
        '
        Me.PSG.AutoSize = True
        Me.PSG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PSG.Location = New System.Drawing.Point(29, 38)
        Me.PSG.Name = "PSG"
        Me.PSG.Size = New System.Drawing.Size(25, 13)
        Me.PSG.TabIndex = 13
        Me.PSG.Text = "100"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(9, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "PSG volume"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TrackBar1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "PSG_VOLUME", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrackBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(98, 12)
        Me.TrackBar1.Maximum = 200
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(195, 45)
        Me.TrackBar1.SmallChange = 20
        Me.TrackBar1.TabIndex = 16
        Me.TrackBar1.TickFrequency = 20
        Me.ToolTip1.SetToolTip(Me.TrackBar1, "Scroll the bar to set the PSG volume output")
        Me.TrackBar1.Value = My.MySettings.Default.PSG_VOLUME
        '
        'TrackBar2
        '
        Me.TrackBar2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TrackBar2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ADPCM_VOLUME", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrackBar2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar2.LargeChange = 20
        Me.TrackBar2.Location = New System.Drawing.Point(99, 57)
        Me.TrackBar2.Maximum = 200
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(194, 45)
        Me.TrackBar2.SmallChange = 20
        Me.TrackBar2.TabIndex = 17
        Me.TrackBar2.TickFrequency = 20
        Me.ToolTip1.SetToolTip(Me.TrackBar2, "Scroll the bar to set the ADPCM volume output")
        Me.TrackBar2.Value = My.MySettings.Default.ADPCM_VOLUME
        '
        'TrackBar3
        '
        Me.TrackBar3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TrackBar3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CDDA_VOLUME", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrackBar3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar3.LargeChange = 20
        Me.TrackBar3.Location = New System.Drawing.Point(99, 102)
        Me.TrackBar3.Maximum = 200
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(194, 45)
        Me.TrackBar3.SmallChange = 20
        Me.TrackBar3.TabIndex = 18
        Me.TrackBar3.TickFrequency = 20
        Me.ToolTip1.SetToolTip(Me.TrackBar3, "Scroll the bar to set the CD-DA volume output")
        Me.TrackBar3.Value = My.MySettings.Default.CDDA_VOLUME
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(9, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "ADPCM volume"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(9, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "CD-DA volume"
        '
        'ADP
        '
        Me.ADP.AutoSize = True
        Me.ADP.Checked = My.MySettings.Default.ADPCM_LF
        Me.ADP.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ADPCM_LF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ADP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADP.Location = New System.Drawing.Point(9, 145)
        Me.ADP.Name = "ADP"
        Me.ADP.Size = New System.Drawing.Size(105, 17)
        Me.ADP.TabIndex = 19
        Me.ADP.Text = "ADPCM low filter"
        Me.ToolTip1.SetToolTip(Me.ADP, "Enable/Disable the ADPCM low filter sound")
        Me.ADP.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PC_DSL)
        Me.GroupBox16.Controls.Add(Me.PEF)
        Me.GroupBox16.Controls.Add(Me.FSG)
    End Sub


End Class
