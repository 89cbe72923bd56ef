' Stand-in for the maker's activation service, which cannot be reached here: it refuses every key.
Public Class ActivationService

    Public Shared Function Activate(ByVal Key As String) As Boolean
        Return False
    End Function

End Class
