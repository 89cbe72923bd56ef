''' <summary>
''' Checks that File &gt; Preferences writes its values to the registry and that they come back into
''' the boxes and fields on a later start. Also checks that Calculate refuses to run until the
''' preferences have been saved once. StartTwice is used so the size lists exist before the
''' preferences are touched.
''' </summary>
<Collection("Program")>
Public Class PrefsTests

    <Fact>
    Public Sub SavedPreferencesAreReadBackOnTheNextStart()
        StartTwice()
        SavePrefs("2", True, "6", "2000", "750")
        ' Registry.SetValue stores the Boolean True as the string "True", so the read-back is
        ' compared as text.
        Assert.Equal("True", Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\PouredConcrete", "PrefSet", Nothing))

        ' A new start gives new form instances, so these values can only come from the registry.
        Start()
        OnUi(Sub()
                 Assert.Equal("2", FormPrefs.TxtBulkHeight.Text)
                 Assert.True(FormPrefs.RdoWallNominalSize.Checked)
                 Assert.False(FormPrefs.RdoWallActualSize.Checked)
                 Assert.Equal(2.0F, FormPrefs.mBulkHeight)
                 Assert.Equal(6.0F, FormPrefs.mABoltSpace)
                 Assert.Equal(2000.0F, FormPrefs.mSlabPolySF)
                 Assert.Equal(750.0F, FormPrefs.mSlabWireSF)
             End Sub)
    End Sub

    <Fact>
    Public Sub CalculateWaitsUntilPreferencesAreSaved()
        StartTwice()
        OnUi(Sub() MainForm.TSBcalculate.PerformClick())
        ' Only this message is expected: the preferences form is shown instead, and no window gets
        ' a total, so their boxes stay empty.
        Assert.Equal({"Preference settings: Please verify these preferences before calculating"}, Messages)
        OnUi(Sub()
                 Assert.True(FormPrefs.Visible)
                 Assert.Equal("", FormFooting.TxtFtgTotConc.Text)
                 Assert.Equal("", FormWalls.TxtWTotConc.Text)
                 Assert.Equal("", FormSlab.TxtSlabConcTot.Text)
             End Sub)

        SavePrefs("2", True, "6", "2000", "750")
        OnUi(Sub()
                 Assert.False(FormPrefs.Visible)
                 ' Once saved, Calculate runs with every input empty. Footings and walls show "0"
                 ' and slabs "0.0", while the totals window stays empty.
                 MainForm.CalculateToolStripMenuItem.PerformClick()
                 Assert.Equal("0", FormFooting.TxtFtgTotConc.Text)
                 Assert.Equal("0", FormWalls.TxtWTotConc.Text)
                 Assert.Equal("0.0", FormSlab.TxtSlabConcTot.Text)
                 Assert.Equal("", FormTotals.TxtTotalConc.Text)
                 Assert.Equal("0", FormWalls.TxtTotAbolts.Text)
             End Sub)
        Assert.Single(Messages)
    End Sub

    <Fact>
    Public Sub EmptyBulkheadHeightIsReported()
        StartTwice()
        SavePrefs("", True, "6", "2000", "750")
        OnUi(Sub()
                 ' An empty box is saved empty and BoxValue turns it into 0. CalcFooting reports
                 ' that 0 instead of computing.
                 Assert.Equal(0.0F, FormPrefs.mBulkHeight)
                 FootingTests.EnterFooting1()
                 FormFooting.CalcFooting()
                 ' Nothing is worked out with a bulkhead height of 0, and nothing is sent to the totals.
                 Assert.Equal("", FormFooting.TxtFtgTotConc.Text)
                 Assert.Equal(0.0F, FormTotals.FtgTC)
             End Sub)
        Assert.Equal({"Missing Bulk Info.: Missing Bulkhead height in the preferences."}, Messages)
    End Sub

End Class
