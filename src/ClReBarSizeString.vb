''' <summary>
''' Serializable holder for six string labels, one field per bar name.
''' </summary>
<Serializable()> Public Class ClReBarSizeString

    Friend Bar3 As String
    Friend Bar4 As String
    Friend Bar5 As String
    Friend Bar6 As String
    Friend Bar7 As String
    Friend Bar8 As String


End Class
