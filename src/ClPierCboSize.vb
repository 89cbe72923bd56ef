Imports System
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Public Class ClPierCboSize

    Dim PierSizes As New ClPierSizes

    ''' <summary>
    ''' Fills both pier lists from the saved file, or on first run only writes the six defaults.
    ''' </summary>
    Public Sub LoadPierSizes()
        If File.Exists("ClassPierSizes.Bin") Then
            Dim myStream As Stream
            Dim binPierSizes As System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            myStream = File.OpenRead("ClassPierSizes.Bin")
            Try
                binPierSizes = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                ' Only ClPierSizes may come out of the file; any other stored type throws.
                binPierSizes.Binder = New ClTypeBinder(GetType(ClPierSizes))
                PierSizes = CType(binPierSizes.Deserialize(myStream), ClPierSizes)
            Finally
                myStream.Close()
            End Try

            Dim p1 As String = PierSizes.pSize1
            Dim p2 As String = PierSizes.pSize2
            Dim p3 As String = PierSizes.pSize3
            Dim p4 As String = PierSizes.pSize4
            Dim p5 As String = PierSizes.pSize5
            Dim p6 As String = PierSizes.pSize6

            Dim pStrings() As String = {p1, p2, p3, p4, p5, p6}

            ' Clearing first keeps repeated calls from adding the sizes twice.
            FormFooting.CboP1Size.Items.Clear()
            FormFooting.CboP2Size.Items.Clear()
            ' Both lists share one order, so index 0 here is pSize1 in ClPierMath.
            Dim tr As String
            For Each tr In pStrings
                FormFooting.CboP1Size.Items.Add(tr)
                FormFooting.CboP2Size.Items.Add(tr)
            Next tr


        End If

        If File.Exists("ClassPierSizes.Bin") Then Exit Sub

        ' Square piers, side by side in inches; order must match the ClPierMath cases.
        PierSizes.pSize1 = "24"" x 24"""
        PierSizes.pSize2 = "30"" x 30"""
        PierSizes.pSize3 = "36"" x 36"""
        PierSizes.pSize4 = "42"" x 42"""
        PierSizes.pSize5 = "48"" x 48"""
        PierSizes.pSize6 = "60"" x 60"""

        Dim piStream As Stream
        piStream = File.Create("ClassPierSizes.Bin")
        Dim binPier As New Runtime.Serialization.Formatters.Binary.BinaryFormatter

        binPier.Serialize(piStream, PierSizes)
        piStream.Close()

    End Sub

End Class
