''' <summary>
'''   Writes a chunk of data.
''' </summary>
Friend Interface IChunkWriter
    ''' <summary>
    ''' Writes count bytes of buffer, starting at offset.
    ''' </summary>
    Sub WriteChunk(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
End Interface
