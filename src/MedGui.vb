' Declares the controls and components of a Windows Forms window: buttons, group boxes, combo
' boxes, labels, text boxes, check boxes, a track bar, tab page, file and folder dialogs, a notify
' icon and two timers. Each field is Friend WithEvents, so code in the same assembly can reach it
' and any method of the class can handle its events through a Handles clause. Each field starts as
' Nothing, and nothing here creates or places a control, so each must be assigned before its
' members are read.
Partial Public Class MedGui
    Inherits System.Windows.Forms.Form

#Region "variables"
    ''' <summary>
    ''' With WithEvents, assigning a new object to a field moves every Handles-bound handler from
    ''' the old object to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' RX and RY are TextBoxes, so their Text is a free-form String, and the field type does not
    ''' restrict what the user types.
    ''' </summary>
    Friend WithEvents RY As System.Windows.Forms.TextBox
    Friend WithEvents RX As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' While nothing is selected, a ComboBox reports SelectedIndex -1 and SelectedItem Nothing, so
    ''' readers of RES, SHA, SY, FIL and UNI must allow for that case.
    ''' </summary>
    Friend WithEvents RES As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged fires when code sets Checked as well as when the user clicks, so handlers run
    ''' during programmatic updates too.
    ''' </summary>
    Friend WithEvents VS As System.Windows.Forms.CheckBox
    Friend WithEvents FUS As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents SHA As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents SY As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' FileName is only meaningful after ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents FSG As System.Windows.Forms.CheckBox
    Friend WithEvents EAC As System.Windows.Forms.CheckBox
    Friend WithEvents PCD As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents FIL As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' BUF, VOL and AUT are Labels rather than inputs; their Text changes only when code sets it.
    ''' </summary>
    Friend WithEvents BUF As System.Windows.Forms.Label
    Friend WithEvents VOL As System.Windows.Forms.Label
    Friend WithEvents AUT As System.Windows.Forms.Label
    Friend WithEvents PAL As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' SelectedPath is only meaningful after ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents UNI As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Value outside Minimum to Maximum throws ArgumentOutOfRangeException, so values
    ''' written from elsewhere must be clamped first.
    ''' </summary>
    Friend WithEvents TrackBar8 As System.Windows.Forms.TrackBar
    Friend WithEvents SCD As System.Windows.Forms.Label
    Friend WithEvents CDDA As System.Windows.Forms.Label
    Friend WithEvents ADPC As System.Windows.Forms.Label
    Friend WithEvents PSG As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic names are case-insensitive, so a new member named c_pal or C_SET would clash
    ''' with C_PAL or c_set.
    ''' </summary>
    Friend WithEvents c_set As System.Windows.Forms.CheckBox
    Friend WithEvents C_PAL As System.Windows.Forms.CheckBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents YAF As System.Windows.Forms.ComboBox
    Friend WithEvents XAF As System.Windows.Forms.ComboBox
    Friend WithEvents YA As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents XA As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Custom As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tray icon appears only while Visible is True and is removed when Visible is set False or
    ''' the component is disposed.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch these controls
    ''' without Invoke, and a slow handler delays later ticks instead of overlapping them.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
#End Region
End Class
