''' <summary>
'''   An entry of an archive, as IEntrySource and IStreamOpener hand it on. Nothing reads a member
'''   of it.
''' </summary>
Friend Class ArchiveEntry
End Class
