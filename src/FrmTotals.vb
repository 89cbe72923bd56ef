Public Class FrmTotals

    Public FtgTC As Single ' foundation total concrete
    Public WallTC As Single ' Wall total concrete
    Public SlabTC As Single ' Slab total concrete


    'Rebar Totals
    'Totals for Foundation
    Public Ftg3Bar As Single
    Public Ftg4Bar As Single
    Public Ftg5Bar As Single
    Public Ftg6Bar As Single
    Public Ftg7Bar As Single
    Public Ftg8Bar As Single
    'Totals for Wall
    Public Wall3Bar As Single
    Public Wall4Bar As Single
    Public Wall5Bar As Single
    Public Wall6Bar As Single
    Public Wall7Bar As Single
    Public Wall8Bar As Single
    ' Foundation has no A-Bolts, only the Walls
    Public WallABolts As Integer
    Public Slab3Bar As Single
    Public Slab4Bar As Single
    Public Slab5Bar As Single
    Public Slab6Bar As Single
    Public Slab7Bar As Single
    Public Slab8Bar As Single
    'Slab Totals are Polyethelene and Wiremesh neither A-Bolts or Rebar
    Public SlabTwire As Single
    Public SlabTpoly As Single


    Private Sub FrmTotals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is set on Load so every tip shown afterwards uses the balloon style.
        ToolTip1.IsBalloon = True
    End Sub
    ''' <summary>
    ''' Callers must set the Ftg, Wall and Slab fields before calling, since this only sums and
    ''' shows what those fields hold at the time.
    ''' </summary>
    Public Sub TotalDisplay()
    

        'CALCULATE AND DISPLAY GRANDTOTALS AND TOTALS IF WALLS EXIST

        Dim N3Bar As Single
        Dim N4Bar As Single
        Dim N5Bar As Single
        Dim N6Bar As Single
        Dim N7Bar As Single
        Dim N8Bar As Single

        ' combine the total concrete
        Dim TC As Single = FtgTC + WallTC + SlabTC
        ' The format rounds to one decimal and groups thousands, so 1234.56 shows as "1,234.6"; a
        ' zero total shows as blank.
        TxtTotalConc.Text = Format(TC, "###,###,###.#")

        ' Combine the rebar totals for each bar size
        'NOTE: These Rebar are bar size totals not Quantities

        N3Bar = Ftg3Bar + Wall3Bar + Slab3Bar
        Txt3bar.Text = Format(N3Bar, "###,###,###.#")

        N4Bar = Ftg4Bar + Wall4Bar + Slab4Bar
        Txt4bar.Text = Format(N4Bar, "###,###,###.#")

        N5Bar = Ftg5Bar + Wall5Bar + Slab5Bar
        Txt5bar.Text = Format(N5Bar, "###,###,###.#")

        N6Bar = Ftg6Bar + Wall6Bar + Slab6Bar
        Txt6bar.Text = Format(N6Bar, "###,###,###.#")

        N7Bar = Ftg7Bar + Wall7Bar + Slab7Bar
        Txt7bar.Text = Format(N7Bar, "###,###,###.#")

        N8Bar = Ftg8Bar + Wall8Bar + Slab8Bar
        Txt8bar.Text = Format(N8Bar, "###,###,###.#")

        ' Combine the Slab materials
        ' Note: Slabs dont take Anchor bolts
        TxtSlabWire.Text = Format(SlabTwire, "###,###,###.#")
        TxtSlabPoly.Text = Format(SlabTpoly, "###,###,###.#")

        ' only walls take bolts, so this total does not include and foundation
        ' or slab bolts because they do not exist
        Txtabolt.Text = Format(WallABolts, "###,###,###")
    End Sub

    ''' <summary>
    ''' The tip text is rebuilt on every hover, so it always shows the current preference value.
    ''' </summary>
    Private Sub TxtSlabWire_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSlabWire.MouseEnter
        If Setting09.ToolTip = True Then
            ' Retreive the laydown length of a roll of wire mesh
            Dim showme As String = FormPrefs.mSlabWireSF

            ToolTip1.SetToolTip(TxtSlabWire, "Using " & showme & " Square Feet of WireMesh per roll.")
        End If
    End Sub

    Private Sub TxtSlabPoly_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSlabPoly.MouseEnter
        If Setting09.ToolTip = True Then
            Dim showme As String = FormPrefs.mSlabPolySF
            ToolTip1.SetToolTip(TxtSlabPoly, "Using " & showme & " Square Feet of Poly per roll.")
        End If
    End Sub

    Private Sub Txtabolt_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtabolt.MouseEnter
        If Setting09.ToolTip = True Then
            Dim showme As String = FormPrefs.mABoltSpace
            ToolTip1.SetToolTip(Txtabolt, "Using " & showme & " Feet spacing on the anchor bolts")
        End If
    End Sub

    ''' <summary>
    ''' This blanks the display only; the public totals keep their values, so the next TotalDisplay
    ''' shows the same sums unless callers reset them first.
    ''' </summary>
    Public Sub ClearFields()
        TxtTotalConc.Text = ""
        Txt3bar.Text = ""
        Txt4bar.Text = ""
        Txt5bar.Text = ""
        Txt6bar.Text = ""
        Txt7bar.Text = ""
        Txt8bar.Text = ""
        Txtabolt.Text = ""
        TxtSlabPoly.Text = ""
        TxtSlabWire.Text = ""
    End Sub
End Class
