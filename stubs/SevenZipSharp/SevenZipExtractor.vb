' Stand-in for SevenZipSharp (not served by any registry): the members MedGui calls, extracting
' archives through SharpCompress instead of the native 7-Zip library, which it never loads.
Namespace SevenZip
    Public Class SevenZipExtractor
        Implements IDisposable

        Private ReadOnly archivio As String

        ' The stand-in loads no native library: the path is not needed.
        Public Shared Sub SetLibraryPath(ByVal libraryPath As String)
        End Sub

        Public Sub New(ByVal archiveFullName As String)
            archivio = archiveFullName
        End Sub

        Public Sub ExtractArchive(ByVal directory As String)
            IO.Directory.CreateDirectory(directory)
            Using arc = SharpCompress.Archives.ArchiveFactory.Open(archivio)
                For Each voce In arc.Entries
                    If Not voce.IsDirectory Then
                        SharpCompress.Archives.IArchiveEntryExtensions.WriteToDirectory(voce, directory,
                            New SharpCompress.Common.ExtractionOptions() With {.ExtractFullPath = True, .Overwrite = True})
                    End If
                Next
                ' A zip made on Unix keeps each file's mode in its external attributes: restore it, as 7-Zip does here.
                If arc.Type = SharpCompress.Common.ArchiveType.Zip Then
                    Using zip As New IO.Compression.ZipArchive(IO.File.OpenRead(archivio))
                        For Each voce In zip.Entries
                            If voce.ExternalAttributes >> 16 <> 0 Then chmod(IO.Path.Combine(directory, voce.FullName), voce.ExternalAttributes >> 16 And &O7777)
                        Next
                    End Using
                End If
            End Using
        End Sub

        <Runtime.InteropServices.DllImport("libc")>
        Private Shared Function chmod(ByVal path As String, ByVal mode As Integer) As Integer
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
