' Fills the two pier size combo boxes on FormFooting from a binary file of six labels, or writes
' that file with default square sizes when it is absent. Deserializing goes through ClTypeBinder,
' limited to ClPierSizes, and the stream is closed in Finally even if reading fails.
Imports System
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Public Class ClPierCboSize

    Dim PierSizes As New ClPierSizes

    Public Sub LoadPierSizes()
        If File.Exists("ClassPierSizes.Bin") Then
            Dim myStream As Stream
            Dim binPierSizes As System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            myStream = File.OpenRead("ClassPierSizes.Bin")
            Try
                binPierSizes = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                binPierSizes.Binder = New ClTypeBinder(GetType(ClPierSizes))
                PierSizes = CType(binPierSizes.Deserialize(myStream), ClPierSizes)
            Finally
                myStream.Close()
            End Try

            ' pSize1 to pSize6 land at positions 0 to 5, the indexes that ClPierMath maps to sides
            ' 24 through 60.
            Dim pStrings() As String = {PierSizes.pSize1, PierSizes.pSize2, PierSizes.pSize3, _
                                        PierSizes.pSize4, PierSizes.pSize5, PierSizes.pSize6}

            FormFooting.CboP1Size.Items.Clear()
            FormFooting.CboP2Size.Items.Clear()
            Dim tr As String
            For Each tr In pStrings
                FormFooting.CboP1Size.Items.Add(tr)
                FormFooting.CboP2Size.Items.Add(tr)
            Next tr


        End If

        ' With the file absent, nothing is added to the lists here; the defaults are only saved,
        ' and the next call loads them.
        If File.Exists("ClassPierSizes.Bin") Then Exit Sub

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
