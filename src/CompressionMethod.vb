''' <summary>
'''   Compression methods of archive entries.
''' </summary>
Friend Enum CompressionMethod As Integer
    ''' <summary>
    ''' The numbers match the ZIP format's compression method field, so they must keep these values.
    ''' </summary>
    Stored = 0
    Deflated = 8
    Deflate64 = 9
    BZip2 = 11
    WinZipAES = 99
End Enum
