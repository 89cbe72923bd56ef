''' <summary>
''' Runs the footing, wall and slab examples of the other test classes together. Checks that the
''' totals window sums them, that Clear empties every window only after a Yes, and that the tooltip
''' choice lasts across starts. The host's Answer decides which button each Clear confirmation gets.
''' </summary>
<Collection("Program")>
Public Class TotalsTests

    ''' <summary>
    ''' The footing, wall 1 and slab 1 of the other tests' examples, then Calculate.
    ''' </summary>
    Private Sub CalculateExamples()
        WallsTests.StartWithPrefs(True)
        OnUi(Sub()
                 FootingTests.EnterFooting1()
                 WallsTests.EnterWall1(5)
                 SlabsTests.EnterSlab1()
                 MainForm.TSBcalculate.PerformClick()
             End Sub)
    End Sub

    <Fact>
    Public Sub TotalsSumFootingWallsAndSlabs()
        CalculateExamples()
        OnUi(Sub()
                 MainForm.TSBtotals.PerformClick()
                 Assert.True(FormTotals.Visible)
                 Assert.Equal(DockStyle.Right, FormTotals.Dock)
                 ' 53.8 is the footing's 5.5, wall 1's 19.8 and the slab's 28.5, the totals these
                 ' windows show in the other tests.
                 Assert.Equal("53.8", FormTotals.TxtTotalConc.Text)
                 ' 993.2 is the footing's 398.2 of #4 bar plus wall 1's, and 440 of #5 is the
                 ' haunch's bar.
                 Assert.Equal("993.2", FormTotals.Txt4bar.Text)
                 Assert.Equal("440", FormTotals.Txt5bar.Text)
                 ' 1100 SF of wire over 750 SF per roll is 1.47 rolls, and 1100 SF of poly over
                 ' 2000 is 0.55; they are shown as 1.5 and ".6".
                 Assert.Equal("1.5", FormTotals.TxtSlabWire.Text)
                 Assert.Equal(".6", FormTotals.TxtSlabPoly.Text)
                 ' The 17 anchor bolts come from wall 1's 100 LF at the 6 ft spacing saved with
                 ' the preferences.
                 Assert.Equal("17", FormTotals.Txtabolt.Text)
             End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ClearEmptiesEveryWindowOnlyWhenAnsweredYes()
        CalculateExamples()
        ' With No, Clear leaves every entry and total as it was.
        Answer = "No"
        OnUi(Sub()
                 MainForm.TSBclear.PerformClick()
                 Assert.Equal("100", FormFooting.TxtF1Lf.Text)
                 Assert.Equal("53.8", FormTotals.TxtTotalConc.Text)
             End Sub)
        Answer = "Yes"
        OnUi(Sub()
                 MainForm.TSBclear.PerformClick()
                 Assert.Equal(-1, FormFooting.CboF1Size.SelectedIndex)
                 Assert.Equal("", FormFooting.TxtF1Lf.Text)
                 Assert.Equal("", FormFooting.TxtFtgTotConc.Text)
                 Assert.Equal(-1, FormWalls.CboW1Size.SelectedIndex)
                 Assert.Equal("", FormWalls.TxtW1Lf.Text)
                 Assert.Equal("", FormWalls.TxtWTotConc.Text)
                 Assert.Equal("", FormSlab.TxtS1SF.Text)
                 Assert.Equal("", FormSlab.TxtSlabConcTot.Text)
                 Assert.Equal("", FormTotals.TxtTotalConc.Text)
             End Sub)
        ' Each click shows one confirmation, so two clicks record two messages.
        Assert.Equal(2, Messages.Count)
        Assert.All(Messages, Sub(m) Assert.StartsWith("Clear Fields?: Are you sure?", m))
    End Sub

    <Fact>
    Public Sub ToolTipsOnAndOffAreSavedForTheNextStart()
        StartTwice()
        OnUi(Sub()
                 MainForm.OnToolStripMenuItem.PerformClick()
                 Assert.True(MainForm.OnToolStripMenuItem.Checked)
                 Assert.False(MainForm.OffToolStripMenuItem.Checked)
                 Assert.True(FormFooting.ToolTip1.Active And FormWalls.ToolTip1.Active And FormSlab.ToolTip1.Active And FormTotals.ToolTip1.Active)
             End Sub)
        ' Turning tooltips on writes ClAct.Bin in the working folder. The checks after each new
        ' start show that the choice survives it.
        Assert.True(File.Exists("ClAct.Bin"))
        Start()
        OnUi(Sub()
                 Assert.True(MainForm.OnToolStripMenuItem.Checked)
                 Assert.False(MainForm.OffToolStripMenuItem.Checked)
                 MainForm.OffToolStripMenuItem.PerformClick()
                 Assert.False(MainForm.OnToolStripMenuItem.Checked)
                 Assert.True(MainForm.OffToolStripMenuItem.Checked)
                 Assert.False(FormFooting.ToolTip1.Active Or FormWalls.ToolTip1.Active Or FormSlab.ToolTip1.Active Or FormTotals.ToolTip1.Active)
             End Sub)
        Start()
        OnUi(Sub()
                 Assert.False(MainForm.OnToolStripMenuItem.Checked)
                 Assert.True(MainForm.OffToolStripMenuItem.Checked)
             End Sub)
    End Sub

End Class
