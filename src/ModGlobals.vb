''' <summary>
''' The program-wide objects. FrmMain_Load sets the forms from My.Forms' default instances; the
''' helper objects are made once here.
''' </summary>
Module ModGlobals

    Public MainForm As FrmMain
    Public FormFooting As FrmFooting
    Public FormWalls As FrmWalls
    Public FormDiag As FrmDiagonalCalc
    Public FormSlab As FrmSlabs
    Public FormTotals As FrmTotals
    Public FormPrefs As FrmPrefs

    Public FtgLoadControls As New ClFtgLoadControls
    Public PierCboFiller As New ClPierCboSize
    Public BarSpacing As New ClBarSpacing
    Public ReBarSize As New ClReBarSize
    Public WallLoadControls As New WallSize
    Public PilasterSizes As New ClPilCboSize
    Public HaunchSize As New ClHaunchSize
    Public SlabSize As New ClSlabSize
    Public PierMath As New ClPierMath
    Public FtgMath As New ClFootingMath
    Public Setting09 As New ProgramActivation

    ''' <summary>
    ''' The number in a text box; empty or non-numeric text counts as 0.
    ''' </summary>
    Public Function BoxValue(ByVal Box As TextBox) As Single
        If IsNumeric(Box.Text) Then Return CSng(Box.Text)
        Return 0
    End Function

End Module
