''' <summary>
'''   Provides a data stream.
''' </summary>
Friend Interface IStreamProvider
    ''' <summary>
    ''' Takes no arguments. The implementation chooses which stream to return.
    ''' </summary>
    Function GetStream() As System.IO.Stream
End Interface
