Imports System.IO
Imports System.IO.Compression
Imports System.Text.RegularExpressions

''' <summary>
'''   Extracts archives.
''' </summary>
Friend Module f

    ''' <summary>
    '''   Extracts the entries of the archive into the folder, keeping their paths. An empty filter
    '''   takes every entry; otherwise only the entries whose name matches the filter, a regular
    '''   expression, are written.
    ''' </summary>
    Friend Sub dr(ByVal archiveFile As String, ByVal targetFolder As String, ByVal nameFilter As String)
        Using archive As ZipArchive = ZipFile.OpenRead(archiveFile)
            For Each entry As ZipArchiveEntry In archive.Entries
                ' Folder entries have no name of their own; their files create them below.
                If entry.Name <> String.Empty AndAlso _
                   (nameFilter = String.Empty OrElse Regex.IsMatch(entry.FullName, nameFilter)) Then
                    Dim target As String = Path.Combine(targetFolder, entry.FullName)
                    Directory.CreateDirectory(Path.GetDirectoryName(target))
                    entry.ExtractToFile(target, True)
                End If
            Next
        End Using
    End Sub

End Module
