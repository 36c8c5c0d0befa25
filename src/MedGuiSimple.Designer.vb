<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MedGuiSimple
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MedGuiSimple))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DeRo = New System.Windows.Forms.CheckBox()
        Me.FRAS = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.STRS = New System.Windows.Forms.ComboBox()
        Me.PSC = New System.Windows.Forms.RadioButton()
        Me.PSL = New System.Windows.Forms.RadioButton()
        Me.PSM = New System.Windows.Forms.RadioButton()
        Me.PSB = New System.Windows.Forms.RadioButton()
        Me.AR = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FULS = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Forum = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.lock = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(272, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 125)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = ">"
        Me.ToolTip1.SetToolTip(Me.Button3, "Open  setting")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DeRo)
        Me.GroupBox1.Controls.Add(Me.FRAS)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.STRS)
        Me.GroupBox1.Controls.Add(Me.PSC)
        Me.GroupBox1.Controls.Add(Me.PSL)
        Me.GroupBox1.Controls.Add(Me.PSM)
        Me.GroupBox1.Controls.Add(Me.PSB)
        Me.GroupBox1.Controls.Add(Me.AR)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FULS)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(308, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(141, 130)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Performance and Options"
        '
        'DeRo
        '
        Me.DeRo.AutoSize = True
        Me.DeRo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeRo.Location = New System.Drawing.Point(6, 108)
        Me.DeRo.Name = "DeRo"
        Me.DeRo.Size = New System.Drawing.Size(80, 17)
        Me.DeRo.TabIndex = 12
        Me.DeRo.Text = "&Default rom"
        Me.ToolTip1.SetToolTip(Me.DeRo, "If selected it set the default path rom.")
        Me.DeRo.UseVisualStyleBackColor = True
        '
        'FRAS
        '
        Me.FRAS.AutoSize = True
        Me.FRAS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FRAS.Location = New System.Drawing.Point(77, 41)
        Me.FRAS.Name = "FRAS"
        Me.FRAS.Size = New System.Drawing.Size(47, 17)
        Me.FRAS.TabIndex = 9
        Me.FRAS.Text = "F&RS"
        Me.ToolTip1.SetToolTip(Me.FRAS, "Enable/Disable Frameskip")
        Me.FRAS.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(74, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "ST"
        '
        'STRS
        '
        Me.STRS.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "STRETCH", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.STRS.FormattingEnabled = True
        Me.STRS.Items.AddRange(New Object() {"0", "1", "2"})
        Me.STRS.Location = New System.Drawing.Point(102, 62)
        Me.STRS.Name = "STRS"
        Me.STRS.Size = New System.Drawing.Size(33, 21)
        Me.STRS.TabIndex = 10
        Me.STRS.Text = My.MySettings.Default.STRETCH
        Me.ToolTip1.SetToolTip(Me.STRS, resources.GetString("STRS.ToolTip"))
        '
        'PSC
        '
        Me.PSC.AutoSize = True
        Me.PSC.Checked = My.MySettings.Default.P_CUSTOM
        Me.PSC.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "P_CUSTOM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PSC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PSC.Location = New System.Drawing.Point(6, 86)
        Me.PSC.Name = "PSC"
        Me.PSC.Size = New System.Drawing.Size(60, 17)
        Me.PSC.TabIndex = 7
        Me.PSC.Text = "&Custom"
        Me.ToolTip1.SetToolTip(Me.PSC, "Set the same parameters from ""advanced mode""")
        Me.PSC.UseVisualStyleBackColor = True
        '
        'PSL
        '
        Me.PSL.AutoSize = True
        Me.PSL.Checked = My.MySettings.Default.P_LOW
        Me.PSL.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "P_LOW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PSL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PSL.Location = New System.Drawing.Point(6, 17)
        Me.PSL.Name = "PSL"
        Me.PSL.Size = New System.Drawing.Size(45, 17)
        Me.PSL.TabIndex = 4
        Me.PSL.Text = "&Low"
        Me.ToolTip1.SetToolTip(Me.PSL, "Sound output = 22050" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video Resolution =  640X480" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vsync = Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bilinear filter " & _
                "= Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Smooth scrolling in GUI = Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video driver = Sdl")
        Me.PSL.UseVisualStyleBackColor = True
        '
        'PSM
        '
        Me.PSM.AutoSize = True
        Me.PSM.Checked = My.MySettings.Default.P_MEDIUM
        Me.PSM.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "P_MEDIUM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PSM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PSM.Location = New System.Drawing.Point(6, 40)
        Me.PSM.Name = "PSM"
        Me.PSM.Size = New System.Drawing.Size(62, 17)
        Me.PSM.TabIndex = 5
        Me.PSM.Text = "&Medium"
        Me.ToolTip1.SetToolTip(Me.PSM, "Sound output = 44100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video Resolution =  800X600" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vsync = Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bilinear filter " & _
                "= On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Smooth scrolling in GUI = Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video driver = Opengl")
        Me.PSM.UseVisualStyleBackColor = True
        '
        'PSB
        '
        Me.PSB.AutoSize = True
        Me.PSB.Checked = My.MySettings.Default.P_BEST
        Me.PSB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "P_BEST", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PSB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PSB.Location = New System.Drawing.Point(6, 63)
        Me.PSB.Name = "PSB"
        Me.PSB.Size = New System.Drawing.Size(46, 17)
        Me.PSB.TabIndex = 6
        Me.PSB.Text = "&Best"
        Me.ToolTip1.SetToolTip(Me.PSB, "Sound output = 48000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video Resolution =  1280x1024" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vsync = On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bilinear filter " & _
                "= On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video driver = Opengl")
        Me.PSB.UseVisualStyleBackColor = True
        '
        'AR
        '
        Me.AR.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ASPECT_RATIO", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AR.FormattingEnabled = True
        Me.AR.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.AR.Location = New System.Drawing.Point(102, 85)
        Me.AR.Name = "AR"
        Me.AR.Size = New System.Drawing.Size(33, 21)
        Me.AR.TabIndex = 11
        Me.AR.Text = My.MySettings.Default.ASPECT_RATIO
        Me.ToolTip1.SetToolTip(Me.AR, "Specify the scaling factor for X and Y axis" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If C the emu will use the setting selected in Advanced mode")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(74, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "AR"
        '
        'FULS
        '
        Me.FULS.AutoSize = True
        Me.FULS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FULS.Location = New System.Drawing.Point(77, 19)
        Me.FULS.Name = "FULS"
        Me.FULS.Size = New System.Drawing.Size(39, 17)
        Me.FULS.TabIndex = 8
        Me.FULS.Text = "&FS"
        Me.ToolTip1.SetToolTip(Me.FULS, "Enable/Disable Full screen")
        Me.FULS.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(308, 146)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(141, 23)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "&Advanced Mode"
        Me.ToolTip1.SetToolTip(Me.Button4, "Open MedGui in Advanced mode with all options")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(308, 173)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(85, 23)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "&Help"
        Me.ToolTip1.SetToolTip(Me.Button5, "Open Mednafen Help  in your default browser")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(399, 173)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 23)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button6, "About button")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Forum
        '
        Me.Forum.AutoSize = True
        Me.Forum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Forum.LinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forum.Location = New System.Drawing.Point(8, 182)
        Me.Forum.Name = "Forum"
        Me.Forum.Size = New System.Drawing.Size(121, 13)
        Me.Forum.TabIndex = 15
        Me.Forum.TabStop = True
        Me.Forum.Text = "MedGui forum reference"
        Me.ToolTip1.SetToolTip(Me.Forum, "Open MedGui forum reference in your default browser")
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel2.Location = New System.Drawing.Point(156, 182)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(113, 13)
        Me.LinkLabel2.TabIndex = 16
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Mednafen Home page"
        Me.ToolTip1.SetToolTip(Me.LinkLabel2, "Open Mednafen Home page in your default browser")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 50000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Button7
        '
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(15, 56)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(50, 23)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "<<"
        Me.ToolTip1.SetToolTip(Me.Button7, "Select previous console")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(15, 141)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(50, 23)
        Me.Button8.TabIndex = 17
        Me.Button8.Text = ">>"
        Me.ToolTip1.SetToolTip(Me.Button8, "Select next console")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.snap
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(272, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(30, 30)
        Me.Button9.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.Button9, "Open snaps window")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.play1
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(77, 113)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(147, 60)
        Me.Button2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button2, "Start the emulation")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AllowDrop = True
        Me.Button1.Image = My.Resources.Resources.mrntt1
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(77, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 60)
        Me.Button1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Button1, "Select a rom (zip or any) or CUE file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can also Drag & Drop any file")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Image = My.Resources.Resources.icolist
        Me.Button10.Location = New System.Drawing.Point(227, 48)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(42, 60)
        Me.Button10.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.Button10, "Open Temp File List")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'lock
        '
        Me.lock.BackColor = My.MySettings.Default.EMU_LOCK
        Me.lock.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "EMU_LOCK", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lock.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lock.Location = New System.Drawing.Point(272, 173)
        Me.lock.Name = "lock"
        Me.lock.Size = New System.Drawing.Size(30, 23)
        Me.lock.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.lock, "If Green, Load button will open new Mednafen instance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If Red, Load button will open only one Mednafen ins" & _
                "tance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.lock.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MS_NOME_ROM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(11, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(258, 30)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = My.MySettings.Default.MS_NOME_ROM
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Title of rom emulated")
        '
        'PictureBox1
        '
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", My.MySettings.Default, "CONSOLE_IMG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox1.Image = My.Resources.Resources.buggy
        Me.PictureBox1.ImageLocation = My.MySettings.Default.CONSOLE_IMG
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(15, 85)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Button11
        '
        Me.Button11.Image = My.Resources.Resources.CUE
        Me.Button11.Location = New System.Drawing.Point(227, 113)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(42, 60)
        Me.Button11.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.Button11, "Open virtual o fisical CD/DVD")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'MedGuiSimple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(459, 200)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.lock)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Forum)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MedGuiSimple"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ToolTip1.SetToolTip(Me, "Double click to maximize window")
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FULS As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Forum As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AR As System.Windows.Forms.ComboBox
    Friend WithEvents lock As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PSC As System.Windows.Forms.RadioButton
    Friend WithEvents PSL As System.Windows.Forms.RadioButton
    Friend WithEvents PSM As System.Windows.Forms.RadioButton
    Friend WithEvents PSB As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents STRS As System.Windows.Forms.ComboBox
    Friend WithEvents FRAS As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents DeRo As System.Windows.Forms.CheckBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button

End Class
