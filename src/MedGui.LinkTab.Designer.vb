Partial Class MedGui
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MedGui))
        Me.SND.UseVisualStyleBackColor = True
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.GroupBox21)
        Me.TabPage5.Controls.Add(Me.GroupBox22)
        Me.TabPage5.Controls.Add(Me.PictureBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(620, 325)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Link"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.White
        Me.GroupBox21.Controls.Add(Me.Label57)
        Me.GroupBox21.Controls.Add(Me.WS)
        Me.GroupBox21.Controls.Add(Me.Button29)
        Me.GroupBox21.Controls.Add(Me.TextBox26)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 265)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(484, 51)
        Me.GroupBox21.TabIndex = 4
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Rom finder"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(6, 22)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 13)
        Me.Label57.TabIndex = 1
        Me.Label57.Text = "WEB Site"
        '
        'WS
        '
        Me.WS.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "LINK_ROM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WS.FormattingEnabled = True
        Me.WS.Items.AddRange(New Object() {"DOPEROMS", "EMUPARADISE", "Frozen-Roms", "Planet Emu", "Rom Find", "ROM World", "ROMULATION", "SnesOrama", "Mednafen Bios"})
        Me.WS.Location = New System.Drawing.Point(65, 18)
        Me.WS.Name = "WS"
        Me.WS.Size = New System.Drawing.Size(144, 21)
        Me.WS.TabIndex = 2
        Me.WS.Text = My.MySettings.Default.LINK_ROM
        Me.ToolTip1.SetToolTip(Me.WS, "Select a site to find a rom")
        '
        'Button29
        '
        Me.Button29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button29.Location = New System.Drawing.Point(420, 17)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(57, 23)
        Me.Button29.TabIndex = 1
        Me.Button29.Text = "Search"
        Me.ToolTip1.SetToolTip(Me.Button29, "Search the rom selected with your default browser")
        Me.Button29.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(215, 19)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(199, 20)
        Me.TextBox26.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBox26, "Input a  name rom to find")
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label71)
        Me.GroupBox22.Controls.Add(Me.LinkLabel8)
        Me.GroupBox22.Controls.Add(Me.Label72)
        Me.GroupBox22.Controls.Add(Me.LinkLabel9)
        Me.GroupBox22.Controls.Add(Me.Label73)
        Me.GroupBox22.Controls.Add(Me.Label74)
        Me.GroupBox22.Controls.Add(Me.Label75)
        Me.GroupBox22.Controls.Add(Me.Label76)
        Me.GroupBox22.Controls.Add(Me.Label77)
        Me.GroupBox22.Controls.Add(Me.Label78)
        Me.GroupBox22.Controls.Add(Me.Label79)
        Me.GroupBox22.Controls.Add(Me.LinkLabel10)
        Me.GroupBox22.Controls.Add(Me.LinkLabel11)
        Me.GroupBox22.Controls.Add(Me.LinkLabel12)
        Me.GroupBox22.Controls.Add(Me.LinkLabel13)
        Me.GroupBox22.Controls.Add(Me.LinkLabel14)
        Me.GroupBox22.Controls.Add(Me.LinkLabel15)
        Me.GroupBox22.Controls.Add(Me.LinkLabel16)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(484, 253)
        Me.GroupBox22.TabIndex = 2
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Useful Link/Tool"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(125, 52)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(162, 13)
        Me.Label71.TabIndex = 17
        Me.Label71.Text = "The best optical media emulation"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel8.Location = New System.Drawing.Point(6, 52)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(83, 13)
        Me.LinkLabel8.TabIndex = 16
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "DAEMON Tools"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(125, 77)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(142, 13)
        Me.Label72.TabIndex = 15
        Me.Label72.Text = "Rename multiple files quickly"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel9.Location = New System.Drawing.Point(6, 77)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(71, 13)
        Me.LinkLabel9.TabIndex = 14
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Bulk Rename"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(125, 227)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(356, 13)
        Me.Label73.TabIndex = 13
        Me.Label73.Text = "An encoder for several audio formats, including mp3, Ogg Vorbis and more"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(125, 202)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(333, 13)
        Me.Label74.TabIndex = 12
        Me.Label74.Text = "A tool that allows to dump a PC-Engine disc into an Iso/Wav/Cue set"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(125, 177)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(349, 13)
        Me.Label75.TabIndex = 11
        Me.Label75.Text = "This tool has the ability to generate a standard PC-Engine CD's cuesheet"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(125, 152)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(191, 13)
        Me.Label76.TabIndex = 10
        Me.Label76.Text = "Source of CMPro/RomCenter data files"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(125, 102)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(201, 13)
        Me.Label77.TabIndex = 9
        Me.Label77.Text = "The best txt editor (great to edit .CUE file)"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(125, 127)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(121, 13)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "A great rom file manager"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(125, 27)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(184, 13)
        Me.Label79.TabIndex = 7
        Me.Label79.Text = "The Home of Mednafen multiemulator"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel10.Location = New System.Drawing.Point(6, 102)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel10.TabIndex = 6
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Notepad++"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel11.Location = New System.Drawing.Point(6, 152)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(38, 13)
        Me.LinkLabel11.TabIndex = 5
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Logiqx"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel12.Location = New System.Drawing.Point(6, 127)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel12.TabIndex = 4
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "RomCenter"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel13.Location = New System.Drawing.Point(6, 27)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(113, 13)
        Me.LinkLabel13.TabIndex = 3
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Mednafen Home page"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel14.Location = New System.Drawing.Point(6, 202)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(51, 13)
        Me.LinkLabel14.TabIndex = 2
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "TurboRip"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel15.Location = New System.Drawing.Point(6, 227)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(52, 13)
        Me.LinkLabel15.TabIndex = 1
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "WinLame"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel16.Location = New System.Drawing.Point(6, 177)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(48, 13)
        Me.LinkLabel16.TabIndex = 0
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "TocFixer"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(496, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(118, 305)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "The home of my rockband")
        '
        'Button1
        '
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(463, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Rom"
        Me.ToolTip1.SetToolTip(Me.Button1, "Select a rom to emulate")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(12, 396)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(77, 23)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "&Help"
        Me.ToolTip1.SetToolTip(Me.Button5, "Open Mednafen Help  in your default browser")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(0, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Path to the CD BIOS"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(0, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Path to the ROM BIOS"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(0, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Path to the boot CD"
        '
        'Button6
        '
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(262, 68)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(23, 23)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(117, 70)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(140, 20)
        Me.TextBox5.TabIndex = 5
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(117, 19)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(140, 20)
        Me.TextBox6.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(263, 42)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(23, 23)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(263, 17)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(23, 23)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "..."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(117, 44)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(140, 20)
        Me.TextBox7.TabIndex = 3
        '
        'Button17
        '
        Me.Button17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button17.Location = New System.Drawing.Point(550, 396)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 3
        Me.Button17.Text = "&Launch"
        Me.ToolTip1.SetToolTip(Me.Button17, "Start the emulation")
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(45, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 13)
        Me.Label40.TabIndex = 21
        Me.Label40.Text = "System"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "File ZIP|*.zip"
        '
        'Button18
        '
        Me.Button18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button18.Location = New System.Drawing.Point(112, 396)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(34, 23)
        Me.Button18.TabIndex = 7
        Me.Button18.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button18, "About button")
        Me.Button18.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "MedGui"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'Button32
        '
        Me.Button32.AutoSize = True
        Me.Button32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button32.Location = New System.Drawing.Point(449, 396)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(78, 23)
        Me.Button32.TabIndex = 4
        Me.Button32.Text = "&Simple Mode"
        Me.ToolTip1.SetToolTip(Me.Button32, "Open MedGui in Simple mode with basic options")
        Me.Button32.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 50000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Button33
        '
        Me.Button33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button33.Location = New System.Drawing.Point(169, 396)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(133, 23)
        Me.Button33.TabIndex = 6
        Me.Button33.Text = "Search MedGui &Update"
        Me.ToolTip1.SetToolTip(Me.Button33, "Verify MedGui update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Internet connection i" & _
        "s required)")
        Me.Button33.UseVisualStyleBackColor = True
        '
        'MGO
        '
        Me.MGO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MGO.Location = New System.Drawing.Point(325, 396)
        Me.MGO.Name = "MGO"
        Me.MGO.Size = New System.Drawing.Size(101, 23)
        Me.MGO.TabIndex = 5
        Me.MGO.Text = "&MedGui Options"
        Me.ToolTip1.SetToolTip(Me.MGO, "Open MedGui options")
        Me.MGO.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(95, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Icon of console to emulate")
        '
        'Button46
        '
        Me.Button46.AutoSize = True
        Me.Button46.Image = My.Resources.Resources.icolist
        Me.Button46.Location = New System.Drawing.Point(580, 1)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(38, 38)
        Me.Button46.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.Button46, "Open Temp File List")
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Image = My.Resources.Resources.snap
        Me.Button47.Location = New System.Drawing.Point(6, 3)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(30, 30)
        Me.Button47.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.Button47, "Open snaps window")
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.Image = My.Resources.Resources.CUE
        Me.Button10.Location = New System.Drawing.Point(531, 1)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(38, 38)
        Me.Button10.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.Button10, "Open virtual o fisical CD/DVD")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'SY
        '
        Me.SY.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "System", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SY.FormattingEnabled = True
        Me.SY.Items.AddRange(New Object() {"gb", "gba", "gg", "lynx", "md", "nes", "ngp", "pce", "pce_fast", "pcfx", "psx", "sms", "snes", "vb", "wswan"})
        Me.SY.Location = New System.Drawing.Point(134, 9)
        Me.SY.Name = "SY"
        Me.SY.Size = New System.Drawing.Size(92, 21)
        Me.SY.Sorted = True
        Me.SY.TabIndex = 0
        Me.SY.Text = My.MySettings.Default.System
        Me.ToolTip1.SetToolTip(Me.SY, "Select the console to emulate")
        '
        'TextBox1
        '
        Me.TextBox1.AllowDrop = True
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "LAST_ROM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(235, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(222, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = My.MySettings.Default.LAST_ROM
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Path of rom to emulate (you can input manually a path or Drag & Drop any file)")
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(125, 52)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(162, 13)
        Me.Label68.TabIndex = 17
        Me.Label68.Text = "The best optical media emulation"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel7.Location = New System.Drawing.Point(6, 52)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(83, 13)
        Me.LinkLabel7.TabIndex = 16
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "DAEMON Tools"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(125, 77)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(142, 13)
        Me.Label65.TabIndex = 15
        Me.Label65.Text = "Rename multiple files quickly"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel6.Location = New System.Drawing.Point(6, 77)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(71, 13)
        Me.LinkLabel6.TabIndex = 14
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Bulk Rename"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(125, 227)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(356, 13)
        Me.Label64.TabIndex = 13
        Me.Label64.Text = "An encoder for several audio formats, including mp3, Ogg Vorbis and more"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(125, 202)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(333, 13)
        Me.Label63.TabIndex = 12
        Me.Label63.Text = "A tool that allows to dump a PC-Engine disc into an Iso/Wav/Cue set"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(125, 177)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(349, 13)
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "This tool has the ability to generate a standard PC-Engine CD's cuesheet"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(125, 152)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(191, 13)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "Source of CMPro/RomCenter data files"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(125, 102)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(201, 13)
        Me.Label60.TabIndex = 9
        Me.Label60.Text = "The best txt editor (great to edit .CUE file)"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(125, 127)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(121, 13)
        Me.Label59.TabIndex = 8
        Me.Label59.Text = "A great rom file manager"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(125, 27)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(184, 13)
        Me.Label58.TabIndex = 7
        Me.Label58.Text = "The Home of Mednafen multiemulator"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel5.Location = New System.Drawing.Point(6, 102)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel5.TabIndex = 6
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Notepad++"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel4.Location = New System.Drawing.Point(6, 152)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(38, 13)
        Me.LinkLabel4.TabIndex = 5
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Logiqx"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel3.Location = New System.Drawing.Point(6, 127)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel3.TabIndex = 4
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "RomCenter"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.Location = New System.Drawing.Point(6, 27)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(113, 13)
        Me.LinkLabel2.TabIndex = 3
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Mednafen Home page"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 202)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(51, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "TurboRip"
        '
        'WinLame
        '
        Me.WinLame.AutoSize = True
        Me.WinLame.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WinLame.Location = New System.Drawing.Point(6, 227)
        Me.WinLame.Name = "WinLame"
        Me.WinLame.Size = New System.Drawing.Size(52, 13)
        Me.WinLame.TabIndex = 1
        Me.WinLame.TabStop = True
        Me.WinLame.Text = "WinLame"
        '
        'TocFixer
        '
        Me.TocFixer.AutoSize = True
        Me.TocFixer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TocFixer.Location = New System.Drawing.Point(6, 177)
        Me.TocFixer.Name = "TocFixer"
        Me.TocFixer.Size = New System.Drawing.Size(48, 13)
        Me.TocFixer.TabIndex = 0
        Me.TocFixer.TabStop = True
        Me.TocFixer.Text = "TocFixer"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.RadioButton6)
        Me.Panel1.Location = New System.Drawing.Point(6, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(261, 45)
        Me.Panel1.TabIndex = 2
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(3, 20)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(99, 17)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Old 0.8.x Series"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton6.Location = New System.Drawing.Point(108, 20)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(105, 17)
        Me.RadioButton6.TabIndex = 23
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "New 0.9.x Series"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(124, 24)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(143, 17)
        Me.CheckBox1.TabIndex = 24
        Me.CheckBox1.Text = "Search update at launch"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Versione
        '
        Me.Versione.AutoSize = True
        Me.Versione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Versione.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Versione.Location = New System.Drawing.Point(45, -4)
        Me.Versione.Name = "Versione"
        Me.Versione.Size = New System.Drawing.Size(60, 16)
        Me.Versione.TabIndex = 20
        Me.Versione.Text = "v1.99996"
        Me.Versione.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 300
        '
        'MAL
        '
        Me.MAL.AutoSize = True
        Me.MAL.Checked = My.MySettings.Default.MIN_AT_LAUNCH
        Me.MAL.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MIN_AT_LAUNCH", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MAL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MAL.Location = New System.Drawing.Point(6, 24)
        Me.MAL.Name = "MAL"
        Me.MAL.Size = New System.Drawing.Size(112, 17)
        Me.MAL.TabIndex = 22
        Me.MAL.Text = "Minimize al launch"
        Me.MAL.UseVisualStyleBackColor = True
        '
        'MedGui
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 424)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.MGO)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.SY)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Versione)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MedGui"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MedGui"
        Me.ToolTip1.SetToolTip(Me, "Double click to maximize window")
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.AggSFile.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
