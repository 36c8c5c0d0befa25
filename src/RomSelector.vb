''' <summary>
''' Lists the files of the rom_temp folder under cartella by name. On a double-click it puts the
''' chosen file's full path into MedGui.TextBox1, stores its lowercased extension in est_rom, sets
''' dand, calls MedGui.carica_rom and then closes.
''' </summary>
Public Class RomSelector
    Private Sub RomSelector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Clear()
        If IO.Directory.Exists(cartella & "\rom_temp") Then
            For Each file As String In IO.Directory.GetFiles(cartella & "\rom_temp")
                ListBox1.Items.Add(IO.Path.GetFileName(file))
            Next
        End If
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        MedGui.TextBox1.Text = IO.Path.Combine(cartella, "rom_temp", ListBox1.SelectedItem)
        est_rom = LCase(IO.Path.GetExtension(MedGui.TextBox1.Text))
        dand = True
        MedGui.carica_rom()
        Me.Close()
    End Sub
End Class
