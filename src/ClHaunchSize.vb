Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

''' <summary>
''' Holds the nine haunch labels. BinaryFormatter stores it by type and field names, so renaming
''' either stops an existing ClassHaunchSizes.Bin from loading.
''' </summary>
<Serializable()> Public Class ClSlabFunctions
    Friend H16x8 As String
    Friend H20x8 As String
    Friend H24x8 As String
    Friend H16x10 As String
    Friend H20x10 As String
    Friend H24x10 As String
    Friend H16x12 As String
    Friend H20x12 As String
    Friend H24x12 As String

End Class


''' <summary>
''' Fills the three slab haunch drop-downs from ClassHaunchSizes.Bin. When that file is missing,
''' it writes the defaults and leaves the drop-downs unfilled on that call.
''' </summary>
Public Class ClHaunchSize

    Dim HaunchString As New ClSlabFunctions

    Public Sub LoadHaunchSizes()

        Dim BinReader As BinaryFormatter
        Dim FsRead As FileStream
        Dim BinWriter As BinaryFormatter
        Dim FsWrite As IO.Stream

        Dim aValue() As String

        'The following code reads the HaunchString values from the saved BinWriter file "ClassHaunchSizes.Bin" 
        If File.Exists("ClassHaunchSizes.Bin") = True Then
            FsRead = File.OpenRead("ClassHaunchSizes.Bin")
            Try
                BinReader = New BinaryFormatter
                BinReader.Binder = New ClTypeBinder(GetType(ClSlabFunctions))
                HaunchString = DirectCast(BinReader.Deserialize(FsRead), ClSlabFunctions)
            Finally
                FsRead.Close()
            End Try

            'Clears all of the Items in the Setup Combo Boxes
            FormSlab.CboS1Haunch.Items.Clear()
            FormSlab.CboS2Haunch.Items.Clear()
            FormSlab.CboS3Haunch.Items.Clear()

            ' Labels run width first within each depth. ClSlabSize.HaunchSize maps the same
            ' positions to areas, so this order must not change.
            aValue = New String() {HaunchString.H16x8, HaunchString.H20x8, HaunchString.H24x8, HaunchString.H16x10, _
                                   HaunchString.H20x10, HaunchString.H24x10, HaunchString.H16x12, HaunchString.H20x12, _
                                   HaunchString.H24x12}

            'This cycles through the Array Values and adds the values to each of the combo box in the Setup file.
            For Each s As String In aValue
                FormSlab.CboS1Haunch.Items.Add(s)
                FormSlab.CboS2Haunch.Items.Add(s)
                FormSlab.CboS3Haunch.Items.Add(s)
            Next
        End If

        ' Returning here keeps an existing file, and any edited labels in it, from being
        ' replaced.
        If File.Exists("ClassHaunchSizes.Bin") = True Then

            Exit Sub
        End If
        ' If ClassHaunchSizes.Bin does not exist this part of the module is run.

        HaunchString.H16x8 = "16"" x 8"" "
        HaunchString.H20x8 = "20"" x 8"" "
        HaunchString.H24x8 = "24"" x 8"" "
        HaunchString.H16x10 = "16"" x 10"" "
        HaunchString.H20x10 = "20"" x 10"" "
        HaunchString.H24x10 = "24"" x 10"" "
        HaunchString.H16x12 = "16"" x 12"" "
        HaunchString.H20x12 = "20"" x 12"" "
        HaunchString.H24x12 = "24"" x 12"" "


        FsWrite = File.Create("ClassHaunchSizes.Bin")
        BinWriter = New BinaryFormatter
        BinWriter.Serialize(FsWrite, HaunchString)
        FsWrite.Close()

    End Sub

End Class
