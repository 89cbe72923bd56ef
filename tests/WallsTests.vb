''' <summary>
''' Enters straight, curved and pilaster walls and checks the walls window's concrete, bar and
''' anchor-bolt totals. Also checks the values the walls window passes to the totals window.
''' StartWithPrefs and EnterWall1 are shared with the footing, slab and totals tests; the wall-size
''' preference chooses nominal or actual thickness.
''' </summary>
<Collection("Program")>
Public Class WallsTests

    ''' <summary>
    ''' Preferences of the examples: bulkhead 2 ft, nominal or actual walls, anchor bolts every 6 ft.
    ''' </summary>
    Friend Shared Sub StartWithPrefs(ByVal Nominal As Boolean, Optional ByVal ABoltSpacing As String = "6")
        ' An empty ABoltSpacing saves an empty box, which BoxValue reads as 0.
        StartTwice()
        SavePrefs("2", Nominal, ABoltSpacing, "2000", "750")
    End Sub

    ''' <summary>
    ''' Wall 1: 8" x 8', 100 LF, 2 horizontal bars, verticals at the given spacing index, #4 bar.
    ''' </summary>
    Friend Shared Sub EnterWall1(ByVal VBarIndex As Integer)
        FormWalls.CboW1Size.SelectedIndex = 3
        FormWalls.TxtW1Lf.Text = "100"
        FormWalls.TxtW1HBar.Text = "2"
        ' The vertical-bar index is passed in so the same wall can be entered with or without
        ' verticals.
        FormWalls.CboW1VBar.SelectedIndex = VBarIndex
        FormWalls.CboW1BarSize.SelectedIndex = 1
    End Sub

    <Fact>
    Public Sub CalculateComputesWallCurveAndPilaster()
        StartWithPrefs(True)
        OnUi(Sub()
                 MainForm.TSBWalls.PerformClick()
                 EnterWall1(5)
                 FormWalls.CboWcSize.SelectedIndex = 3
                 FormWalls.CboAngle.SelectedIndex = 3
                 FormWalls.TxtWcLF.Text = "20"
                 FormWalls.TxtWcLin.Text = "0"
                 FormWalls.TxtWcHBar.Text = "2"
                 FormWalls.CboWcVBar.SelectedIndex = 0
                 FormWalls.CboWcBarSize.SelectedIndex = 1
                 FormWalls.CboPil1Size.SelectedIndex = 2
                 FormWalls.TxtW1PilQ.Text = "2"
                 FormWalls.TxtPil1BarQ.Text = "2"
                 FormWalls.CboPil1BarSize.SelectedIndex = 1
                 MainForm.TSBcalculate.PerformClick()

                 ' 19.8 is 8" (0.667 ft) x 8 ft x 100 LF / 27, 19.75 CY, at nominal thickness.
                 Assert.Equal("19.8", FormWalls.TxtW1TC.Text)
                 Assert.Equal("31.4", FormWalls.TxtCurvedLF.Text)
                 Assert.Equal("6.2", FormWalls.TxtWcTc.Text)
                 Assert.Equal("0.26", FormWalls.LblPil1Conc.Text)
                 ' 26.2 is the sum of the unrounded yards of wall 1 (19.75), the curve and the
                 ' pilasters, rounded once.
                 Assert.Equal("26.2", FormWalls.TxtWTotConc.Text)
                 Assert.Equal("694.1", FormWalls.TxtWTotBar4.Text)
                 Assert.Equal("0", FormWalls.TxtWTotBar3.Text)
                 Assert.Equal("22", FormWalls.TxtTotAbolts.Text)
                 ' The totals window keeps unrounded values, so they are compared to one decimal.
                 Assert.Equal(26.2, FormTotals.WallTC, 1)
                 Assert.Equal(694.1, FormTotals.Wall4Bar, 1)
                 Assert.Equal(22, FormTotals.WallABolts)
             End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ActualThicknessAndNoVerticals()
        StartWithPrefs(False)
        OnUi(Sub()
                 ' Actual size is 5/8" under nominal: 5.0833 x 100 / 27; index 0 gives no verticals.
                 EnterWall1(0)
                 FormWalls.WallsCalculate()
                 Assert.Equal("18.8", FormWalls.TxtW1TC.Text)
                 Assert.Equal("220", FormWalls.TxtWTotBar4.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub WallWithNoSizeAndZeroBoltSpacingAddNothing()
        StartWithPrefs(True, "")
        OnUi(Sub()
                 EnterWall1(5)
                 ' Clearing wall 1's size drops it. Wall 6 has a length and bars but no size, so
                 ' neither wall adds concrete or bar.
                 FormWalls.CboW1Size.SelectedIndex = -1
                 FormWalls.TxtW6Lf.Text = "50"
                 FormWalls.TxtW6HBar.Text = "2"
                 FormWalls.CboW6BarSize.SelectedIndex = 1
                 FormWalls.WallsCalculate()
                 Assert.Equal("0", FormWalls.TxtWTotConc.Text)
                 Assert.Equal("0", FormWalls.TxtWTotBar4.Text)
                 ' A bolt spacing of 0 gives no bolts, here or in the totals, and a message
                 ' reports the unset spacing.
                 Assert.Equal("0", FormWalls.TxtTotAbolts.Text)
                 Assert.Equal(0, FormTotals.WallABolts)
             End Sub)
        Assert.Contains(Messages, Function(m) m.Contains("You have not set the anchor bolt spacing"))
    End Sub

End Class
