''' <summary>
'''   Opens a stream for an entry.
''' </summary>
Friend Interface IStreamOpener
    ''' <summary>
    ''' Returns a stream for the entry. The name is passed alongside it.
    ''' </summary>
    Function OpenStream(ByVal entry As ZipEntry, ByVal name As String) As System.IO.Stream
End Interface
