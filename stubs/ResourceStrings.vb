''' <summary>
''' Stand-in for the program's hidden string store, which these sources never held. Both
''' functions give String.Empty for every id, so the captions and messages built from it show
''' blank and a comparison with a hidden value stops where that value decides.
''' </summary>
Friend Module ResourceStrings

    Friend Function vc(ByVal id As Integer) As String
        Return String.Empty
    End Function

    Friend Function GetString(ByVal id As Integer) As String
        Return String.Empty
    End Function

End Module
