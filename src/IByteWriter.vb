''' <summary>
'''   Writes bytes.
''' </summary>
Friend Interface IByteWriter
    Sub Write(ByVal value As Integer)

    Sub Write(ByVal buffer As Byte())

    ''' <summary>
    ''' Writes count bytes of buffer starting at offset.
    ''' </summary>
    Sub Write(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
End Interface
