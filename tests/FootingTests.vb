''' <summary>
''' Fills the footing window's first two footings and its piers, then checks the totals shown after
''' Calculate or a direct CalcFooting call, and the values passed to the totals window.
''' EnterFooting1 is shared with the preference and totals tests. Each test starts from
''' StartWithPrefs, so the size lists are filled and the preferences that the calculations check
''' have been saved.
''' </summary>
<Collection("Program")>
Public Class FootingTests

    ''' <summary>
    ''' Footing 1: 16"x12", 100 LF, 3 bulkheads, waste 5, 2 bars of #4, dowels 2'-0" OC, no cross bars.
    ''' </summary>
    Friend Shared Sub EnterFooting1()
        FormFooting.CboF1Size.SelectedIndex = 2
        FormFooting.TxtF1Lf.Text = "100"
        FormFooting.TxtF1Bulk.Text = "3"
        FormFooting.TxtF1Waste.Text = "5"
        FormFooting.TxtF1HBar.Text = "2"
        FormFooting.CboF1BarSize.SelectedIndex = 1
        FormFooting.CboF1Dowel.SelectedIndex = 5
    End Sub

    <Fact>
    Public Sub CalculateComputesFootingAndEmbeddedPiers()
        WallsTests.StartWithPrefs(True)
        OnUi(Sub()
                 MainForm.TSBfooting.PerformClick()
                 EnterFooting1()
                 ' Focusing the waste box and then the bar box makes the waste box lose focus, and
                 ' leaving it reformats the typed 5 as "5.0%".
                 FormFooting.TxtF1Waste.Focus()
                 FormFooting.TxtF1HBar.Focus()
                 Assert.Equal("5.0%", FormFooting.TxtF1Waste.Text)
                 MainForm.TSBcalculate.PerformClick()
                 Assert.Equal("5.5", FormFooting.TxtFtgTotConc.Text)
                 Assert.Equal("398.2", FormFooting.TxtTot4Bar.Text)
                 Assert.Equal("0", FormFooting.TxtTot3Bar.Text)

                 ' 3 piers of 36" x 36" in footing 1 add 1 CY and take 9 ft off its run.
                 FormFooting.TxtP1Number.Text = "3"
                 FormFooting.CboP1Size.SelectedIndex = 2
                 FormFooting.CbP1Footing1.Checked = True
                 MainForm.TSBcalculate.PerformClick()
                 Assert.Equal("6", FormFooting.TxtFtgTotConc.Text)
                 ' The box shows "6", while the value passed to the totals window keeps two
                 ' decimals, 6.03.
                 Assert.Equal(6.03, FormTotals.FtgTC, 2)

                 ' A pier row's footing boxes act as a choice of one, so checking footing 2 clears
                 ' footing 1.
                 FormFooting.CbP1Footing2.Checked = True
                 Assert.False(FormFooting.CbP1Footing1.Checked)
             End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub FootingWithNoSizeOrNonNumericLengthAddsNothing()
        WallsTests.StartWithPrefs(True)
        OnUi(Sub()
                 EnterFooting1()
                 ' With no size chosen, footing 1 is skipped, and "ten" is not a length, so
                 ' footing 2 is skipped too; both totals read "0", not empty.
                 FormFooting.CboF1Size.SelectedIndex = -1
                 FormFooting.CboF2Size.SelectedIndex = 2
                 FormFooting.TxtF2Lf.Text = "ten"
                 FormFooting.TxtF2HBar.Text = "2"
                 FormFooting.CboF2BarSize.SelectedIndex = 1
                 FormFooting.CalcFooting()
                 Assert.Equal("0", FormFooting.TxtFtgTotConc.Text)
                 Assert.Equal("0", FormFooting.TxtTot4Bar.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub PiersShortenOnlyTheFootingTheyAreEmbeddedIn()
        WallsTests.StartWithPrefs(True)
        OnUi(Sub()
                 For Each Size As ComboBox In {FormFooting.CboF1Size, FormFooting.CboF2Size}
                     Size.SelectedIndex = 2
                 Next
                 FormFooting.TxtF1Lf.Text = "100"
                 FormFooting.TxtF2Lf.Text = "100"
                 FormFooting.TxtP2Number.Text = "3"
                 FormFooting.CboP2Size.SelectedIndex = 2
                 FormFooting.CbP2Footing2.Checked = True
                 ' 100 x 1.333 / 27 is 4.94 CY and 91 x 1.333 / 27 is 4.49; adding 1 CY of piers
                 ' gives 10.43, shown as 10.4. The 9 ft comes only off footing 2.
                 FormFooting.CalcFooting()
                 ' 100 x 1.333 / 27 + 91 x 1.333 / 27 + 1 CY of piers
                 Assert.Equal("10.4", FormFooting.TxtFtgTotConc.Text)
             End Sub)
    End Sub

End Class
