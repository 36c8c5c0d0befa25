' Stand-in for one member of Visual Basic's runtime: under Mono My.Computer.Network.DownloadFile with
' showUI:=True throws NullReferenceException (its progress dialog is never built). This overload
' downloads as the real one does (credentials, timeout, overwrite, destination folder), without the dialog.
Namespace My
    Partial Friend Class MyComputer
        Private ReadOnly m_Rete As New Rete

        Public Shadows ReadOnly Property Network As Rete
            Get
                Return m_Rete
            End Get
        End Property

        Friend Class Rete
            Inherits Microsoft.VisualBasic.Devices.Network

            Public Overloads Sub DownloadFile(ByVal address As String, ByVal destinationFileName As String, ByVal userName As String, ByVal password As String, ByVal showUI As Boolean, ByVal connectionTimeout As Integer, ByVal overwrite As Boolean)
                If IO.File.Exists(destinationFileName) And Not overwrite Then Throw New IO.IOException("The file '" & destinationFileName & "' already exists.")
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(destinationFileName)))
                Dim richiesta = System.Net.WebRequest.Create(address)
                richiesta.Timeout = connectionTimeout
                richiesta.Credentials = New System.Net.NetworkCredential(userName, password)
                Using risposta = richiesta.GetResponse(), flusso = risposta.GetResponseStream(), file = IO.File.Create(destinationFileName)
                    flusso.CopyTo(file)
                End Using
            End Sub
        End Class
    End Class
End Namespace
