''' <summary>
''' Serializable holder for six pier size labels, stored by ClPierCboSize.
''' </summary>
<Serializable()> Public Class ClPierSizes

    Friend pSize1 As String
    Friend pSize2 As String
    Friend pSize3 As String
    Friend pSize4 As String
    Friend pSize5 As String
    Friend pSize6 As String

End Class
