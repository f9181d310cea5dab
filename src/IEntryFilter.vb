''' <summary>
'''   Decides whether a name is accepted.
''' </summary>
Friend Interface IEntryFilter
    ''' <summary>
    ''' Returns True to accept the given name, False to reject it.
    ''' </summary>
    Function Accepts(ByVal name As String) As Boolean
End Interface
