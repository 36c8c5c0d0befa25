Partial Public Class MedGui
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Offers the download only when the published version number is higher than the running one,
    ''' and any other result, equal included, reports that MedGui is up to date.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ver_internet()
        If vint = "OK" Then
            Dim ultima As String = New System.Net.WebClient().DownloadString("http://downloads.example/MedGui/version.txt").Trim
            ' Mid drops the first character before Val, so "v2.1" against "v2.0" compares 2.1 with
            ' 2.0.
            If Val(Mid(ultima, 2)) > Val(Mid(Versione.Text, 2)) Then
                If MsgBox("A new MedGui version (" & ultima & ") is available." & vbNewLine & "Would you download it?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "MedGui update") = MsgBoxResult.Yes Then
                    toolink = "http://downloads.example/MedGui/MedGui.zip"
                    richiamolink()
                End If
            Else
                MsgBox("MedGui is up to date!!", vbInformation, "Generic message")
            End If
        Else
            MsgBox("You must connect to internet", vbExclamation, "Online service missing")
        End If
    End Sub
End Class
