''' <summary>
''' Maps a footing size index, 0 to 19, to numbers read off the matching label in ClFtgLoadControls:
''' FtgConst gives the product of the label's two dimensions and FtgWidth gives the first dimension
''' alone. Both depend on that label order staying fixed.
''' </summary>
Public Class ClFootingMath

    ''' <summary>
    ''' Index 5, label 20"x10", gives 20 × 10 = 200; an index outside 0 to 19 matches no case and
    ''' returns 0, the Integer default.
    ''' </summary>
    Public Function FtgConst(ByVal FtgSelIndex As Integer) As Integer

        Select Case FtgSelIndex
            Case Is = 0
                Return 128
            Case Is = 1
                Return 160
            Case Is = 2
                Return 192
            Case Is = 3
                Return 224
            Case Is = 4
                Return 160
            Case Is = 5
                Return 200
            Case Is = 6
                Return 240
            Case Is = 7
                Return 192
            Case Is = 8
                Return 240
            Case Is = 9
                Return 288
            Case Is = 10
                Return 224
            Case Is = 11
                Return 280
            Case Is = 12
                Return 336
            Case Is = 13
                Return 392
            Case Is = 14
                Return 300
            Case Is = 15
                Return 360
            Case Is = 16
                Return 420
            Case Is = 17
                Return 432
            Case Is = 18
                Return 504
            Case Is = 19
                Return 480
        End Select


    End Function

    ''' <summary>
    ''' The ranges group labels that share a first dimension, so index 11 (28"x10") returns 28;
    ''' unmatched indexes also return 0.
    ''' </summary>
    Public Function FtgWidth(ByVal FtgSelIndex As Integer) As Integer
        Select Case FtgSelIndex
            Case 0 To 3
                Return 16
            Case 4 To 6
                Return 20
            Case 7 To 9
                Return 24
            Case 10 To 13
                Return 28
            Case 14 To 16
                Return 30
            Case 17 To 18
                Return 36
            Case Is = 19
                Return 40
        End Select

    End Function
End Class
