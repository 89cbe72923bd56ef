''' <summary>
''' Maps a pier size index, 0 to 5, to the side length of the matching square label and to that
''' length squared; any other index returns 0.
''' </summary>
Public Class ClPierMath

    ''' <summary>
    ''' Index 2, the 36" x 36" label, gives 36 × 36 = 1296.
    ''' </summary>
    Public Function PierSizeConst(ByVal SelectedIndex As Integer) As Integer
        Select Case SelectedIndex
            Case Is = 0
                Return 576
            Case Is = 1
                Return 900
            Case Is = 2
                Return 1296
            Case Is = 3
                Return 1764
            Case Is = 4
                Return 2304
            Case Is = 5
                Return 3600
        End Select
    End Function
    ''' <summary>
    ''' Returns the same sides that PierSizeConst squares.
    ''' </summary>
    Public Function PierLength(ByVal SelectedIndex As Integer) As Integer
        Select Case SelectedIndex
            Case Is = 0
                Return 24
            Case Is = 1
                Return 30
            Case Is = 2
                Return 36
            Case Is = 3
                Return 42
            Case Is = 4
                Return 48
            Case Is = 5
                Return 60
        End Select
    End Function
End Class
