''' <summary>
''' Enters slab 1 with its haunch and checks the concrete, bar, wire and poly totals, and what a
''' poly roll size of 0 does. The saved preferences give 2000 SF of poly and 750 SF of wire per
''' roll, the divisors behind the totals window's roll counts.
''' </summary>
<Collection("Program")>
Public Class SlabsTests

    ''' <summary>
    ''' Slab 1: 1000 SF, 6" thick, waste 10; haunch 100 LF of 24" x 12" with 4 bars of #5.
    ''' </summary>
    Friend Shared Sub EnterSlab1()
        FormSlab.TxtS1SF.Text = "1000"
        FormSlab.CboS1Thick.SelectedIndex = 2
        FormSlab.TxtS1Waste.Text = "10"
        FormSlab.TxtS1HaunchLF.Text = "100"
        FormSlab.CboS1Haunch.SelectedIndex = 8
        FormSlab.TxtS1HaunchBar.Text = "4"
        FormSlab.CboS1BarSize.SelectedIndex = 2
    End Sub

    <Fact>
    Public Sub CalculateComputesSlabAndHaunch()
        WallsTests.StartWithPrefs(True)
        OnUi(Sub()
                 MainForm.TSBslabs.PerformClick()
                 EnterSlab1()
                 MainForm.TSBcalculate.PerformClick()
                 ' 1000 x 0.5 / 27 is 18.52 CY and the haunch, 100 x 2 x 1 / 27, is 7.41. Each
                 ' plus 10% waste sums to 28.5, while the slab 1 box rounds to 29.
                 Assert.Equal("28.5", FormSlab.TxtSlabConcTot.Text)
                 Assert.Equal("29", FormSlab.TxtS1TCY.Text)
                 ' 440 is 4 bars x 100 LF plus 10%, and wire and poly are 1000 SF plus 10%.
                 Assert.Equal("440", FormSlab.Txt5BarTot.Text)
                 Assert.Equal("1,100", FormSlab.TxtWireTot.Text)
                 Assert.Equal("1,100", FormSlab.TxtPolyTot.Text)
             End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub SlabWithNoThicknessCountsForWireAndZeroRollSizeGivesNoRolls()
        StartTwice()
        SavePrefs("2", True, "6", "0", "750")
        OnUi(Sub()
                 FormSlab.TxtS2SF.Text = "500"
                 FormSlab.SlabsCalculate()
                 Assert.Equal("0.0", FormSlab.TxtSlabConcTot.Text)
                 Assert.Equal("550", FormSlab.TxtWireTot.Text)
                 Assert.Equal("550", FormSlab.TxtPolyTot.Text)
                 ' With a poly roll size of 0, no poly rolls reach the totals, while wire is still
                 ' divided by 750.
                 Assert.Equal(0.0F, FormTotals.SlabTpoly)
                 Assert.Equal(550 / 750, FormTotals.SlabTwire, 4)
             End Sub)
        Assert.Single(Messages, "Poly Roll: Your preferences show there are" & vbCrLf & """0"" SF of Poly per roll of poly.")
    End Sub

End Class
