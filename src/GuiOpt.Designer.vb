<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GuiOpt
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MAL = New System.Windows.Forms.CheckBox()
        Me.STLog = New System.Windows.Forms.CheckBox()
        Me.SUL = New System.Windows.Forms.CheckBox()
        Me.DSS = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'MAL
        '
        Me.MAL.AutoSize = True
        Me.MAL.Checked = My.MySettings.Default.MIN_AT_LAUNCH
        Me.MAL.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MIN_AT_LAUNCH", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MAL.Location = New System.Drawing.Point(12, 12)
        Me.MAL.Name = "MAL"
        Me.MAL.Size = New System.Drawing.Size(112, 17)
        Me.MAL.TabIndex = 0
        Me.MAL.Text = "Minimize at launch"
        Me.MAL.UseVisualStyleBackColor = True
        '
        'STLog
        '
        Me.STLog.AutoSize = True
        Me.STLog.Checked = My.MySettings.Default.LOG_TEXT
        Me.STLog.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LOG_TEXT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.STLog.Location = New System.Drawing.Point(12, 35)
        Me.STLog.Name = "STLog"
        Me.STLog.Size = New System.Drawing.Size(200, 17)
        Me.STLog.TabIndex = 1
        Me.STLog.Text = "Show Mednafen log in the text editor"
        Me.STLog.UseVisualStyleBackColor = True
        '
        'SUL
        '
        Me.SUL.AutoSize = True
        Me.SUL.Checked = My.MySettings.Default.SEARCH_UPDATE
        Me.SUL.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SEARCH_UPDATE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SUL.Location = New System.Drawing.Point(12, 58)
        Me.SUL.Name = "SUL"
        Me.SUL.Size = New System.Drawing.Size(143, 17)
        Me.SUL.TabIndex = 2
        Me.SUL.Text = "Search update at launch"
        Me.SUL.UseVisualStyleBackColor = True
        '
        'DSS
        '
        Me.DSS.AutoSize = True
        Me.DSS.Checked = My.MySettings.Default.NO_SLIDE
        Me.DSS.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NO_SLIDE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS.Location = New System.Drawing.Point(12, 81)
        Me.DSS.Name = "DSS"
        Me.DSS.Size = New System.Drawing.Size(180, 17)
        Me.DSS.TabIndex = 3
        Me.DSS.Text = "Disable sliding of the simple window"
        Me.DSS.UseVisualStyleBackColor = True
        '
        'GuiOpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 110)
        Me.Controls.Add(Me.MAL)
        Me.Controls.Add(Me.STLog)
        Me.Controls.Add(Me.SUL)
        Me.Controls.Add(Me.DSS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "GuiOpt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MedGui Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MAL As System.Windows.Forms.CheckBox
    Friend WithEvents STLog As System.Windows.Forms.CheckBox
    Friend WithEvents SUL As System.Windows.Forms.CheckBox
    Friend WithEvents DSS As System.Windows.Forms.CheckBox
End Class
