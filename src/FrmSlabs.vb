''' <summary>
''' Estimates concrete, haunch rebar, wire mesh and poly for up to three slabs from the form's text
''' and combo boxes. It writes the totals back to the form and into FormTotals. SlabsCalculate
''' drives everything: it zeroes the numeric fields, then HouseKeeping parses square footage, haunch
''' length and bar counts into fields. The concrete, haunch, rebar, wire and poly steps then read
''' those fields and write their own. The rebar steps read H1LF to H3LF, so they must run after
''' HouseKeeping and the haunch steps. Non-numeric or unselected inputs count as zero instead of
''' raising errors, and the Leave handlers turn a typed waste number into a percent string that the
''' calculations strip back off.
''' </summary>
Public Class FrmSlabs

    ''' <summary>
    ''' Sum of all slab and haunch concrete. It is shown in TxtSlabConcTot and sent to
    ''' FormTotals.SlabTC.
    ''' </summary>
    Private STotalConc As Single
    Private S1TConc As Single
    Private S2TConc As Single
    Private S3TConc As Single
    Private H1TConc As Single
    Private H2TConc As Single
    Private H3TConc As Single
    ''' <summary>
    ''' Parsed from the SF boxes by HouseKeeping, or zero when the text is not numeric. The wire and
    ''' poly totals also use these.
    ''' </summary>
    Private S1SF As Single
    Private S2SF As Single
    Private S3SF As Single
    ''' <summary>
    ''' Haunch lengths set by HouseKeeping and set again by each haunch step. The rebar steps
    ''' multiply them by the bar count.
    ''' </summary>
    Private H1LF As Single
    Private H2LF As Single
    Private H3LF As Single
    Private S1HBarQ As Single
    Private S2HBarQ As Single
    Private S3HBarQ As Single
    ''' <summary>
    ''' Per-size rebar totals summed across the three slabs. Sizes 3 to 8 line up with bar-size
    ''' combo indexes 0 to 5.
    ''' </summary>
    Private Bar3T As Single
    Private Bar4T As Single
    Private Bar5T As Single
    Private Bar6T As Single
    Private Bar7T As Single
    Private Bar8T As Single
    ''' <summary>
    ''' Per-slab rebar lengths. For each slab, only the one matching the selected bar size can be
    ''' nonzero.
    ''' </summary>
    Private S1Bar3 As Single
    Private S2Bar3 As Single
    Private S3Bar3 As Single
    Private S1Bar4 As Single
    Private S2Bar4 As Single
    Private S3Bar4 As Single
    Private S1Bar5 As Single
    Private S2Bar5 As Single
    Private S3Bar5 As Single
    Private S1Bar6 As Single
    Private S2Bar6 As Single
    Private S3Bar6 As Single
    Private S1Bar7 As Single
    Private S2Bar7 As Single
    Private S3Bar7 As Single
    Private S1Bar8 As Single
    Private S2Bar8 As Single
    Private S3Bar8 As Single
    ''' <summary>
    ''' Each holds the total SF of all three slabs plus 10%.
    ''' </summary>
    Private STWire As Single
    Private STPoly As Single

    ''' <summary>
    ''' Sets every numeric field to zero at the start of each calculation, so sums start from a
    ''' known state.
    ''' </summary>
    Private Sub ReSetToZero()

        STotalConc = 0
        S1TConc = 0
        S2TConc = 0
        S3TConc = 0
        H1TConc = 0
        H2TConc = 0
        H3TConc = 0
        S1SF = 0
        S2SF = 0
        S3SF = 0
        H1LF = 0
        H2LF = 0
        H3LF = 0
        S1HBarQ = 0
        S2HBarQ = 0
        S3HBarQ = 0
        Bar3T = 0
        Bar4T = 0
        Bar5T = 0
        Bar6T = 0
        Bar7T = 0
        Bar8T = 0
        S1Bar3 = 0
        S2Bar3 = 0
        S3Bar3 = 0
        S1Bar4 = 0
        S2Bar4 = 0
        S3Bar4 = 0
        S1Bar5 = 0
        S2Bar5 = 0
        S3Bar5 = 0
        S1Bar6 = 0
        S2Bar6 = 0
        S3Bar6 = 0
        S1Bar7 = 0
        S2Bar7 = 0
        S3Bar7 = 0
        S1Bar8 = 0
        S2Bar8 = 0
        S3Bar8 = 0
        STWire = 0
        STPoly = 0

    End Sub

    ''' <summary>
    ''' A selection index of -1 is what the calculation steps read as nothing chosen, so a cleared
    ''' form produces zero totals. Numeric fields are not touched here, because SlabsCalculate
    ''' zeroes them itself.
    ''' </summary>
    Public Sub ClearControls()
        'clears the slab form
        CboS1BarSize.SelectedIndex = -1
        CboS1Haunch.SelectedIndex = -1
        CboS1Thick.SelectedIndex = -1
        CboS2BarSize.SelectedIndex = -1
        CboS2Haunch.SelectedIndex = -1
        CboS2Thick.SelectedIndex = -1
        CboS3BarSize.SelectedIndex = -1
        CboS3Haunch.SelectedIndex = -1
        CboS3Thick.SelectedIndex = -1
        Txt3bartot.Text = ""
        Txt4BarTot.Text = ""
        Txt5BarTot.Text = ""
        Txt6BarTot.Text = ""
        Txt7BarTotal.Text = ""
        Txt8BarTotal.Text = ""
        TxtPolyTot.Text = ""
        TxtS1HaunchBar.Text = ""
        TxtS1HaunchLF.Text = ""
        TxtS1SF.Text = ""
        TxtS1TCY.Text = ""
        TxtS1Waste.Text = ""
        TxtS2HaunchBar.Text = ""
        TxtS2HaunchLF.Text = ""
        TxtS2SF.Text = ""
        TxtS2TCY.Text = ""
        TxtS2Waste.Text = ""
        TxtS3HaunchBar.Text = ""
        Txts3HaunchLF.Text = ""
        TxtS3SF.Text = ""
        TxtS3TCY.Text = ""
        TxtS3Waste.Text = ""
        TxtSlabConcTot.Text = ""
        TxtWireTot.Text = ""
        TxtS1SF.Focus()
    End Sub

    Public Sub SlabsCalculate()

        ' Moving focus to an output box raises Leave on the input box that had focus. A waste
        ' value just typed is therefore put in percent form before the steps read it.
        Txt8BarTotal.Focus()
        ReSetToZero()
        'Do the Calculations
        HouseKeeping()
        ' HouseKeeping must already have run, because these steps use the SF and haunch-length
        ' fields it fills.
        Slab1Calc()
        Slab2Calc()
        Slab3Calc()
        Haunch1Calc()
        Haunch2Calc()
        Haunch3Calc()
        Slab1BarCalc()
        Slab2BarCalc()
        Slab3BarCalc()
        WireCalc()
        PolyCalc()

        ' Example: slabs of 19.44, 10 and 0 yards plus haunches of 8.15, 0 and 0 give 37.59, shown
        ' as 37.6.
        STotalConc = S1TConc + S2TConc + S3TConc + H1TConc + H2TConc + H3TConc
        ' The # pattern has no required digit, so zero gets its own text instead.
        If STotalConc = 0 Then
            TxtSlabConcTot.Text = "0.0"
        Else

            'Export the data
            TxtSlabConcTot.Text = Format(STotalConc, "##,###,###.#")

        End If

        'fill in the slab totals
        TxtS1TCY.Text = CStr(CInt(S1TConc + H1TConc))
        ' CInt rounds halves to even, so 18.5 shows as 18 and 19.5 as 20.
        TxtS2TCY.Text = CStr(CInt(S2TConc + H2TConc))
        TxtS3TCY.Text = CStr(CInt(S3TConc + H3TConc))

        'fill the total rebar

        Bar3T = S1Bar3 + S2Bar3 + S3Bar3
        ' Each slab puts its haunch rebar under one size only, so every total here sums at most
        ' three nonzero values.
        Bar4T = S1Bar4 + S2Bar4 + S3Bar4
        Bar5T = S1Bar5 + S2Bar5 + S3Bar5
        Bar6T = S1Bar6 + S2Bar6 + S3Bar6
        Bar7T = S1Bar7 + S2Bar7 + S3Bar7
        Bar8T = S1Bar8 + S2Bar8 + S3Bar8

        ' Zero gets explicit text because the all-# pattern would not print a digit for it.
        If Bar3T = 0 Then
            Txt3bartot.Text = "0"
        Else
            Txt3bartot.Text = Format(Bar3T, "#,###,###.#")
        End If

        If Bar4T = 0 Then
            Txt4BarTot.Text = "0"
        Else
            Txt4BarTot.Text = Format(Bar4T, "#,###,###.#")
        End If

        If Bar5T = 0 Then
            Txt5BarTot.Text = "0"
        Else
            Txt5BarTot.Text = Format(Bar5T, "#,###,###.#")
        End If

        If Bar6T = 0 Then
            Txt6BarTot.Text = "0"
        Else
            Txt6BarTot.Text = Format(Bar6T, "#,###,###.#")
        End If

        If Bar7T = 0 Then
            Txt7BarTotal.Text = "0"
        Else
            Txt7BarTotal.Text = Format(Bar7T, "#,###,###.#")
        End If

        If Bar8T = 0 Then
            Txt8BarTotal.Text = "0"
        Else
            Txt8BarTotal.Text = Format(Bar8T, "#,###,###.#")
        End If

        'wire total
        If STWire = 0 Then
            TxtWireTot.Text = "0"
        Else
            TxtWireTot.Text = Format(STWire, "#,###,###.#")
        End If

        'poly total
        If STPoly = 0 Then
            TxtPolyTot.Text = "0"
        Else
            TxtPolyTot.Text = Format(STPoly, "#,###,###.#")
        End If

        'Fill the form values
        FormTotals.Slab3Bar = Bar3T
        FormTotals.Slab4Bar = Bar4T
        FormTotals.Slab5Bar = Bar5T
        FormTotals.Slab6Bar = Bar6T
        FormTotals.Slab7Bar = Bar7T
        FormTotals.Slab8Bar = Bar8T
        FormTotals.SlabTC = STotalConc
        ' Division is skipped when the roll size is zero, and the total is set to 0. Otherwise the
        ' area is divided by SF per roll. Example: 1650 SF over 750 SF per roll gives 2.2.
        If STWire = 0 Or FormPrefs.mSlabWireSF = 0 Then
            FormTotals.SlabTwire = 0
        Else
            FormTotals.SlabTwire = STWire / FormPrefs.mSlabWireSF
        End If
        If STPoly = 0 Or FormPrefs.mSlabPolySF = 0 Then
            FormTotals.SlabTpoly = 0
        Else
            FormTotals.SlabTpoly = STPoly / FormPrefs.mSlabPolySF
        End If

        ' These warnings come after FormTotals is filled, so this run already stored 0. A
        ' recalculation is needed after the preference is corrected.
        If FormPrefs.mSlabPolySF = 0 Then
            MessageBox.Show("Your preferences show there are" & vbCrLf _
                            & """0"" SF of Poly per roll of poly.", "Poly Roll")
            FormPrefs.Show()
        End If

        If FormPrefs.mSlabWireSF = 0 Then
            MessageBox.Show("Your preferences show there are" & vbCrLf _
                            & """0"" SF of Wiremesh per roll.", "Poly Roll")
            FormPrefs.Show()
        End If


    End Sub
    ''' <summary>
    ''' Each Else assigns the box text through implicit String-to-Single conversion, after IsNumeric
    ''' has passed it. Text that fails the test becomes 0.
    ''' </summary>
    Private Sub HouseKeeping()

        'tests for SF
        If Not IsNumeric(TxtS1SF.Text) Then
            S1SF = 0
        Else
            S1SF = TxtS1SF.Text
        End If

        If Not IsNumeric(TxtS2SF.Text) Then
            S2SF = 0
        Else
            S2SF = TxtS2SF.Text
        End If

        If (Not IsNumeric(TxtS3SF.Text)) Then
            S3SF = 0
        Else
            S3SF = TxtS3SF.Text
        End If

        'Tests for haunch lf
        If Not IsNumeric(TxtS1HaunchLF.Text) Then
            H1LF = 0
        Else
            H1LF = TxtS1HaunchLF.Text
        End If

        If Not IsNumeric(TxtS2HaunchLF.Text) Then
            H2LF = 0
        Else
            H2LF = TxtS2HaunchLF.Text
        End If

        If Not IsNumeric(Txts3HaunchLF.Text) Then
            H3LF = 0
        Else
            H3LF = Txts3HaunchLF.Text
        End If

        '   Tests for the number of bar in the slab
        If Not IsNumeric(TxtS1HaunchBar.Text) Then
            S1HBarQ = 0
        Else
            S1HBarQ = TxtS1HaunchBar.Text
        End If

        If (Not IsNumeric(TxtS2HaunchBar.Text)) Then
            S2HBarQ = 0
        Else
            S2HBarQ = TxtS2HaunchBar.Text
        End If

        If (Not IsNumeric(TxtS3HaunchBar.Text)) Then
            S3HBarQ = 0
        Else
            S3HBarQ = TxtS3HaunchBar.Text
        End If


    End Sub

    ''' <summary>
    ''' Volume is SF times the thickness looked up by combo index, divided by 27 (cubic feet per
    ''' cubic yard), then raised by the waste percent. Example: 1000 SF, a thickness entry of 0.5
    ''' and waste "5.0%" give 1000 × 0.5 / 27 ≈ 18.52, times 1.05 ≈ 19.44.
    ''' </summary>
    Private Sub Slab1Calc()

        Dim Sl1Thick As Integer

        'Slab1 Calculations
        '--------------------------------------------------
        If (CboS1Thick.SelectedIndex < 0) Or _
           (Not IsNumeric(TxtS1SF.Text)) Then  'figure that dam slab

            S1TConc = 0

        Else

            'test for % sign in the text box
            Dim Waste As Single
            ' Trimming the percent sign lets the "5.0%" written by the Leave handler parse as 5.
            ' Blank or other text counts as no waste.
            If Not IsNumeric(TxtS1Waste.Text.Trim("%"c)) Then
                Waste = 0
            Else
                Waste = CSng(TxtS1Waste.Text.Trim("%"c))
            End If

            ' The combo index is used directly as the SlabThick position, so the combo's item
            ' order must match that lookup.
            Sl1Thick = CboS1Thick.SelectedIndex    'Get the index for Slab1 Thick

            'Calculate the slab 
            S1TConc = ((S1SF * SlabSize.SlabThick(Sl1Thick) / 27) * (((Waste / 100) + 1)))

        End If

    End Sub

    ''' <summary>
    ''' Works the same way as Slab1Calc, using the second slab's controls.
    ''' </summary>
    Private Sub Slab2Calc()


        Dim Sl2Thick As Integer

        'Slab2 Calculations
        '--------------------------------------------------
        If (CboS2Thick.SelectedIndex < 0) Or _
           (Not IsNumeric(TxtS2SF.Text)) Then  'figure that dam slab

            S2TConc = 0

        Else

            'test for % sign in the text box
            Dim Waste As Single
            If Not IsNumeric(TxtS2Waste.Text.Trim("%"c)) Then
                Waste = 0
            Else
                Waste = CSng(TxtS2Waste.Text.Trim("%"c))
            End If
            Sl2Thick = CboS2Thick.SelectedIndex    'Get the index for Slab2 Thickness

            'Calculate the slab 
            S2TConc = ((S2SF * SlabSize.SlabThick(Sl2Thick) / 27) * (((Waste / 100) + 1)))


        End If

    End Sub

    ''' <summary>
    ''' Works the same way as Slab1Calc, using the third slab's controls.
    ''' </summary>
    Private Sub Slab3Calc()

        Dim Sl3Thick As Integer

        'Slab 3 Calculations
        '--------------------------------------------------
        If (CboS3Thick.SelectedIndex < 0) Or _
           (Not IsNumeric(TxtS3SF.Text)) Then  'figure that dam slab

            S3TConc = 0

        Else

            'test for % sign in the text box
            Dim Waste As Single
            If Not IsNumeric(TxtS3Waste.Text.Trim("%"c)) Then
                Waste = 0
            Else
                Waste = CSng(TxtS3Waste.Text.Trim("%"c))
            End If

            Sl3Thick = CboS3Thick.SelectedIndex    'Get the index for Slab3 Thickness

            'Calculate the slab 
            S3TConc = ((S3SF * SlabSize.SlabThick(Sl3Thick) / 27) * (((Waste / 100) + 1)))

        End If

    End Sub

    ''' <summary>
    ''' Haunch concrete is length times the HaunchSize entry for the chosen combo index, divided by
    ''' 27, then scaled by the same waste box as its slab. Example: 100 LF, an entry of 2 and 10%
    ''' waste give 100 × 2 / 27 × 1.1 ≈ 8.15.
    ''' </summary>
    Private Sub Haunch1Calc()

        Dim hl1thick As Integer
        Dim Waste As Single

        'Haunch 1 Calculations
        '--------------------------------------------------
        If (Not IsNumeric(TxtS1HaunchLF.Text)) Or _
        (CboS1Haunch.SelectedIndex < 0) Then  'figure that dam slab

            ' Zero is set before returning, so the total in SlabsCalculate never picks up a value
            ' from an earlier run.
            H1TConc = 0
            Return

        End If
        'test for % sign in the text box
        If Not IsNumeric(TxtS1Waste.Text.Trim("%"c)) Then
            Waste = 0
        Else
            Waste = CSng(TxtS1Waste.Text.Trim("%"c))
        End If


        ' Stores the same value HouseKeeping already parsed. Slab1BarCalc reads this field later.
        H1LF = CSng(TxtS1HaunchLF.Text)
        hl1thick = CboS1Haunch.SelectedIndex    'Get the index for haunch1 Thickness

        'Calculate the slab 
        H1TConc = (H1LF * SlabSize.HaunchSize(hl1thick) / 27) * (((Waste / 100) + 1))


    End Sub

    ''' <summary>
    ''' Works the same way as Haunch1Calc, using the second slab's haunch and waste boxes.
    ''' </summary>
    Private Sub Haunch2Calc()

        Dim hlthick As Integer
        Dim Waste As Single
        'Haunch 2 Calculations
        '--------------------------------------------------
        If (Not IsNumeric(TxtS2HaunchLF.Text)) Or _
        (CboS2Haunch.SelectedIndex < 0) Then  'figure that dam slab

            H2TConc = 0
            Return

        End If

        'test for % sign in the text box
        If Not IsNumeric(TxtS2Waste.Text.Trim("%"c)) Then
            Waste = 0
        Else
            Waste = CSng(TxtS2Waste.Text.Trim("%"c))
        End If

        H2LF = CSng(TxtS2HaunchLF.Text)
        hlthick = CboS2Haunch.SelectedIndex    'Get the index for haunch2 Thickness

        'Calculate the slab 
        H2TConc = (H2LF * SlabSize.HaunchSize(hlthick) / 27) * (((Waste / 100) + 1))

    End Sub

    ''' <summary>
    ''' Works the same way as Haunch1Calc, using the third slab's haunch and waste boxes.
    ''' </summary>
    Private Sub Haunch3Calc()

        Dim hl3thick As Integer
        Dim Waste As Single
        'Haunch 3 Calculations
        '--------------------------------------------------
        If (Not IsNumeric(Txts3HaunchLF.Text)) Or _
           (CboS3Haunch.SelectedIndex < 0) Then  'figure that dam slab

            H3TConc = 0
            Return

        End If

        'test for % sign in the text box
        If Not IsNumeric(TxtS3Waste.Text.Trim("%"c)) Then
            Waste = 0
        Else
            Waste = CSng(TxtS3Waste.Text.Trim("%"c))
        End If

        H3LF = CSng(Txts3HaunchLF.Text)
        hl3thick = CboS3Haunch.SelectedIndex    'Get the index for haunch3 Thickness

        'Calculate the slab 
        H3TConc = (H3LF * SlabSize.HaunchSize(hl3thick) / 27) * (((Waste / 100) + 1))

    End Sub

    ''' <summary>
    ''' Haunch rebar length is haunch LF times bar count plus 10%, stored under the selected bar
    ''' size. Example: 100 LF with 4 bars and index 0 puts 440 in S1Bar3.
    ''' </summary>
    Private Sub Slab1BarCalc()

        'zero the Bars
        S1Bar3 = 0
        S1Bar4 = 0
        S1Bar5 = 0
        S1Bar6 = 0
        S1Bar7 = 0
        S1Bar8 = 0

        ' Relies on H1LF, so this must run after HouseKeeping or Haunch1Calc has parsed it.
        If (Not IsNumeric(TxtS1HaunchLF.Text)) Or _
           (CboS1BarSize.SelectedIndex < 0) Or _
           (Not IsNumeric(TxtS1HaunchBar.Text)) Then
            Return
        End If

        Dim BarIndex As Integer
        Dim HQty As Integer
        Dim Total As Single


        BarIndex = CboS1BarSize.SelectedIndex
        ' CInt rounds a fractional count to an integer, with halves going to even, so "2.5"
        ' becomes 2.
        HQty = CInt(TxtS1HaunchBar.Text)
        Total = H1LF * HQty * 1.1


        ' Indexes 0 to 5 map to bar sizes 3 to 8. Any other index stores nothing, which leaves
        ' that slab's rebar at zero.
        Select Case BarIndex

            Case 0
                S1Bar3 = Total

            Case 1
                S1Bar4 = Total

            Case 2
                S1Bar5 = Total

            Case 3
                S1Bar6 = Total

            Case 4
                S1Bar7 = Total

            Case 5
                S1Bar8 = Total
        End Select

    End Sub

    ''' <summary>
    ''' Works the same way as Slab1BarCalc, using H2LF and the second slab's boxes.
    ''' </summary>
    Private Sub Slab2BarCalc()

        'zero the Bars
        S2Bar3 = 0
        S2Bar4 = 0
        S2Bar5 = 0
        S2Bar6 = 0
        S2Bar7 = 0
        S2Bar8 = 0

        If (Not IsNumeric(TxtS2HaunchLF.Text)) Or _
           (CboS2BarSize.SelectedIndex < 0) Or _
           (Not IsNumeric(TxtS2HaunchBar.Text)) Then
            Return
        End If

        Dim BarIndex As Integer
        Dim HQty As Integer
        Dim Total As Single


        BarIndex = CboS2BarSize.SelectedIndex
        HQty = CInt(TxtS2HaunchBar.Text)
        Total = H2LF * HQty * 1.1


        Select Case BarIndex

            Case 0
                S2Bar3 = Total

            Case 1
                S2Bar4 = Total

            Case 2
                S2Bar5 = Total

            Case 3
                S2Bar6 = Total

            Case 4
                S2Bar7 = Total

            Case 5
                S2Bar8 = Total
        End Select

    End Sub

    ''' <summary>
    ''' Works the same way as Slab1BarCalc, using H3LF and the third slab's boxes.
    ''' </summary>
    Private Sub Slab3BarCalc()

        'zero the Bars
        S3Bar3 = 0
        S3Bar4 = 0
        S3Bar5 = 0
        S3Bar6 = 0
        S3Bar7 = 0
        S3Bar8 = 0

        If (Not IsNumeric(Txts3HaunchLF.Text)) Or _
           (CboS3BarSize.SelectedIndex < 0) Or _
           (Not IsNumeric(TxtS3HaunchBar.Text)) Then
            Return
        End If

        Dim BarIndex As Integer
        Dim HQty As Integer
        Dim Total As Single


        BarIndex = CboS3BarSize.SelectedIndex
        HQty = CInt(TxtS3HaunchBar.Text)
        Total = H3LF * HQty * 1.1


        Select Case BarIndex

            Case 0
                S3Bar3 = Total

            Case 1
                S3Bar4 = Total

            Case 2
                S3Bar5 = Total

            Case 3
                S3Bar6 = Total

            Case 4
                S3Bar7 = Total

            Case 5
                S3Bar8 = Total
        End Select

    End Sub

    Private Sub WireCalc()
        ' Counts every slab with numeric SF, even one with no thickness chosen. Example: 1000 and
        ' 500 SF give 1650.
        STWire = (S1SF + S2SF + S3SF) * 1.1
    End Sub

    Private Sub PolyCalc()
        ' Same formula as WireCalc. SlabsCalculate then divides each area by its own roll size.
        STPoly = (S1SF + S2SF + S3SF) * 1.1
    End Sub

    ''' <summary>
    ''' Turns a typed number into a percent string, so "5" becomes "5.0%". Text that IsNumeric
    ''' rejects, such as an entry already showing the percent sign, is left alone, so leaving the
    ''' box again does not divide by 100 twice.
    ''' </summary>
    Private Sub TxtS1Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS1Waste.Leave

        If Not IsNumeric(TxtS1Waste.Text) Then
            Exit Sub
        End If

        Dim MyNumber As Single = CSng(TxtS1Waste.Text)
        TxtS1Waste.Text = Format(MyNumber / 100, "0.0%")

    End Sub

    ''' <summary>
    ''' Works the same way as the first waste box handler, for the second slab.
    ''' </summary>
    Private Sub TxtS2Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS2Waste.Leave

        If Not IsNumeric(TxtS2Waste.Text) Then
            Exit Sub
        End If

        Dim MyNumber As Single = CSng(TxtS2Waste.Text)
        TxtS2Waste.Text = Format(MyNumber / 100, "0.0%")

    End Sub

    ''' <summary>
    ''' Works the same way as the first waste box handler, for the third slab.
    ''' </summary>
    Private Sub TxtS3Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS3Waste.Leave

        If Not IsNumeric(TxtS3Waste.Text) Then
            Exit Sub
        End If

        Dim MyNumber As Single = CSng(TxtS3Waste.Text)
        TxtS3Waste.Text = Format(MyNumber / 100, "0.0%")

    End Sub

End Class
