''' <summary>
'''   Defines methods for opening and creating archive entries.
''' </summary>
Friend Interface IEntrySource
    ''' <summary>
    '''   Opens an entry for a file given its name.
    ''' </summary>
    Function Open(ByVal fileName As String) As ZipEntry

    ''' <summary>
    '''   Opens an entry for a file given its name.
    ''' </summary>
    Function Open(ByVal fileName As String, ByVal useFileSystem As Boolean) As ZipEntry

    ''' <summary>
    '''   Creates an entry for the name passed.
    ''' </summary>
    Function Create(ByVal directoryName As String) As ZipEntry

    ''' <summary>
    '''   Creates an entry for the name passed.
    ''' </summary>
    Function Create(ByVal directoryName As String, ByVal useFileSystem As Boolean) As ZipEntry

    ''' <summary>
    '''   Gets the encoder applied to entry names.
    ''' </summary>
    Function GetNameEncoder() As INameEncoder

    ''' <summary>
    '''   Sets the encoder applied to entry names.
    ''' </summary>
    Sub SetNameEncoder(ByVal encoder As INameEncoder)
End Interface
