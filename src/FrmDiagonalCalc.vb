''' <summary>
''' Squares a layout: the diagonal of a rectangle from its two sides in feet.
''' </summary>
Public Class FrmDiagonalCalc

    Private Sub BtnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalculate.Click
        TxtDiagonal.Text = ""
        If Not IsNumeric(TxtSideA.Text) Or Not IsNumeric(TxtSideB.Text) Then
            MessageBox.Show("Please enter both sides in feet.", "Missing Side", MessageBoxButtons.OK)
            Exit Sub
        End If
        ' Example: 30 and 40 give the square root of 900 + 1600, 50.00.
        TxtDiagonal.Text = Format(Math.Sqrt(CDbl(TxtSideA.Text) ^ 2 + CDbl(TxtSideB.Text) ^ 2), "0.00")
    End Sub

End Class
