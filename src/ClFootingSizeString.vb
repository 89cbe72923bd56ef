''' <summary>
''' Holds the twenty footing size labels, Size0 to Size19, as one serializable object so
''' ClFtgLoadControls can store them in a binary file and reload them; each field's number is its
''' list index.
''' </summary>
<Serializable()> Public Class ClFootingSizeString

    Friend Size0 As String
    Friend Size1 As String
    Friend Size2 As String
    Friend Size3 As String
    Friend Size4 As String
    Friend Size5 As String
    Friend Size6 As String
    Friend Size7 As String
    Friend Size8 As String
    Friend Size9 As String
    Friend Size10 As String
    Friend Size11 As String
    Friend Size12 As String
    Friend Size13 As String
    Friend Size14 As String
    Friend Size15 As String
    Friend Size16 As String
    Friend Size17 As String
    Friend Size18 As String
    Friend Size19 As String


End Class
