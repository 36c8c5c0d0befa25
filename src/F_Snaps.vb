''' <summary>
''' Selecting a path in ListBox1 loads that image file into PictureBox1; clearing the selection
''' changes nothing.
''' </summary>
Public Class F_Snaps
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedItem IsNot Nothing Then PictureBox1.Image = Image.FromFile(ListBox1.SelectedItem)
    End Sub
End Class
