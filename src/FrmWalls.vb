' Estimates the concrete, reinforcing bar and anchor bolts for up to eight straight walls, one
' curved wall and three pilasters entered on this form. WallsCalculate runs one pass in a fixed
' order: ResetToZero clears the running fields, and HouseKeeping reads the lengths and horizontal
' bar counts. Each wall method then fills its own concrete field and per-size bar fields,
' PilasterConcrete adds the pilasters, and ABoltsCalc counts bolts from the wall lengths. The sums
' are shown in the total boxes and copied to FormTotals. Thickness constants, heights and bar
' spacing come from WallLoadControls, BarSpacing and PilasterSizes, while the thickness mode and
' the bolt spacing come from FormPrefs.
Partial Public Class FrmWalls
    Inherits System.Windows.Forms.Form

    Friend WithEvents CboW2BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents TxtW2TC As System.Windows.Forms.TextBox
    Friend WithEvents CboW2Size As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtW2Lf As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents CboPil3BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPil3BarQ As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CboPil2BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TxtPil2BarQ As System.Windows.Forms.TextBox
    Friend WithEvents CboPil1BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtPil1BarQ As System.Windows.Forms.TextBox
    Friend WithEvents LblPil3Conc As System.Windows.Forms.Label
    Friend WithEvents LblPil2Conc As System.Windows.Forms.Label
    Friend WithEvents LblPil1Conc As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TxtTotAbolts As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label

    'Lineal feet and horizontal bar counts of walls 1-8 and the curved wall
    Private W1LF, W2LF, W3LF, W4LF, W5LF, W6LF, W7LF, W8LF, WcLF As Single
    Private W1Hbar, W2Hbar, W3Hbar, W4Hbar, W5Hbar, W6Hbar, W7Hbar, W8Hbar, WcHbar As Single

    'Bar in lineal feet by size, totals and each wall
    Private Bar3T, Bar4T, Bar5T, Bar6T, Bar7T, Bar8T As Single
    Private W1Bar3, W2Bar3, W3Bar3, W4Bar3, W5Bar3, W6Bar3, W7Bar3, W8Bar3, WcBar3 As Single
    Private W1Bar4, W2Bar4, W3Bar4, W4Bar4, W5Bar4, W6Bar4, W7Bar4, W8Bar4, WcBar4 As Single
    Private W1Bar5, W2Bar5, W3Bar5, W4Bar5, W5Bar5, W6Bar5, W7Bar5, W8Bar5, WcBar5 As Single
    Private W1Bar6, W2Bar6, W3Bar6, W4Bar6, W5Bar6, W6Bar6, W7Bar6, W8Bar6, WcBar6 As Single
    Private W1Bar7, W2Bar7, W3Bar7, W4Bar7, W5Bar7, W6Bar7, W7Bar7, W8Bar7, WcBar7 As Single
    Private W1Bar8, W2Bar8, W3Bar8, W4Bar8, W5Bar8, W6Bar8, W7Bar8, W8Bar8, WcBar8 As Single

    'Concrete in cubic yards
    Private W1TConc, W2TConc, W3TConc, W4TConc, W5TConc, W6TConc, W7TConc, W8TConc, WcTConc, WTotalConc As Single

    'Pilasters 1-3
    Private P1Concrete, P2Concrete, P3Concrete As Single
    ''' <summary>
    ''' Lineal feet of bar by size for each pilaster. PilasterSteps fills these, and WallsCalculate
    ''' adds them into the per-size totals.
    ''' </summary>
    Private P1Bar3, P1Bar4, P1Bar5, P1Bar6, P1Bar7, P1Bar8 As Single
    Private P2Bar3, P2Bar4, P2Bar5, P2Bar6, P2Bar7, P2Bar8 As Single
    Private P3Bar3, P3Bar4, P3Bar5, P3Bar6, P3Bar7, P3Bar8 As Single

    ''' <summary>
    ''' Only ResetToZero writes this field. Each wall method declares a local of the same name that
    ''' hides it, so this field stays at 0.
    ''' </summary>
    Private BarSizeIndex As Integer

    'Anchor bolts
    Private W1ABolt, W2ABolt, W3ABolt, W4ABolt, W5ABolt, W6ABolt, W7ABolt, W8ABolt, WcABolt, ABoltTotalQ As Integer

    Private Sub FrmWalls_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Zeroes every wall, curve, total and bolt field so that a wall skipped in this pass
    ''' contributes nothing. Wall5Calc to Wall8Calc and WallcCalc exit without clearing their own
    ''' fields, so they depend on this. The pilaster fields are left alone because PilasterSteps
    ''' zeroes them itself.
    ''' </summary>
    Private Sub ResetToZero()
        W1LF = 0
        W2LF = 0
        W3LF = 0
        W4LF = 0
        W5LF = 0
        W6LF = 0
        W7LF = 0
        W8LF = 0
        ' WcLF must start at 0 because HouseKeeping never reads it. Only WallcCalc sets it, yet
        ' ABoltsCalc divides it even when the curve is skipped.
        WcLF = 0

        W1Hbar = 0
        W2Hbar = 0
        W3Hbar = 0
        W4Hbar = 0
        W5Hbar = 0
        W6Hbar = 0
        W7Hbar = 0
        W8Hbar = 0
        WcHbar = 0

        Bar3T = 0
        Bar4T = 0
        Bar5T = 0
        Bar6T = 0
        Bar7T = 0
        Bar8T = 0

        W1Bar3 = 0
        W2Bar3 = 0
        W3Bar3 = 0
        W4Bar3 = 0
        W5Bar3 = 0
        W6Bar3 = 0
        W7Bar3 = 0
        W8Bar3 = 0
        WcBar3 = 0

        W1Bar4 = 0
        W2Bar4 = 0
        W3Bar4 = 0
        W4Bar4 = 0
        W5Bar4 = 0
        W6Bar4 = 0
        W7Bar4 = 0
        W8Bar4 = 0
        WcBar4 = 0

        W1Bar5 = 0
        W2Bar5 = 0
        W3Bar5 = 0
        W4Bar5 = 0
        W5Bar5 = 0
        W6Bar5 = 0
        W7Bar5 = 0
        W8Bar5 = 0
        WcBar5 = 0

        W1Bar6 = 0
        W2Bar6 = 0
        W3Bar6 = 0
        W4Bar6 = 0
        W5Bar6 = 0
        W6Bar6 = 0
        W7Bar6 = 0
        W8Bar6 = 0
        WcBar6 = 0

        W1Bar7 = 0
        W2Bar7 = 0
        W3Bar7 = 0
        W4Bar7 = 0
        W5Bar7 = 0
        W6Bar7 = 0
        W7Bar7 = 0
        W8Bar7 = 0
        WcBar7 = 0

        W1Bar8 = 0
        W2Bar8 = 0
        W3Bar8 = 0
        W4Bar8 = 0
        W5Bar8 = 0
        W6Bar8 = 0
        W7Bar8 = 0
        W8Bar8 = 0
        WcBar8 = 0

        W1TConc = 0
        W2TConc = 0
        W3TConc = 0
        W4TConc = 0
        W5TConc = 0
        W6TConc = 0
        W7TConc = 0
        W8TConc = 0
        WcTConc = 0
        WTotalConc = 0


        BarSizeIndex = 0

        W1ABolt = 0
        W2ABolt = 0
        W3ABolt = 0
        W4ABolt = 0
        W5ABolt = 0
        W6ABolt = 0
        W7ABolt = 0
        W8ABolt = 0
        WcABolt = 0
        ABoltTotalQ = 0
    End Sub
    ''' <summary>
    ''' Empties the inputs and output boxes and clears every selection. It does not reset the
    ''' numeric fields; the next WallsCalculate does that through ResetToZero.
    ''' </summary>
    Public Sub ClearControls()
        TxtCurvedLF.Text = ""
        TxtPil1BarQ.Text = ""
        TxtPil2BarQ.Text = ""
        TxtPil3BarQ.Text = ""

        TxtW1HBar.Text = ""
        TxtW1Lf.Text = ""
        TxtW1PilQ.Text = ""
        TxtW1TC.Text = ""


        TxtW2HBar.Text = ""
        TxtW2Lf.Text = ""
        TxtW2PilQ.Text = ""
        TxtW2TC.Text = ""


        TxtW3HBar.Text = ""
        TxtW3Lf.Text = ""
        TxtW3PilQ.Text = ""
        TxtW3TC.Text = ""

        TxtW4HBar.Text = ""
        TxtW4Lf.Text = ""
        TxtW4TC.Text = ""

        TxtW5HBar.Text = ""
        TxtW5Lf.Text = ""
        TxtW5TC.Text = ""

        TxtW6HBar.Text = ""
        TxtW6Lf.Text = ""
        TxtW6TC.Text = ""

        TxtW7HBar.Text = ""
        TxtW7Lf.Text = ""
        TxtW7TC.Text = ""

        TxtW8HBar.Text = ""
        TxtW8Lf.Text = ""
        TxtW8TC.Text = ""


        TxtWcHBar.Text = ""
        TxtWcLF.Text = ""
        TxtWcLin.Text = ""
        TxtWcTc.Text = ""

        TxtWTotBar3.Text = ""
        TxtWTotBar4.Text = ""
        TxtWTotBar5.Text = ""
        TxtWTotBar6.Text = ""
        TxtWtotBar7.Text = ""
        TxtWTotBar8.Text = ""
        TxtWTotConc.Text = ""


        ' An index of -1 leaves nothing selected, and the calculations read that as a missing
        ' entry. A wall or pilaster with no size is skipped, an unset vertical spacing gives no
        ' vertical bars, and an unset bar size adds no bar.
        CboAngle.SelectedIndex = -1
        CboPil1BarSize.SelectedIndex = -1
        CboPil1Size.SelectedIndex = -1
        CboPil2BarSize.SelectedIndex = -1
        CboPil2Size.SelectedIndex = -1
        CboPil3BarSize.SelectedIndex = -1
        CboPil3Size.SelectedIndex = -1

        CboW1BarSize.SelectedIndex = -1
        CboW1Size.SelectedIndex = -1
        CboW1VBar.SelectedIndex = -1

        CboW2BarSize.SelectedIndex = -1
        CboW2Size.SelectedIndex = -1
        CboW2VBar.SelectedIndex = -1

        CboW3BarSize.SelectedIndex = -1
        CboW3Size.SelectedIndex = -1
        CboW3VBar.SelectedIndex = -1

        CboW4BarSize.SelectedIndex = -1
        CboW4Size.SelectedIndex = -1
        CboW4VBar.SelectedIndex = -1

        CboW5BarSize.SelectedIndex = -1
        CboW5Size.SelectedIndex = -1
        CboW5VBar.SelectedIndex = -1

        CboW6BarSize.SelectedIndex = -1
        CboW6Size.SelectedIndex = -1
        CboW6VBar.SelectedIndex = -1

        CboW7BarSize.SelectedIndex = -1
        CboW7Size.SelectedIndex = -1
        CboW7VBar.SelectedIndex = -1

        CboW8BarSize.SelectedIndex = -1
        CboW8Size.SelectedIndex = -1
        CboW8VBar.SelectedIndex = -1

        CboWcBarSize.SelectedIndex = -1
        CboWcSize.SelectedIndex = -1
        CboWcVBar.SelectedIndex = -1

        ' These labels show "0" after clearing, whereas PilasterSteps writes "0.00" for a pilaster
        ' it could not calculate.
        LblPil1Conc.Text = "0"
        LblPil2Conc.Text = "0"
        LblPil3Conc.Text = "0"
        TxtTotAbolts.Text = ""
        CboW1Size.Focus()

    End Sub
    ''' <summary>
    ''' Recomputes everything from the current form contents, then publishes the totals to this form
    ''' and to FormTotals.
    ''' </summary>
    Public Sub WallsCalculate()
        ' ResetToZero must come first, and WallCalc must run before ABoltsCalc, because ABoltsCalc
        ' needs the WcLF that only WallcCalc sets in this pass.
        Call ResetToZero()
        Call HouseKeeping()


        Call WallCalc()
        Call PilasterConcrete()
        Call ABoltsCalc()

        ' The total concrete also includes the three pilasters, not only the wall fields.
        WTotalConc = W1TConc + W2TConc + W3TConc + W4TConc + W5TConc + W6TConc + W7TConc + W8TConc + WcTConc + P1Concrete + P2Concrete + P3Concrete
        ' Formatting 0 with a pattern of only "#" digits yields an empty string, so a zero total
        ' is written out explicitly as "0".
        If WTotalConc = 0 Then
            TxtWTotConc.Text = "0"
        Else
            TxtWTotConc.Text = Format(WTotalConc, "##,###,###.#")
        End If

        ' Each size total adds that size's field from every wall, the curve and the pilasters.
        ' Each wall fills at most one of its six size fields, so a wall counts toward one size
        ' only.
        Bar3T = W1Bar3 + W2Bar3 + W3Bar3 + W4Bar3 + W5Bar3 + W6Bar3 + W7Bar3 + W8Bar3 + WcBar3 + P1Bar3 + P2Bar3 + P3Bar3
        Bar4T = W1Bar4 + W2Bar4 + W3Bar4 + W4Bar4 + W5Bar4 + W6Bar4 + W7Bar4 + W8Bar4 + WcBar4 + P1Bar4 + P2Bar4 + P3Bar4
        Bar5T = W1Bar5 + W2Bar5 + W3Bar5 + W4Bar5 + W5Bar5 + W6Bar5 + W7Bar5 + W8Bar5 + WcBar5 + P1Bar5 + P2Bar5 + P3Bar5
        Bar6T = W1Bar6 + W2Bar6 + W3Bar6 + W4Bar6 + W5Bar6 + W6Bar6 + W7Bar6 + W8Bar6 + WcBar6 + P1Bar6 + P2Bar6 + P3Bar6
        Bar7T = W1Bar7 + W2Bar7 + W3Bar7 + W4Bar7 + W5Bar7 + W6Bar7 + W7Bar7 + W8Bar7 + WcBar7 + P1Bar7 + P2Bar7 + P3Bar7
        Bar8T = W1Bar8 + W2Bar8 + W3Bar8 + W4Bar8 + W5Bar8 + W6Bar8 + W7Bar8 + W8Bar8 + WcBar8 + P1Bar8 + P2Bar8 + P3Bar8


        If Bar3T = 0 Then
            TxtWTotBar3.Text = "0"
        Else
            TxtWTotBar3.Text = Format(Bar3T, "#,###,###.#")
        End If

        If Bar4T = 0 Then
            TxtWTotBar4.Text = "0"
        Else
            TxtWTotBar4.Text = Format(Bar4T, "#,###,###.#")
        End If

        If Bar5T = 0 Then
            TxtWTotBar5.Text = "0"
        Else
            TxtWTotBar5.Text = Format(Bar5T, "#,###,###.#")
        End If

        If Bar6T = 0 Then
            TxtWTotBar6.Text = "0"
        Else
            TxtWTotBar6.Text = Format(Bar6T, "#,###,###.#")
        End If

        If Bar7T = 0 Then
            TxtWtotBar7.Text = "0"
        Else
            TxtWtotBar7.Text = Format(Bar7T, "#,###,###.#")
        End If

        If Bar8T = 0 Then
            TxtWTotBar8.Text = "0"
        Else
            TxtWTotBar8.Text = Format(Bar8T, "#,###,###.#")
        End If

        ' The bolt count is an Integer, so its format has no decimal place.
        If ABoltTotalQ = 0 Then
            TxtTotAbolts.Text = "0"
        Else
            TxtTotAbolts.Text = Format(ABoltTotalQ, "#,###,###")
        End If

        ' FormTotals receives the unrounded Single values; the rounding to one decimal applies
        ' only to this form's boxes.
        FormTotals.Wall3Bar = Bar3T
        FormTotals.Wall4Bar = Bar4T
        FormTotals.Wall5Bar = Bar5T
        FormTotals.Wall6Bar = Bar6T
        FormTotals.Wall7Bar = Bar7T
        FormTotals.Wall8Bar = Bar8T
        FormTotals.WallTC = WTotalConc
        FormTotals.WallABolts = ABoltTotalQ

        ' This check runs after the totals are published. With a spacing of 0, every bolt count
        ' above is already 0, and the user has to calculate again after setting the preference.
        If FormPrefs.mABoltSpace = 0 Then
            MessageBox.Show("You have not set the anchor bolt spacing" & vbCrLf & "in the preferences.", "Preference not set", MessageBoxButtons.OK)
            FormPrefs.Show()
        End If
    End Sub
    ''' <summary>
    ''' Runs the nine wall methods in turn. Each writes only its own fields, so their order does not
    ''' matter; together they must finish before ABoltsCalc.
    ''' </summary>
    Private Sub WallCalc()
        Call Wall1Calc()
        Call Wall2Calc()
        Call Wall3Calc()
        Call Wall4Calc()
        Call Wall5Calc()
        Call Wall6Calc()
        Call Wall7Calc()
        Call Wall8Calc()
        Call WallcCalc()

    End Sub
    ''' <summary>
    ''' Computes wall 1's concrete as thickness constant times length over 27, and its bar as
    ''' horizontal runs plus vertical bars, stored under the chosen bar size.
    ''' </summary>
    Private Sub Wall1Calc()
        Dim ThickConst As Single
        Dim Yards, VBarQuan, NetWallLF, TotalBarQuan As Single
        Dim BarSizeIndex As Integer

        ' With no size or a non-numeric length, the wall's concrete and bar fields are set to 0
        ' and nothing more is computed for it.
        If CboW1Size.SelectedIndex < 0 Or IsNumeric(TxtW1Lf.Text) = False Then
            W1TConc = 0
            W1Bar3 = 0
            W1Bar4 = 0
            W1Bar5 = 0
            W1Bar6 = 0
            W1Bar7 = 0
            W1Bar8 = 0
            Exit Sub
        End If
        ' The message does not stop the calculation. With neither option checked, Yards stays 0,
        ' so this wall adds no concrete but its rebar is still counted. The message appears once
        ' for each wall that has input.
        If FormPrefs.RdoWallNominalSize.Checked = False And FormPrefs.RdoWallActualSize.Checked = False Then
            MessageBox.Show("You need to select the Preferences" & vbCr & "either 5/8 or Nominal size", "Select Wall Thicknes")
        End If
        ' If both options were checked, the nominal constant would win because it is assigned
        ' second.
        If FormPrefs.RdoWallActualSize.Checked = True Then
            ThickConst = WallLoadControls.ActWallSizeConstant(CboW1Size.SelectedIndex)
            ' E.g. a constant of 5.4 on a 50 LF wall gives 5.4 * 50 / 27 = 10 CY.
            Yards = ThickConst * W1LF / 27
        End If
        If FormPrefs.RdoWallNominalSize.Checked = True Then
            ThickConst = WallLoadControls.NomWallSizeConstant(CboW1Size.SelectedIndex)
            Yards = ThickConst * W1LF / 27
        End If

        ' Yards already holds cubic yards. Because the format has only "#" digits, a wall of zero
        ' yards shows an empty box rather than 0.
        W1TConc = Yards
        'Display total concrete
        TxtW1TC.Text = Format(W1TConc, "###,###.#")
        'Calculate wall linear feet X feet/linear ft = cubic feet
        'cubic feet / 27 cu ft = cubic yards

        W1Bar3 = 0
        W1Bar4 = 0
        W1Bar5 = 0
        W1Bar6 = 0
        W1Bar7 = 0
        W1Bar8 = 0
        BarSizeIndex = CboW1BarSize.SelectedIndex
        ' Index 0 of the vertical spacing list, like no selection, means no vertical bars.
        If CboW1VBar.SelectedIndex < 1 Then
            VBarQuan = 0
        Else
            ' The count of vertical bars is the length over the spacing, rounded by CInt to the
            ' nearest whole number with halves going to the even number. E.g. 100 LF at a spacing
            ' of 2 gives 50 bars, and 25 LF at 2 gives 12.5, which rounds to 12.
            VBarQuan = CInt(W1LF / Spacing(CboW1VBar.SelectedIndex))
        End If

        ' Each vertical bar is taken as half a foot shorter than the wall height.
        NetWallLF = WallLoadControls.WallHeight(CboW1Size.SelectedIndex) - 0.5
        ' The horizontal runs get 10% extra; the vertical bars do not. E.g. 100 LF with 2
        ' horizontal bars, 50 verticals and an 8 ft height gives 100 * 2 * 1.1 + 50 * 7.5 = 220 +
        ' 375 = 595 LF.
        TotalBarQuan = W1LF * W1Hbar * 1.1 + VBarQuan * NetWallLF
        ' When no bar size is selected, the index is -1, no case matches, and the wall adds
        ' concrete but no bar.
        Select Case BarSizeIndex
            Case 0
                W1Bar3 = TotalBarQuan
            Case 1
                W1Bar4 = TotalBarQuan
            Case 2
                W1Bar5 = TotalBarQuan
            Case 3
                W1Bar6 = TotalBarQuan
            Case 4
                W1Bar7 = TotalBarQuan
            Case 5
                W1Bar8 = TotalBarQuan
        End Select
    End Sub
    ''' <summary>
    ''' Repeats Wall1Calc's steps with wall 2's controls and fields, including the early zeroing
    ''' when the size or length is missing.
    ''' </summary>
    Private Sub Wall2Calc()
        Dim ThickConst As Single
        Dim Yards, VBarQuan, NetWallLF, TotalBarQuan As Single
        Dim BarSizeIndex As Integer

        If CboW2Size.SelectedIndex < 0 Or IsNumeric(TxtW2Lf.Text) = False Then
            W2TConc = 0
            W2Bar3 = 0
            W2Bar4 = 0
            W2Bar5 = 0
            W2Bar6 = 0
            W2Bar7 = 0
            W2Bar8 = 0
            Exit Sub
        End If
        If FormPrefs.RdoWallNominalSize.Checked = False And FormPrefs.RdoWallActualSize.Checked = False Then
            MessageBox.Show("You need to select the Preferences" & vbCr & "either 5/8 or Nominal size", "Select Wall Thicknes")
        End If
        If FormPrefs.RdoWallActualSize.Checked = True Then
            ThickConst = WallLoadControls.ActWallSizeConstant(CboW2Size.SelectedIndex)
            Yards = ThickConst * W2LF / 27
        End If
        If FormPrefs.RdoWallNominalSize.Checked = True Then
            ThickConst = WallLoadControls.NomWallSizeConstant(CboW2Size.SelectedIndex)
            Yards = ThickConst * W2LF / 27
        End If

        W2TConc = Yards
        'Display total concrete
        TxtW2TC.Text = Format(W2TConc, "###,###.#")

        W2Bar3 = 0
        W2Bar4 = 0
        W2Bar5 = 0
        W2Bar6 = 0
        W2Bar7 = 0
        W2Bar8 = 0
        BarSizeIndex = CboW2BarSize.SelectedIndex

        If CboW2VBar.SelectedIndex < 1 Then
            VBarQuan = 0
        Else
            VBarQuan = CInt(W2LF / Spacing(CboW2VBar.SelectedIndex))
        End If

        NetWallLF = WallLoadControls.WallHeight(CboW2Size.SelectedIndex) - 0.5
        TotalBarQuan = W2LF * W2Hbar * 1.1 + VBarQuan * NetWallLF

        Select Case BarSizeIndex
            Case 0
                W2Bar3 = TotalBarQuan
            Case 1
                W2Bar4 = TotalBarQuan
            Case 2
                W2Bar5 = TotalBarQuan
            Case 3
                W2Bar6 = TotalBarQuan
            Case 4
                W2Bar7 = TotalBarQuan
            Case 5
                W2Bar8 = TotalBarQuan
        End Select


    End Sub
    ''' <summary>
    ''' Repeats Wall1Calc's steps with wall 3's controls and fields.
    ''' </summary>
    Private Sub Wall3Calc()
        Dim ThickConst As Single
        Dim Yards, VBarQuan, NetWallLF, TotalBarQuan As Single
        Dim BarSizeIndex As Integer

        If CboW3Size.SelectedIndex < 0 Or IsNumeric(TxtW3Lf.Text) = False Then
            W3TConc = 0
            W3Bar3 = 0
            W3Bar4 = 0
            W3Bar5 = 0
            W3Bar6 = 0
            W3Bar7 = 0
            W3Bar8 = 0
            Exit Sub
        End If
        If FormPrefs.RdoWallNominalSize.Checked = False And FormPrefs.RdoWallActualSize.Checked = False Then
            MessageBox.Show("You need to select the Preferences" & vbCr & "either 5/8 or Nominal size", "Select Wall Thicknes")
        End If
        If FormPrefs.RdoWallActualSize.Checked = True Then
            ThickConst = WallLoadControls.ActWallSizeConstant(CboW3Size.SelectedIndex)
            Yards = ThickConst * W3LF / 27
        End If
        If FormPrefs.RdoWallNominalSize.Checked = True Then
            ThickConst = WallLoadControls.NomWallSizeConstant(CboW3Size.SelectedIndex)
            Yards = ThickConst * W3LF / 27
        End If

        W3TConc = Yards
        'Display total concrete
        TxtW3TC.Text = Format(W3TConc, "###,###.#")

        W3Bar3 = 0
        W3Bar4 = 0
        W3Bar5 = 0
        W3Bar6 = 0
        W3Bar7 = 0
        W3Bar8 = 0
        BarSizeIndex = CboW3BarSize.SelectedIndex

        If CboW3VBar.SelectedIndex < 1 Then
            VBarQuan = 0
        Else
            VBarQuan = CInt(W3LF / Spacing(CboW3VBar.SelectedIndex))
        End If

        NetWallLF = WallLoadControls.WallHeight(CboW3Size.SelectedIndex) - 0.5
        TotalBarQuan = W3LF * W3Hbar * 1.1 + VBarQuan * NetWallLF

        Select Case BarSizeIndex
            Case 0
                W3Bar3 = TotalBarQuan
            Case 1
                W3Bar4 = TotalBarQuan
            Case 2
                W3Bar5 = TotalBarQuan
            Case 3
                W3Bar6 = TotalBarQuan
            Case 4
                W3Bar7 = TotalBarQuan
            Case 5
                W3Bar8 = TotalBarQuan
        End Select

    End Sub
    ''' <summary>
    ''' Repeats Wall1Calc's steps with wall 4's controls and fields.
    ''' </summary>
    Private Sub Wall4Calc()
        Dim ThickConst As Single
        Dim Yards, VBarQuan, NetWallLF, TotalBarQuan As Single
        Dim BarSizeIndex As Integer

        If CboW4Size.SelectedIndex < 0 Or IsNumeric(TxtW4Lf.Text) = False Then
            W4TConc = 0
            W4Bar3 = 0
            W4Bar4 = 0
            W4Bar5 = 0
            W4Bar6 = 0
            W4Bar7 = 0
            W4Bar8 = 0
            Exit Sub
        End If
        If FormPrefs.RdoWallNominalSize.Checked = False And FormPrefs.RdoWallActualSize.Checked = False Then
            MessageBox.Show("You need to select the Preferences" & vbCr & "either 5/8 or Nominal size", "Select Wall Thicknes")
        End If
        If FormPrefs.RdoWallActualSize.Checked = True Then
            ThickConst = WallLoadControls.ActWallSizeConstant(CboW4Size.SelectedIndex)
            Yards = ThickConst * W4LF / 27
        End If
        If FormPrefs.RdoWallNominalSize.Checked = True Then
            ThickConst = WallLoadControls.NomWallSizeConstant(CboW4Size.SelectedIndex)
            Yards = ThickConst * W4LF / 27
        End If

        W4TConc = Yards
        'Display total concrete
        TxtW4TC.Text = Format(W4TConc, "###,###.#")

        W4Bar3 = 0
        W4Bar4 = 0
        W4Bar5 = 0
        W4Bar6 = 0
        W4Bar7 = 0
        W4Bar8 = 0
        BarSizeIndex = CboW4BarSize.SelectedIndex

        If CboW4VBar.SelectedIndex < 1 Then
            VBarQuan = 0
        Else
            VBarQuan = CInt(W4LF / Spacing(CboW4VBar.SelectedIndex))
        End If

        NetWallLF = WallLoadControls.WallHeight(CboW4Size.SelectedIndex) - 0.5
        TotalBarQuan = W4LF * W4Hbar * 1.1 + VBarQuan * NetWallLF

        Select Case BarSizeIndex
            Case 0
                W4Bar3 = TotalBarQuan
            Case 1
                W4Bar4 = TotalBarQuan
            Case 2
                W4Bar5 = TotalBarQuan
            Case 3
                W4Bar6 = TotalBarQuan
            Case 4
                W4Bar7 = TotalBarQuan
            Case 5
                W4Bar8 = TotalBarQuan
        End Select

    End Sub
    ''' <summary>
    ''' Reads each wall's lineal feet and horizontal bar count into its field; empty or non-numeric
    ''' text counts as 0.
    ''' </summary>
    Private Sub HouseKeeping()
        ' WcLF is not read here because its box holds the curve's radius. WallcCalc derives the
        ' curve's lineal feet from the radius and the angle instead.
        W1LF = BoxValue(TxtW1Lf)
        W2LF = BoxValue(TxtW2Lf)
        W3LF = BoxValue(TxtW3Lf)
        W4LF = BoxValue(TxtW4Lf)
        W5LF = BoxValue(TxtW5Lf)
        W6LF = BoxValue(TxtW6Lf)
        W7LF = BoxValue(TxtW7Lf)
        W8LF = BoxValue(TxtW8Lf)

        W1Hbar = BoxValue(TxtW1HBar)
        W2Hbar = BoxValue(TxtW2HBar)
        W3Hbar = BoxValue(TxtW3HBar)
        W4Hbar = BoxValue(TxtW4HBar)
        W5Hbar = BoxValue(TxtW5HBar)
        W6Hbar = BoxValue(TxtW6HBar)
        W7Hbar = BoxValue(TxtW7HBar)
        W8Hbar = BoxValue(TxtW8HBar)
        ' The curve's horizontal bar count is read here even though its length is computed later.
        WcHbar = BoxValue(TxtWcHBar)
    End Sub
    ''' <summary>
    ''' Vertical bar spacing in feet for a CboWnVBar index, from the shared spacing table.
    ''' </summary>
    Private Function Spacing(ByVal SpaceIndex As Integer) As Single
        Return BarSpacing.BarSpacingFunction(SpaceIndex)
    End Function
    ''' <summary>
    ''' Walls 5 to 8 take the steps of Wall1Calc with their own controls and fields.
    ''' </summary>
    Private Sub Wall5Calc()
        ' A non-numeric length skips the wall, leaving the zeros from ResetToZero. WallSteps also
        ' skips a wall that has no size.
        If IsNumeric(TxtW5Lf.Text) Then WallSteps(CboW5Size, W5LF, TxtW5TC, W5Hbar, CboW5VBar, CboW5BarSize, W5TConc, W5Bar3, W5Bar4, W5Bar5, W5Bar6, W5Bar7, W5Bar8)
    End Sub
    Private Sub Wall6Calc()
        If IsNumeric(TxtW6Lf.Text) Then WallSteps(CboW6Size, W6LF, TxtW6TC, W6Hbar, CboW6VBar, CboW6BarSize, W6TConc, W6Bar3, W6Bar4, W6Bar5, W6Bar6, W6Bar7, W6Bar8)
    End Sub
    Private Sub Wall7Calc()
        If IsNumeric(TxtW7Lf.Text) Then WallSteps(CboW7Size, W7LF, TxtW7TC, W7Hbar, CboW7VBar, CboW7BarSize, W7TConc, W7Bar3, W7Bar4, W7Bar5, W7Bar6, W7Bar7, W7Bar8)
    End Sub
    Private Sub Wall8Calc()
        If IsNumeric(TxtW8Lf.Text) Then WallSteps(CboW8Size, W8LF, TxtW8TC, W8Hbar, CboW8VBar, CboW8BarSize, W8TConc, W8Bar3, W8Bar4, W8Bar5, W8Bar6, W8Bar7, W8Bar8)
    End Sub
    ''' <summary>
    ''' The curved wall: its lineal feet are the arc of the radius (feet plus inches / 12) through
    ''' the angle that starts CboAngle's text, e.g. 20 ft at 90 Degrees gives 31.4 LF. With no angle
    ''' or a non-numeric radius the curve adds nothing.
    ''' </summary>
    Private Sub WallcCalc()
        If CboAngle.SelectedIndex < 0 Or IsNumeric(TxtWcLF.Text) = False Then Exit Sub
        ' Val reads only the leading number of the angle text. E.g. a radius of 20 ft with 6 in at
        ' 45 Degrees gives 20.5 * 45 * pi / 180 = 16.1 LF.
        WcLF = (CSng(TxtWcLF.Text) + BoxValue(TxtWcLin) / 12) * Val(CboAngle.Text) * Math.PI / 180
        ' The computed arc is shown so the user can see the length used for the concrete, bar and
        ' bolt counts.
        TxtCurvedLF.Text = Format(WcLF, "###,###.#")
        ' From here the curve is handled exactly like a straight wall, using the arc length as its
        ' length.
        WallSteps(CboWcSize, WcLF, TxtWcTc, WcHbar, CboWcVBar, CboWcBarSize, WcTConc, WcBar3, WcBar4, WcBar5, WcBar6, WcBar7, WcBar8)
    End Sub
    ''' <summary>
    ''' Wall1Calc's concrete and bar for one wall with a numeric length. ResetToZero has zeroed the
    ''' fields passed in, so a wall with no size adds nothing.
    ''' </summary>
    Private Sub WallSteps(ByVal CboSize As ComboBox, ByVal WallLF As Single, ByVal TxtTC As TextBox, ByVal WallHbar As Single, _
                          ByVal CboVBar As ComboBox, ByVal CboBarSize As ComboBox, ByRef TConc As Single, ByRef Bar3 As Single, _
                          ByRef Bar4 As Single, ByRef Bar5 As Single, ByRef Bar6 As Single, ByRef Bar7 As Single, ByRef Bar8 As Single)
        Dim ThickConst As Single
        Dim VBarQuan As Single

        ' The ByRef fields keep the zeros from ResetToZero when this exit is taken.
        If CboSize.SelectedIndex < 0 Then Exit Sub
        If FormPrefs.RdoWallNominalSize.Checked = False And FormPrefs.RdoWallActualSize.Checked = False Then
            MessageBox.Show("You need to select the Preferences" & vbCr & "either 5/8 or Nominal size", "Select Wall Thicknes")
        End If
        If FormPrefs.RdoWallActualSize.Checked = True Then
            ThickConst = WallLoadControls.ActWallSizeConstant(CboSize.SelectedIndex)
        End If
        If FormPrefs.RdoWallNominalSize.Checked = True Then
            ThickConst = WallLoadControls.NomWallSizeConstant(CboSize.SelectedIndex)
        End If
        ' ThickConst stays 0 when neither thickness option is checked, so the wall then adds 0 CY.
        TConc = ThickConst * WallLF / 27
        TxtTC.Text = Format(TConc, "###,###.#")

        ' VBarQuan starts at 0, so index 0 or no selection leaves no vertical bars.
        If CboVBar.SelectedIndex >= 1 Then VBarQuan = CInt(WallLF / Spacing(CboVBar.SelectedIndex))
        ' The bar quantity uses the same formula as Wall1Calc: length times horizontal bars times
        ' 1.1, plus the vertical bars times the height less 0.5 ft.
        BarToSize(CboBarSize.SelectedIndex, WallLF * WallHbar * 1.1 + VBarQuan * (WallLoadControls.WallHeight(CboSize.SelectedIndex) - 0.5), _
                  Bar3, Bar4, Bar5, Bar6, Bar7, Bar8)
    End Sub
    ''' <summary>
    ''' Puts the lineal feet of bar into the field of its size: index 0 to 5 is #3 to #8, and any
    ''' other index adds no bar.
    ''' </summary>
    Private Sub BarToSize(ByVal SizeIndex As Integer, ByVal TotalBarQuan As Single, ByRef Bar3 As Single, ByRef Bar4 As Single, _
                          ByRef Bar5 As Single, ByRef Bar6 As Single, ByRef Bar7 As Single, ByRef Bar8 As Single)
        ' Only the matching field is written. The other five keep the zero they were given
        ' earlier, by ResetToZero for walls or by PilasterSteps for pilasters.
        Select Case SizeIndex
            Case 0 : Bar3 = TotalBarQuan
            Case 1 : Bar4 = TotalBarQuan
            Case 2 : Bar5 = TotalBarQuan
            Case 3 : Bar6 = TotalBarQuan
            Case 4 : Bar7 = TotalBarQuan
            Case 5 : Bar8 = TotalBarQuan
        End Select
    End Sub
    ''' <summary>
    ''' Pilasters 1 to 3: quantity times a 4" x 16" section at the chosen height, and each
    ''' pilaster's vertical bars 0.5 ft shorter than it, as in Wall1Calc. E.g. two of 8 ft with 2
    ''' bars give 0.26 CY and 30 LF.
    ''' </summary>
    Private Sub PilasterConcrete()
        ' Each pilaster's quantity is read from TxtW1PilQ, TxtW2PilQ or TxtW3PilQ respectively,
        ' alongside its own size, bar count and bar size controls.
        PilasterSteps(CboPil1Size, TxtW1PilQ, TxtPil1BarQ, CboPil1BarSize, LblPil1Conc, P1Concrete, P1Bar3, P1Bar4, P1Bar5, P1Bar6, P1Bar7, P1Bar8)
        PilasterSteps(CboPil2Size, TxtW2PilQ, TxtPil2BarQ, CboPil2BarSize, LblPil2Conc, P2Concrete, P2Bar3, P2Bar4, P2Bar5, P2Bar6, P2Bar7, P2Bar8)
        PilasterSteps(CboPil3Size, TxtW3PilQ, TxtPil3BarQ, CboPil3BarSize, LblPil3Conc, P3Concrete, P3Bar3, P3Bar4, P3Bar5, P3Bar6, P3Bar7, P3Bar8)
    End Sub
    Private Sub PilasterSteps(ByVal CboSize As ComboBox, ByVal TxtQ As TextBox, ByVal TxtBarQ As TextBox, ByVal CboBarSize As ComboBox, _
                              ByVal LblConc As Label, ByRef Concrete As Single, ByRef Bar3 As Single, ByRef Bar4 As Single, _
                              ByRef Bar5 As Single, ByRef Bar6 As Single, ByRef Bar7 As Single, ByRef Bar8 As Single)
        Dim Height As Single

        ' ResetToZero does not touch pilaster fields, so they are cleared here. Without this, a
        ' pilaster removed since the last run would keep its old values in the totals.
        Concrete = 0
        Bar3 = 0
        Bar4 = 0
        Bar5 = 0
        Bar6 = 0
        Bar7 = 0
        Bar8 = 0
        ' A pilaster needs both a size and a numeric quantity. Otherwise its fields stay at 0 and
        ' its label shows 0.00.
        If CboSize.SelectedIndex >= 0 And IsNumeric(TxtQ.Text) Then
            Height = PilasterSizes.PilasterHeight(CboSize.SelectedIndex)
            ' The section is 4/12 ft by 16/12 ft, or 0.444 sq ft. E.g. three pilasters of 10 ft
            ' give 3 * 4.444 / 27 = 0.49 CY.
            Concrete = CSng(TxtQ.Text) * (4 / 12 * 16 / 12 * Height) / 27
            ' An empty or non-numeric bar count gives no bar. E.g. three pilasters of 10 ft with 4
            ' bars each give 3 * 4 * 9.5 = 114 LF.
            BarToSize(CboBarSize.SelectedIndex, CSng(TxtQ.Text) * BoxValue(TxtBarQ) * (Height - 0.5), Bar3, Bar4, Bar5, Bar6, Bar7, Bar8)
        End If
        ' The pattern "0.00" always shows two decimals, so an empty pilaster reads 0.00 rather
        ' than a blank.
        LblConc.Text = Format(Concrete, "0.00")
    End Sub
    ''' <summary>
    ''' Anchor bolts along each wall at the preferred spacing, e.g. 100 LF at 6 ft gives 17. While
    ''' the spacing is 0 every count stays 0.
    ''' </summary>
    Private Sub ABoltsCalc()
        ' Counts bolts per wall and the curve as length over spacing, rounded by CInt, then sums
        ' them into ABoltTotalQ.
        Dim Space As Single = FormPrefs.mABoltSpace

        ' Without this guard, dividing a Single by 0 gives infinity, and CInt would throw an
        ' overflow.
        If Space = 0 Then Exit Sub
        ' CInt rounds halves to even. E.g. 15 LF at 6 ft gives 2.5, which becomes 2, and 21 LF at
        ' 6 ft gives 3.5, which becomes 4.
        W1ABolt = CInt(W1LF / Space)
        W2ABolt = CInt(W2LF / Space)
        W3ABolt = CInt(W3LF / Space)
        W4ABolt = CInt(W4LF / Space)
        W5ABolt = CInt(W5LF / Space)
        W6ABolt = CInt(W6LF / Space)
        W7ABolt = CInt(W7LF / Space)
        W8ABolt = CInt(W8LF / Space)
        ' WcLF is the arc length from WallcCalc, or 0 when the curve was skipped.
        WcABolt = CInt(WcLF / Space)
        ' The total adds the already rounded counts, so it can differ from rounding the combined
        ' length over the spacing.
        ABoltTotalQ = W1ABolt + W2ABolt + W3ABolt + W4ABolt + W5ABolt + W6ABolt + W7ABolt + W8ABolt + WcABolt
    End Sub
End Class
