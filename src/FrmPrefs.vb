''' <summary>
''' The preferences that the calculations read, kept under HKEY_CURRENT_USER\Software\PouredConcrete
''' beside FirstRun and PrefSet. A value never saved leaves its box empty and its field 0, so the
''' calculations' own checks report it.
''' </summary>
Public Class FrmPrefs

    Private Const PrefKey As String = "HKEY_CURRENT_USER\Software\PouredConcrete"

    'Values the calculations read
    Public mBulkHeight As Single
    Public mABoltSpace As Single
    Public mSlabPolySF As Single
    Public mSlabWireSF As Single

    Private Sub FrmPrefs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtBulkHeight.Text = My.Computer.Registry.GetValue(PrefKey, "BulkHeight", "")
        TxtaBoltSpacing.Text = My.Computer.Registry.GetValue(PrefKey, "ABoltSpacing", "")
        TxtPolySF.Text = My.Computer.Registry.GetValue(PrefKey, "PolySF", "")
        TxtWireSF.Text = My.Computer.Registry.GetValue(PrefKey, "WireSF", "")
        Select Case My.Computer.Registry.GetValue(PrefKey, "WallSize", "")
            Case "Actual" : RdoWallActualSize.Checked = True
            Case "Nominal" : RdoWallNominalSize.Checked = True
        End Select
        SetFields()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim WallSize As String = ""

        SetFields()
        If RdoWallActualSize.Checked Then WallSize = "Actual"
        If RdoWallNominalSize.Checked Then WallSize = "Nominal"
        ' The boxes are saved as typed, so an empty one reads back empty on the next start.
        My.Computer.Registry.SetValue(PrefKey, "BulkHeight", TxtBulkHeight.Text)
        My.Computer.Registry.SetValue(PrefKey, "WallSize", WallSize)
        My.Computer.Registry.SetValue(PrefKey, "ABoltSpacing", TxtaBoltSpacing.Text)
        My.Computer.Registry.SetValue(PrefKey, "PolySF", TxtPolySF.Text)
        My.Computer.Registry.SetValue(PrefKey, "WireSF", TxtWireSF.Text)
        My.Computer.Registry.SetValue(PrefKey, "PrefSet", True)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Sets each field from its box; a box that is not numeric gives 0.
    ''' </summary>
    Private Sub SetFields()
        mBulkHeight = BoxValue(TxtBulkHeight)
        mABoltSpace = BoxValue(TxtaBoltSpacing)
        mSlabPolySF = BoxValue(TxtPolySF)
        mSlabWireSF = BoxValue(TxtWireSF)
    End Sub

End Class
