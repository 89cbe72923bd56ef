' Loads the footing size labels from a binary file into the two footing size combo boxes on
' FormFooting, or writes a file holding the default labels when none exists. The file is read
' through ClTypeBinder, so only a ClFootingSizeString can come back. The list order must match the
' indexes in ClFootingMath.
Imports System
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Public Class ClFtgLoadControls


    Dim FootingSizeString As New ClFootingSizeString
    Public Sub LoadFtgSizes()

        ' The relative file name is resolved against the current working directory, not the
        ' program's folder.
        If File.Exists("ClassFootingSizes.Bin") Then
            Dim myStream As Stream
            Dim binFtg As System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            myStream = File.OpenRead("ClassFootingSizes.Bin")
            Try
                binFtg = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                binFtg.Binder = New ClTypeBinder(GetType(ClFootingSizeString))
                FootingSizeString = CType(binFtg.Deserialize(myStream), ClFootingSizeString)
            Finally
                myStream.Close()
            End Try

            ' Array order Size0 to Size19 becomes combo box order, so position n lines up with
            ' index n in FtgConst and FtgWidth.
            Dim FtgArr() As String = {FootingSizeString.Size0, FootingSizeString.Size1, FootingSizeString.Size2, _
                                      FootingSizeString.Size3, FootingSizeString.Size4, FootingSizeString.Size5, _
                                      FootingSizeString.Size6, FootingSizeString.Size7, FootingSizeString.Size8, _
                                      FootingSizeString.Size9, FootingSizeString.Size10, FootingSizeString.Size11, _
                                      FootingSizeString.Size12, FootingSizeString.Size13, FootingSizeString.Size14, _
                                      FootingSizeString.Size15, FootingSizeString.Size16, FootingSizeString.Size17, _
                                      FootingSizeString.Size18, FootingSizeString.Size19}

            ' Clearing first keeps a second call from adding the list twice.
            FormFooting.CboF1Size.Items.Clear()
            FormFooting.CboF2Size.Items.Clear()
            Dim tr As String
            For Each tr In FtgArr
                FormFooting.CboF1Size.Items.Add(tr)
                FormFooting.CboF2Size.Items.Add(tr)
            Next

        End If

        ' With the file present, this exits after the lists were filled; otherwise the defaults
        ' below are only written to disk in this call.
        If File.Exists("ClassFootingSizes.Bin") Then Exit Sub

        FootingSizeString.Size0 = "16""x8"""
        FootingSizeString.Size1 = "16""x10"""
        FootingSizeString.Size2 = "16""x12"""
        FootingSizeString.Size3 = "16""x14"""
        FootingSizeString.Size4 = "20""x8"""
        FootingSizeString.Size5 = "20""x10"""
        FootingSizeString.Size6 = "20""x12"""
        FootingSizeString.Size7 = "24""x8"""
        FootingSizeString.Size8 = "24""x10"""
        FootingSizeString.Size9 = "24""x12"""
        FootingSizeString.Size10 = "28""x8"""
        FootingSizeString.Size11 = "28""x10"""
        FootingSizeString.Size12 = "28""x12"""
        FootingSizeString.Size13 = "28""x14"""
        FootingSizeString.Size14 = "30""x10"""
        FootingSizeString.Size15 = "30""x12"""
        FootingSizeString.Size16 = "30""x14"""
        FootingSizeString.Size17 = "36""x12"""
        FootingSizeString.Size18 = "36""x14"""
        FootingSizeString.Size19 = "40""x12"""

        Dim FtgStream As Stream
        FtgStream = File.Create("ClassFootingSizes.Bin")
        Dim binFtgWrite As New Runtime.Serialization.Formatters.Binary.BinaryFormatter

        binFtgWrite.Serialize(FtgStream, FootingSizeString)
        FtgStream.Close()

    End Sub
End Class
