''' <summary>
'''   Converts entry names.
''' </summary>
Friend Interface INameEncoder
    ''' <summary>
    ''' Takes an entry name and returns its converted form.
    ''' </summary>
    Function EncodeName(ByVal name As String) As String

    Function DecodeName(ByVal name As String) As String
End Interface
