''' <summary>
''' Lets the user pick a CD game for the main form: either a drive from the list copied out of
''' MedGui.UNI on load, or a cue file from the file dialog. CheckBox1 decides which of the two
''' inputs is enabled. Button2 writes the choice into MedGui and MedGuiSimple, turns CD mode on,
''' fixes SY, refreshes the console image and closes.
''' </summary>
Public Class CUE
    Private Sub CUE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Clear()
        For Each unita As Object In MedGui.UNI.Items
            ComboBox1.Items.Add(unita)
        Next
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ComboBox1.Enabled = CheckBox1.Checked
        TextBox1.Enabled = Not CheckBox1.Checked
        Button1.Enabled = Not CheckBox1.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MedGui.TextBox1.Text = ""
        MedGui.PCD.Checked = True
        If CheckBox1.Checked = True Then
            MedGui.UNI.Text = ComboBox1.Text
            MedGui.TextBox2.Text = ""
            MedGuiSimple.TextBox1.Text = ComboBox1.Text
        Else
            MedGui.UNI.Text = ""
            MedGui.TextBox2.Text = TextBox1.Text
            MedGuiSimple.TextBox1.Text = IO.Path.GetFileNameWithoutExtension(TextBox1.Text)
        End If
        ' Any SY outside these five takes the value tipo_pce leaves in tpce; for example "gba" is
        ' replaced, while "psx" is kept.
        Select Case MedGui.SY.Text
            Case "pce", "pce_fast", "pcfx", "psx", "md"
            Case Else
                tipo_pce()
                MedGui.SY.Text = tpce
        End Select
        MedGui.ico_console()
        Me.Close()
    End Sub
End Class
