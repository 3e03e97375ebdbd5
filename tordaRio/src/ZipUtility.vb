Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Writes the given files into one zip archive.
''' </summary>
Public Class ZipUtility

    ''' <summary>
    ''' The list ends at its first Nothing or empty slot, so padded arrays can be passed. An
    ''' existing archive at inptZipPath is replaced.
    ''' </summary>
    Public Sub Compress(ByVal inptFiles() As String, ByVal inptZipPath As String)
        Using zipStream As New FileStream(inptZipPath, FileMode.Create)
            Using archive As New ZipArchive(zipStream, ZipArchiveMode.Create)
                For Each fileName As String In inptFiles
                    If fileName = vbNullString Then Exit For
                    Using entryStream As Stream = archive.CreateEntry(Path.GetFileName(fileName)).Open(), source As FileStream = File.OpenRead(fileName)
                        source.CopyTo(entryStream)
                    End Using
                Next
            End Using
        End Using
    End Sub

End Class
