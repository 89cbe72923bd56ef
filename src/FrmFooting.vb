''' <summary>
''' Estimates concrete and bar for up to two footing runs and two pier groups entered on this form,
''' shows the totals and passes them to FormTotals. CalcFooting drives everything. It checks the
''' preferences, then copies control values into private fields with FTGPickUpVars. It then runs
''' PierConcCalc, the two footing concrete routines and the two bar routines in that order, because
''' the footing volumes subtract pier lengths that PierConcCalc leaves in F1PierReducerL and
''' F2PierReducerL. Each routine writes its result to class fields rather than returning it, and
''' CalcFooting sums those fields for display. Event handlers keep each pier group bedded in at most
''' one footing, reformat waste entries as percentages and show the current bulkhead height in
''' tooltips.
''' </summary>
Public Class FrmFooting
    'Variables for calculation Concrete
    Private Ftg1Conc, Ftg2Conc, FtgTConc, Pier1TConc, Pier2TConc As Single
    ''' <summary>
    ''' Ftg1Conc, Ftg2Conc, Pier1TConc and Pier2TConc are recomputed on every CalcFooting run, so
    ''' nothing carries over between runs. F1PierReducerL and F2PierReducerL hold the pier length,
    ''' divided by 12, taken off each footing run. PierConcCalc sets them and Ftg1Calc and Ftg2Calc
    ''' read them, so PierConcCalc must run first.
    ''' </summary>
    Private F1PierReducerL, F2PierReducerL As Single

    'Variables for calculation Bar
    Private Ftg1TBar3, Ftg1TBar4, Ftg1TBar5, Ftg1TBar6, Ftg1TBar7, Ftg1TBar8 As Single
    Private Ftg2TBar3, Ftg2TBar4, Ftg2TBar5, Ftg2TBar6, Ftg2TBar7, Ftg2TBar8 As Single
    ''' <summary>
    ''' Sums of the two per-footing bar sets, built in CalcFooting and copied to FormTotals.
    ''' </summary>
    Private FtgTBar3, FtgTBar4, FtgTBar5, FtgTBar6, FtgTBar7, FtgTBar8 As Single

    'Declare variables
    Private fTPinQ As Integer

    'Price Variables
    Private Ftg1Price, Ftg2Price, Pier1FtgPrice, Pier2FtgPrice As Decimal
    Private BulkTotalPrice, Extras As Decimal

    'Footing 1 Inputs
    Private F1Size As Integer
    ''' <summary>
    ''' Filled by FTGPickUpVars. Combo-backed fields hold SelectedIndex, so -1 means nothing was
    ''' selected. Text-backed fields hold 0 when the text is not numeric. F1Waste is a plain
    ''' percentage number, such as 10 for ten percent.
    ''' </summary>
    Private F1LF As Single
    Private F1BulkQ As Integer
    Private F1Waste As Single
    Private F1HBarQ As Integer
    Private F1BarSize As Integer
    Private F1DowelSpace As Integer
    Private F1CrossBarB As Boolean
    Private F1CrossSpace As Integer

    'Footing 2 Inputs
    Private F2Size As Integer
    Private F2LF As Single
    Private F2BulkQ As Integer
    Private F2Waste As Single
    Private F2HBarQ As Integer
    Private F2BarSize As Integer
    Private F2DowelSpace As Integer
    Private F2CrossBarB As Boolean
    Private F2CrossSpace As Integer

    'Pier Nos.1 Inputs
    Private Pier1Q As Integer
    ''' <summary>
    ''' Filled by FTGPickUpVars. The two bed flags come from check boxes that the CheckedChanged
    ''' handlers keep from both being checked at once.
    ''' </summary>
    Private Pier1Size As Integer
    Private Pier1BedF1B As Boolean
    Private Pier1BedF2B As Boolean

    'Pier Nos.2 Inputs
    Private Pier2Q As Integer
    Private Pier2Size As Integer
    Private Pier2BedF1B As Boolean
    Private Pier2BedF2B As Boolean

    'Bulk Needs Inputs
    Private FPumpTruckB As Boolean
    Private FHotWaterB As Boolean
    Private FCalciumB As Boolean
    Private FBarExtraB As Boolean
    Private FHiStrenB As Boolean
    Private FPinsB As Boolean
    Private FPinQ As Integer
    Private FPumpQ As Integer

    Private Sub FrmFooting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Resets every input control and result box on the footing tab to blank or unselected, then
    ''' moves focus to the first size combo. The private fields keep their old values until the next
    ''' FTGPickUpVars call overwrites them. Unchecking the pier boxes raises their CheckedChanged
    ''' events, which do nothing for an unchecked box.
    ''' </summary>
    Public Sub ClearFields()
        'Clear Footing Tab
        CboF1Size.SelectedIndex = -1
        TxtF1Lf.Text = ""
        TxtF1Bulk.Text = ""
        TxtF1Waste.Text = ""
        TxtF1HBar.Text = ""
        CboF1BarSize.SelectedIndex = -1
        CboF1Dowel.SelectedIndex = -1
        CboF1CrossSpace.SelectedIndex = -1
        CboF2Size.SelectedIndex = -1
        TxtF2Lf.Text = ""
        TxtF2Bulk.Text = ""
        TxtF2Waste.Text = ""
        TxtF2HBar.Text = ""
        CboF2BarSize.SelectedIndex = -1
        CboF2Dowel.SelectedIndex = -1
        CboF2CrossSpace.SelectedIndex = -1
        TxtP1Number.Text = ""
        CboP1Size.SelectedIndex = -1
        CbP1Footing1.Checked = False
        CbP1Footing2.Checked = False
        TxtP2Number.Text = ""
        CboP2Size.SelectedIndex = -1
        CbP2Footing1.Checked = False
        CbP2Footing2.Checked = False

        ' Result boxes are blanked too, so old totals do not sit beside blank inputs.
        TxtFtgTotConc.Text = ""
        TxtTot3Bar.Text = ""
        TxtTot4Bar.Text = ""
        TxtTot5Bar.Text = ""
        TxtTot6Bar.Text = ""
        TxtTot7Bar.Text = ""
        TxtTot8Bar.Text = ""
        CboF1Size.Focus()
    End Sub

    ''' <summary>
    ''' Entry point for the footing estimate. It validates preference values, reads the inputs, runs
    ''' the calculation steps in a fixed order, then displays the totals and forwards them to
    ''' FormTotals.
    ''' </summary>
    Public Sub CalcFooting()
        'Check for bulkhead height
        If Not IsNumeric(FormPrefs.TxtBulkHeight.Text) Then
            MessageBox.Show("Missing Bulkhead height in the preferences.", "Missing Bulk Info.", MessageBoxButtons.OK)
            FormPrefs.Show()
            Exit Sub
        End If
        'Check for Wall size
        If FormPrefs.RdoWallActualSize.Checked = False And FormPrefs.RdoWallNominalSize.Checked = False Then
            MessageBox.Show("Missing Wall Thickness in the preferences.", "Missing Wall Info.", MessageBoxButtons.OK)
            FormPrefs.Show()
        End If
        If Not IsNumeric(FormPrefs.TxtaBoltSpacing.Text) Then
            MessageBox.Show("Missing anchorbolt spacing in the preferences.", "Missing Abolt Info.", MessageBoxButtons.OK)
            FormPrefs.Show()
        End If
        If Not IsNumeric(FormPrefs.TxtPolySF.Text) Then
            MessageBox.Show("Missing prefered poly roll size in the preferences.", "Missing Poly Info.", MessageBoxButtons.OK)
            FormPrefs.Show()
        End If
        If Not IsNumeric(FormPrefs.TxtWireSF.Text) Then
            MessageBox.Show("Missing prefered Wiremesh roll size in the preferences.", "Missing Wire Info.", MessageBoxButtons.OK)
            FormPrefs.Show()
        End If
        ' Must come before every calculation step, since those steps read the fields it fills.
        FTGPickUpVars()


        ' Comes before Ftg1Calc and Ftg2Calc because it sets the pier reducers that those two
        ' subtract from the run length.
        PierConcCalc()
        Ftg1Calc()
        Ftg2Calc()
        Ftg1BarCalc()
        Ftg2BarCalc()

        'Display Results/Totals
        FtgTConc = Ftg1Conc + Ftg2Conc + Pier1TConc + Pier2TConc
        ' Example: footing 1 at 4.4, footing 2 at 0 and pier groups at 0.2 and 0 give 4.6, shown
        ' as "4.6". The # pattern writes no digits for zero, so a zero total is set to "0"
        ' explicitly rather than leaving the box empty.
        If FtgTConc = 0 Then
            TxtFtgTotConc.Text = "0"
        Else
            TxtFtgTotConc.Text = Format(FtgTConc, "###,###,###.#")
        End If

        ' Each bar size is summed across both footings; the pier groups add no bar.
        FtgTBar3 = Ftg1TBar3 + Ftg2TBar3
        FtgTBar4 = Ftg1TBar4 + Ftg2TBar4
        FtgTBar5 = Ftg1TBar5 + Ftg2TBar5
        FtgTBar6 = Ftg1TBar6 + Ftg2TBar6
        FtgTBar7 = Ftg1TBar7 + Ftg2TBar7
        FtgTBar8 = Ftg1TBar8 + Ftg2TBar8

        If FtgTBar3 = 0 Then
            TxtTot3Bar.Text = "0"
        Else
            TxtTot3Bar.Text = Format(FtgTBar3, "#,###,###.#")
        End If
        If FtgTBar4 = 0 Then
            TxtTot4Bar.Text = "0"
        Else
            TxtTot4Bar.Text = Format(FtgTBar4, "#,###,###.#")
        End If
        If FtgTBar5 = 0 Then
            TxtTot5Bar.Text = "0"
        Else
            TxtTot5Bar.Text = Format(FtgTBar5, "#,###,###.#")
        End If
        If FtgTBar6 = 0 Then
            TxtTot6Bar.Text = "0"
        Else
            TxtTot6Bar.Text = Format(FtgTBar6, "#,###,###.#")
        End If
        If FtgTBar7 = 0 Then
            TxtTot7Bar.Text = "0"
        Else
            TxtTot7Bar.Text = Format(FtgTBar7, "#,###,###.#")
        End If
        If FtgTBar8 = 0 Then
            TxtTot8Bar.Text = "0"
        Else
            TxtTot8Bar.Text = Format(FtgTBar8, "#,###,###.#")
        End If
        'Send results to frmTotals
        FormTotals.FtgTC = FtgTConc
        ' FormTotals gets the unformatted Single values, not the one-decimal display text.
        FormTotals.Ftg3Bar = FtgTBar3
        FormTotals.Ftg4Bar = FtgTBar4
        FormTotals.Ftg5Bar = FtgTBar5
        FormTotals.Ftg6Bar = FtgTBar6
        FormTotals.Ftg7Bar = FtgTBar7
        FormTotals.Ftg8Bar = FtgTBar8
    End Sub

    ''' <summary>
    ''' Copies the footing and pier controls into the class fields. Non-numeric text becomes 0. CInt
    ''' rounds decimal text to the nearest whole number, sending halves to the even neighbour, so
    ''' "2.5" becomes 2. Combo fields keep SelectedIndex, which is -1 when nothing is chosen.
    ''' </summary>
    Public Sub FTGPickUpVars()
        'Footing No.1 Inputs
        F1Size = CboF1Size.SelectedIndex
        If IsNumeric(TxtF1Lf.Text) Then
            F1LF = CSng(TxtF1Lf.Text)
        Else
            F1LF = 0
        End If
        If IsNumeric(TxtF1Bulk.Text) Then
            F1BulkQ = CInt(TxtF1Bulk.Text)
        Else
            F1BulkQ = 0
        End If
        ' After its Leave handler runs, the waste box can hold text such as "10.0%". Trimming the
        ' percent sign from both ends lets it parse back to 10.
        If Not IsNumeric(TxtF1Waste.Text.Trim("%"c)) Then
            F1Waste = 0
        Else : F1Waste = CSng(TxtF1Waste.Text.Trim("%"c))
        End If
        If IsNumeric(TxtF1HBar.Text) Then
            F1HBarQ = CInt(TxtF1HBar.Text)
        Else
            F1HBarQ = 0
        End If
        F1BarSize = CboF1BarSize.SelectedIndex
        F1DowelSpace = CboF1Dowel.SelectedIndex
        F1CrossSpace = CboF1CrossSpace.SelectedIndex

        'Footing No.2 Inputs
        F2Size = CboF2Size.SelectedIndex
        If IsNumeric(TxtF2Lf.Text) Then
            F2LF = CSng(TxtF2Lf.Text)
        Else
            F2LF = 0
        End If
        If IsNumeric(TxtF2Bulk.Text) Then
            F2BulkQ = CInt(TxtF2Bulk.Text)
        Else
            F2BulkQ = 0
        End If
        If Not IsNumeric(TxtF2Waste.Text.Trim("%"c)) Then
            F2Waste = 0
        Else : F2Waste = CSng(TxtF2Waste.Text.Trim("%"c))
        End If
        If IsNumeric(TxtF2HBar.Text) Then
            F2HBarQ = CInt(TxtF2HBar.Text)
        Else
            F2HBarQ = 0
        End If
        F2BarSize = CboF2BarSize.SelectedIndex
        F2DowelSpace = CboF2Dowel.SelectedIndex
        F2CrossSpace = CboF2CrossSpace.SelectedIndex

        'Pier No.1 Inputs
        If IsNumeric(TxtP1Number.Text) Then
            Pier1Q = CInt(TxtP1Number.Text)
        Else : Pier1Q = 0
        End If
        Pier1Size = CboP1Size.SelectedIndex
        Pier1BedF1B = CbP1Footing1.Checked
        Pier1BedF2B = CbP1Footing2.Checked

        'Pier No.2 Inputs
        If IsNumeric(TxtP2Number.Text) Then
            Pier2Q = CInt(TxtP2Number.Text)
        Else : Pier2Q = 0
        End If
        Pier2Size = CboP2Size.SelectedIndex
        Pier2BedF1B = CbP2Footing1.Checked
        Pier2BedF2B = CbP2Footing2.Checked
    End Sub

    ''' <summary>
    ''' Works out concrete for both pier groups and the pier length to take off each footing. Size
    ''' and length come from PierMath by combo index. With no size selected, the size is 0 and the
    ''' length keeps its default 0, so that group adds nothing anywhere.
    ''' </summary>
    Private Sub PierConcCalc()
        'Define Local Variables
        Dim iPier1Size As Integer
        Dim iPier2Size As Integer
        Dim fPier1Length As Single
        Dim fPier2Length As Single
        Dim F1Pier1LF As Single
        Dim F1Pier2LF As Single

        If Pier1Size < 0 Then
            iPier1Size = 0
        Else
            ' The combo index read here equals Pier1Size, because FTGPickUpVars has just copied
            ' it.
            iPier1Size = PierMath.PierSizeConst(CboP1Size.SelectedIndex)
            fPier1Length = PierMath.PierLength(CboP1Size.SelectedIndex)
        End If
        If Pier2Size < 0 Then
            iPier2Size = 0
        Else
            iPier2Size = PierMath.PierSizeConst(CboP2Size.SelectedIndex)
            fPier2Length = PierMath.PierLength(CboP2Size.SelectedIndex)
        End If

        'Calc Lf of Pier for reduce from FTG
        F1Pier1LF = fPier1Length * Pier1Q
        ' Quantity times the PierMath size constant, divided by 144 and then by 27. For 4 piers
        ' with a constant of 144 this gives 4 * 1 / 27, about 0.148.
        Pier1TConc = Pier1Q * (iPier1Size / 144) / 27

        F1Pier2LF = fPier2Length * Pier2Q
        Pier2TConc = Pier2Q * (iPier2Size / 144) / 27

        Dim Pier1F1, Pier1F2, Pier2F1, Pier2F2 As Single

        'Pier NO.1 in Footings
        If Pier1BedF1B = True Then Pier1F1 = 1 Else Pier1F1 = 0
        If Pier1BedF2B = True Then Pier1F2 = 1 Else Pier1F2 = 0

        'Pier No.2 in Footings
        If Pier2BedF1B = True Then Pier2F1 = 1 Else Pier2F1 = 0
        If Pier2BedF2B = True Then Pier2F2 = 1 Else Pier2F2 = 0

        ' Bedded pier length divided by 12. The check boxes are exclusive, so a group adds to at
        ' most one reducer, and an unchecked group adds to neither. Example: 3 piers of length 24
        ' bedded in footing 1 give 72 / 12 = 6 taken off footing 1 and 0 off footing 2.
        F1PierReducerL = (((F1Pier1LF * Pier1F1) + (F1Pier2LF * Pier2F1)) / 12)
        F2PierReducerL = (((F1Pier1LF * Pier1F2) + (F1Pier2LF * Pier2F2)) / 12)
    End Sub

    ''' <summary>
    ''' Footing 1 concrete. Takes the run length, adds bulkhead height times bulkhead count and
    ''' subtracts the bedded pier length. It then multiplies by the FtgConst width over 144, raises
    ''' the result by the waste percentage and divides by 27.
    ''' </summary>
    Private Sub Ftg1Calc()
        'Define Local Variables
        Dim fFTGWidth As Single
        Dim fHeight As Single

        ' An unselected size or a non-numeric length gives 0 instead of raising an error.
        If F1Size < 0 Then
            Ftg1Conc = 0
        Else
            If Not (IsNumeric(TxtF1Lf.Text)) Then
                Ftg1Conc = 0
            Else
                fFTGWidth = FtgMath.FtgConst(CboF1Size.SelectedIndex)
                fHeight = FormPrefs.mBulkHeight
                ' Example: F1LF 100, bulkhead height 4 with 2 bulkheads, no piers, FtgConst 144
                ' and 10 percent waste give (100 + 8 - 0) * 1 * 1.1 / 27 = 4.4.
                Ftg1Conc = ((F1LF + (fHeight * (F1BulkQ)) - F1PierReducerL) * (fFTGWidth / 144) *
                             (1 + (F1Waste / 100))) / 27
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same formula and zero cases as Ftg1Calc, using the footing 2 fields and F2PierReducerL.
    ''' </summary>
    Private Sub Ftg2Calc()
        'Define Local Variables
        Dim fFTGWidth As Single
        Dim fHeight As Single

        If F2Size < 0 Then
            Ftg2Conc = 0
        Else
            If Not (IsNumeric(TxtF2Lf.Text)) Then
                Ftg2Conc = 0
            Else
                fFTGWidth = FtgMath.FtgConst(CboF2Size.SelectedIndex)
                fHeight = FormPrefs.mBulkHeight
                Ftg2Conc = ((F2LF + (fHeight * (F2BulkQ)) - F2PierReducerL) * (fFTGWidth / 144) *
                            (1 + (F2Waste / 100))) / 27
            End If
        End If
    End Sub

    ''' <summary>
    ''' Footing 1 bar length. A missing length, horizontal bar count, footing size or bar size sets
    ''' all six bar fields to 0. Otherwise one length is computed and placed in the field for the
    ''' chosen bar size, and the other five stay at 0.
    ''' </summary>
    Private Sub Ftg1BarCalc()
        Dim fWidth As Single
        Dim xTBar3, xTBar4, xTBar5, xTBar6, xTBar7, xTBar8 As Single
        Dim fBarSpacing As Single
        Dim fCrossSpacing As Single
        Dim fOH As Single
        If Not IsNumeric(TxtF1Lf.Text) Or TxtF1Lf.Text = "" Then
            Ftg1TBar3 = 0
            Ftg1TBar4 = 0
            Ftg1TBar5 = 0
            Ftg1TBar6 = 0
            Ftg1TBar7 = 0
            Ftg1TBar8 = 0
        ElseIf Not IsNumeric(TxtF1HBar.Text) Or TxtF1HBar.Text = "" Then
            Ftg1TBar3 = 0
            Ftg1TBar4 = 0
            Ftg1TBar5 = 0
            Ftg1TBar6 = 0
            Ftg1TBar7 = 0
            Ftg1TBar8 = 0
        ElseIf F1Size < 0 Then
            Ftg1TBar3 = 0
            Ftg1TBar4 = 0
            Ftg1TBar5 = 0
            Ftg1TBar6 = 0
            Ftg1TBar7 = 0
            Ftg1TBar8 = 0
        Else
            fWidth = FtgMath.FtgWidth(CboF1Size.SelectedIndex)
            If F1BarSize < 0 Then
                Ftg1TBar3 = 0
                Ftg1TBar4 = 0
                Ftg1TBar5 = 0
                Ftg1TBar6 = 0
                Ftg1TBar7 = 0
                Ftg1TBar8 = 0
            Else
                ' Index 0 and -1 of a spacing combo both mean no dowels. Otherwise the count is
                ' the run length divided by what BarSpacingFunction returns for that index; cross
                ' bars follow the same rule.
                If F1DowelSpace <= 0 Then
                    fBarSpacing = 0
                Else
                    fBarSpacing = F1LF / BarSpacing.BarSpacingFunction(F1DowelSpace)
                End If
                If F1CrossSpace <= 0 Then
                    fCrossSpacing = 0
                Else
                    fCrossSpacing = F1LF / BarSpacing.BarSpacingFunction(F1CrossSpace)
                End If


                'Selecting Bar size and Bar amount for Footing NO.1
                If F1BarSize = 0 Then
                    ' Length = (run length plus bulkhead allowance) times horizontal bar count
                    ' times 1.1, plus 3.3 per dowel, plus, for each cross bar, the footing width
                    ' over 12 less 0.33. Example: F1LF 100, no bulkheads, 2 bars, 50 dowels and no
                    ' cross bars give 220 + 165 = 385.
                    fOH = 3.3
                    xTBar3 = (((((F1LF + (FormPrefs.mBulkHeight * (F1BulkQ))) * (F1HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                ElseIf F1BarSize = 1 Then
                    fOH = 3.3
                    xTBar4 = (((((F1LF + (FormPrefs.mBulkHeight * (F1BulkQ))) * (F1HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                ElseIf F1BarSize = 2 Then
                    fOH = 3.3
                    xTBar5 = (((((F1LF + (FormPrefs.mBulkHeight * (F1BulkQ))) * (F1HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                ElseIf F1BarSize = 3 Then
                    fOH = 3.3
                    xTBar6 = (((((F1LF + (FormPrefs.mBulkHeight * (F1BulkQ))) * (F1HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                ElseIf F1BarSize = 4 Then
                    fOH = 3.3
                    xTBar7 = (((((F1LF + (FormPrefs.mBulkHeight * (F1BulkQ))) * (F1HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar8 = 0
                ElseIf F1BarSize = 5 Then
                    fOH = 3.3
                    xTBar8 = (((((F1LF + (FormPrefs.mBulkHeight * (F1BulkQ))) * (F1HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                Else
                    ' A bar-size index above 5 falls through to here and leaves every size at 0.
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                End If
                ' The locals are copied to the class fields, which CalcFooting sums after both bar
                ' routines have run.
                Ftg1TBar3 = xTBar3
                Ftg1TBar4 = xTBar4
                Ftg1TBar5 = xTBar5
                Ftg1TBar6 = xTBar6
                Ftg1TBar7 = xTBar7
                Ftg1TBar8 = xTBar8
            End If
        End If
    End Sub

    ''' <summary>
    ''' Footing 2 bar length, using the same zero checks, index-to-size mapping and length formula
    ''' as Ftg1BarCalc, with the footing 2 fields.
    ''' </summary>
    Private Sub Ftg2BarCalc()
        Dim fWidth As Single
        Dim xTBar3, xTBar4, xTBar5, xTBar6, xTBar7, xTBar8 As Single
        Dim fBarSpacing As Single
        Dim fCrossSpacing As Single
        Dim fOH As Single
        If Not IsNumeric(TxtF2Lf.Text) Or TxtF2Lf.Text = "" Then
            Ftg2TBar3 = 0
            Ftg2TBar4 = 0
            Ftg2TBar5 = 0
            Ftg2TBar6 = 0
            Ftg2TBar7 = 0
            Ftg2TBar8 = 0
        ElseIf Not IsNumeric(TxtF2HBar.Text) Or TxtF2HBar.Text = "" Then
            Ftg2TBar3 = 0
            Ftg2TBar4 = 0
            Ftg2TBar5 = 0
            Ftg2TBar6 = 0
            Ftg2TBar7 = 0
            Ftg2TBar8 = 0
        ElseIf F2Size < 0 Then
            Ftg2TBar3 = 0
            Ftg2TBar4 = 0
            Ftg2TBar5 = 0
            Ftg2TBar6 = 0
            Ftg2TBar7 = 0
            Ftg2TBar8 = 0
        Else
            fWidth = FtgMath.FtgWidth(CboF2Size.SelectedIndex)

            If F2BarSize < 0 Then
                Ftg2TBar3 = 0
                Ftg2TBar4 = 0
                Ftg2TBar5 = 0
                Ftg2TBar6 = 0
                Ftg2TBar7 = 0
                Ftg2TBar8 = 0
            Else
                If F2DowelSpace <= 0 Then
                    fBarSpacing = 0
                Else : fBarSpacing = CInt(F2LF / BarSpacing.BarSpacingFunction(F2DowelSpace))
                End If
                If F2CrossSpace <= 0 Then
                    fCrossSpacing = 0
                Else : fCrossSpacing = F2LF / BarSpacing.BarSpacingFunction(F2CrossSpace)
                End If

                If F2BarSize = 0 Then
                    fOH = 3.3
                    xTBar3 = (((((F2LF + (FormPrefs.mBulkHeight * (F2BulkQ))) * (F2HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                ElseIf F2BarSize = 1 Then
                    fOH = 3.3
                    xTBar4 = (((((F2LF + (FormPrefs.mBulkHeight * (F2BulkQ))) * (F2HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                ElseIf F2BarSize = 2 Then
                    fOH = 3.3
                    xTBar5 = (((((F2LF + (FormPrefs.mBulkHeight * (F2BulkQ))) * (F2HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                ElseIf F2BarSize = 3 Then
                    fOH = 3.3
                    xTBar6 = (((((F2LF + (FormPrefs.mBulkHeight * (F2BulkQ))) * (F2HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                ElseIf F2BarSize = 4 Then
                    fOH = 3.3
                    xTBar7 = (((((F2LF + (FormPrefs.mBulkHeight * (F2BulkQ))) * (F2HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar8 = 0
                ElseIf F2BarSize = 5 Then
                    fOH = 3.3
                    xTBar8 = (((((F2LF + (FormPrefs.mBulkHeight * (F2BulkQ))) * (F2HBarQ)) * 1.1) + (fOH * (fBarSpacing))) + ((fCrossSpacing) * ((fWidth / 12) - 0.33)))
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                Else
                    xTBar3 = 0
                    xTBar4 = 0
                    xTBar5 = 0
                    xTBar6 = 0
                    xTBar7 = 0
                    xTBar8 = 0
                End If
                Ftg2TBar3 = xTBar3
                Ftg2TBar4 = xTBar4
                Ftg2TBar5 = xTBar5
                Ftg2TBar6 = xTBar6
                Ftg2TBar7 = xTBar7
                Ftg2TBar8 = xTBar8
            End If
        End If
    End Sub

    '//CheckBox checked event procedures
    Private Sub CbP1Footing1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbP1Footing1.CheckedChanged
        ' Each pair of handlers makes a pier group's two bed boxes exclusive while still allowing
        ' neither. Unchecking the partner raises its own handler, which does nothing for an
        ' unchecked box, so the handlers do not loop.
        If CbP1Footing1.Checked = True Then CbP1Footing2.Checked = False
    End Sub
    Private Sub CbP1Footing2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbP1Footing2.CheckedChanged
        If CbP1Footing2.Checked = True Then CbP1Footing1.Checked = False
    End Sub
    Private Sub CbP2Footing1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbP2Footing1.CheckedChanged
        If CbP2Footing1.Checked = True Then CbP2Footing2.Checked = False
    End Sub
    Private Sub CbP2Footing2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbP2Footing2.CheckedChanged
        If CbP2Footing2.Checked = True Then CbP2Footing1.Checked = False
    End Sub

    ''' <summary>
    ''' Turns a plain number into a one-decimal percentage when the box loses focus, so typing 10
    ''' shows "10.0%". FTGPickUpVars later trims that back to 10. Non-numeric text is left as typed.
    ''' </summary>
    Private Sub TxtF1Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF1Waste.Leave
        If Not IsNumeric(TxtF1Waste.Text) Then
            Exit Sub
        End If
        Dim fF1Waste As Single
        fF1Waste = CSng(TxtF1Waste.Text)
        TxtF1Waste.Text = Format(fF1Waste / 100, "0.0%")
    End Sub

    ''' <summary>
    ''' Same percentage formatting as TxtF1Waste_Leave, for footing 2.
    ''' </summary>
    Private Sub TxtF2Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF2Waste.Leave
        If Not IsNumeric(TxtF2Waste.Text) Then
            Exit Sub
        End If
        Dim fF2Waste As Single
        fF2Waste = CSng(TxtF2Waste.Text)
        TxtF2Waste.Text = Format(fF2Waste / 100, "0.0%")
    End Sub

    '//////Tooltip for footing bulkheads to alert the user to change the bulkhead ht. in preferences./////
    Private Sub TxtF1Bulk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF1Bulk.MouseEnter
        ' The tooltip is rebuilt from FormPrefs.mBulkHeight on every hover, so it shows a changed
        ' preference right away.
        Dim mybulkheight As String = CStr(FormPrefs.mBulkHeight)
        ToolTip1.SetToolTip(TxtF1Bulk, "Bulkhead height is set  " & vbCrLf & "at " & mybulkheight & " feet.")
    End Sub
    Private Sub TxtF2Bulk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF2Bulk.MouseEnter
        Dim mybulkheight As String = CStr(FormPrefs.mBulkHeight)
        ToolTip1.SetToolTip(TxtF2Bulk, "Bulkhead height is set  " & vbCrLf & "at " & mybulkheight & " feet.")
    End Sub
End Class
