''' <summary>
''' Drives the diagonal calculator through the main menu on the program's UI thread, then checks its
''' result and the message boxes the host answered. Being in the Program collection keeps these
''' tests from running beside others that share the global forms.
''' </summary>
<Collection("Program")>
Public Class DiagonalTests

    <Fact>
    Public Sub DiagonalOfTwoSides()
        FreshFolder()
        Start()
        OnUi(Sub()
                 MainForm.DiagonalCalculatorToolStripMenuItem.PerformClick()
                 Assert.True(FormDiag.Visible)
                 Assert.Same(MainForm, FormDiag.MdiParent)
                 FormDiag.TxtSideA.Text = "30"
                 FormDiag.TxtSideB.Text = "40"
                 FormDiag.BtnCalculate.PerformClick()
                 Assert.Equal("50.00", FormDiag.TxtDiagonal.Text)
             End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub EmptySideAsksForBothSides()
        FreshFolder()
        Start()
        OnUi(Sub()
                 MainForm.DiagonalCalculatorToolStripMenuItem.PerformClick()
                 FormDiag.TxtSideA.Text = "30"
                 FormDiag.TxtSideB.Text = ""
                 FormDiag.BtnCalculate.PerformClick()
                 ' The result box is cleared before the numeric check, so refused input leaves it
                 ' empty and shows no earlier result.
                 Assert.Equal("", FormDiag.TxtDiagonal.Text)
             End Sub)
        Assert.Equal({"Missing Side: Please enter both sides in feet."}, Messages)
    End Sub

End Class
