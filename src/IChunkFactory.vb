''' <summary>
'''   Creates chunk writers.
''' </summary>
Friend Interface IChunkFactory
    ''' <summary>
    ''' Creates a writer for count bytes of data from offset, labelled with tag.
    ''' </summary>
    Function CreateChunkWriter(ByVal tag As Short, ByVal data As Byte(), ByVal offset As Integer, ByVal count As Integer) As IChunkWriter
End Interface
