Imports System
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Public Class ClFtgLoadControls


    Dim FootingSizeString As New ClFootingSizeString
    ''' <summary>
    ''' Reads the saved sizes into both footing lists, or on first run writes the twenty defaults.
    ''' File paths are relative to the working directory.
    ''' </summary>
    Public Sub LoadFtgSizes()

        If File.Exists("ClassFootingSizes.Bin") Then
            Dim myStream As Stream
            Dim binFtg As System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            myStream = File.OpenRead("ClassFootingSizes.Bin")
            Try
                binFtg = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                ' The binder rejects any stored type other than ClFootingSizeString, so moving or
                ' renaming that class makes existing files unreadable.
                binFtg.Binder = New ClTypeBinder(GetType(ClFootingSizeString))
                FootingSizeString = CType(binFtg.Deserialize(myStream), ClFootingSizeString)
            Finally
                myStream.Close()
            End Try

            Dim Size0 As String = FootingSizeString.Size0
            Dim Size1 As String = FootingSizeString.Size1
            Dim Size2 As String = FootingSizeString.Size2
            Dim Size3 As String = FootingSizeString.Size3
            Dim Size4 As String = FootingSizeString.Size4
            Dim Size5 As String = FootingSizeString.Size5
            Dim Size6 As String = FootingSizeString.Size6
            Dim Size7 As String = FootingSizeString.Size7
            Dim Size8 As String = FootingSizeString.Size8
            Dim Size9 As String = FootingSizeString.Size9
            Dim Size10 As String = FootingSizeString.Size10
            Dim Size11 As String = FootingSizeString.Size11
            Dim Size12 As String = FootingSizeString.Size12
            Dim Size13 As String = FootingSizeString.Size13
            Dim Size14 As String = FootingSizeString.Size14
            Dim Size15 As String = FootingSizeString.Size15
            Dim Size16 As String = FootingSizeString.Size16
            Dim Size17 As String = FootingSizeString.Size17
            Dim Size18 As String = FootingSizeString.Size18
            Dim Size19 As String = FootingSizeString.Size19

            Dim FtgArr() As String = {Size0, Size1, Size2, Size3, Size4, Size5, Size6, Size7, Size8, Size9, Size10, Size11, _
                                      Size12, Size13, Size14, Size15, Size16, Size17, Size18, Size19}

            ' Clearing first keeps repeated calls from adding the sizes twice.
            FormFooting.CboF1Size.Items.Clear()
            FormFooting.CboF2Size.Items.Clear()
            Dim tr As String
            ' Both lists get the same order, so a selected index maps straight to FtgConst and
            ' FtgWidth.
            For Each tr In FtgArr
                FormFooting.CboF1Size.Items.Add(tr)
                FormFooting.CboF2Size.Items.Add(tr)
            Next

        End If

        ' Defaults are written only when no file exists; that first run writes the file but leaves
        ' the lists empty until the next call.
        If File.Exists("ClassFootingSizes.Bin") Then Exit Sub

        ' Each entry is width by depth in inches; keep this order in step with the cases in
        ' ClFootingMath.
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
