Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

''' <summary>
''' Stored by type and field names with BinaryFormatter. Renaming breaks loading an existing
''' ClassSlabSizes.Bin.
''' </summary>
<Serializable()> Public Class ClSlabThick
    Friend Slab2 As String
    Friend Slab4 As String
    Friend Slab6 As String
    Friend Slab8 As String

End Class

Public Class ClSlabSize

    'Sets up an instance for ClSlabThick class
    Dim SlabString As New ClSlabThick

    ''' <summary>
    ''' Reads ClassSlabSizes.Bin from the current directory into the three slab thickness
    ''' drop-downs. If the file is absent, it writes the defaults without filling them.
    ''' </summary>
    Public Sub LoadSlabSizes()


        Dim BinReader As BinaryFormatter
        Dim FsRead As FileStream
        Dim BinWriter As BinaryFormatter
        Dim FsWrite As IO.Stream



        Dim aValue() As String

        'The following code reads the SlabString values from the saved BinWriter file "ClassSlabSizes.Bin" 
        If File.Exists("ClassSlabSizes.Bin") = True Then
            FsRead = File.OpenRead("ClassSlabSizes.Bin")
            Try
                BinReader = New BinaryFormatter
                BinReader.Binder = New ClTypeBinder(GetType(ClSlabThick))
                SlabString = DirectCast(BinReader.Deserialize(FsRead), ClSlabThick)
            Finally
                FsRead.Close()
            End Try

            'Clears all of the Items in the setup Combo Boxes
            FormSlab.CboS1Thick.Items.Clear()
            FormSlab.CboS2Thick.Items.Clear()
            FormSlab.CboS3Thick.Items.Clear()

            'Sets up the Array values.
            aValue = New String() {SlabString.Slab2, SlabString.Slab4, SlabString.Slab6, SlabString.Slab8}
            'This cycles through the Array Values and adds the values to each of the combo box in the Setup files.
            For Each s As String In aValue
                FormSlab.CboS1Thick.Items.Add(s)
                FormSlab.CboS2Thick.Items.Add(s)
                FormSlab.CboS3Thick.Items.Add(s)
            Next
        End If


        If File.Exists("ClassSlabSizes.Bin") = True Then

            Exit Sub
        End If
        ' If ClassSlabSizes.Bin does not exist this part of the module is run.

        SlabString.Slab2 = "2"" "
        SlabString.Slab4 = "4"" "
        SlabString.Slab6 = "6"" "
        SlabString.Slab8 = "8"" "


        FsWrite = File.Create("ClassSlabSizes.Bin")
        BinWriter = New BinaryFormatter
        BinWriter.Serialize(FsWrite, SlabString)
        FsWrite.Close()

    End Sub

    ''' <summary>
    ''' Thickness in feet by index, from the default labels: index 0 is 2", so 2 / 12 = 0.1667,
    ''' and index 3 is 8", so 0.6667. Any other index, including -1, returns 0.
    ''' </summary>
    Public Function SlabThick(ByVal sThick As Integer) As Single

        Select Case sThick

            Case 0 : Return 0.166666667
            Case 1 : Return 0.333333333
            Case 2 : Return 0.5
            Case 3 : Return 0.666666667

        End Select


    End Function

    ''' <summary>
    ''' Haunch area in square feet, width times depth from each default label. Index 0, 16" x
    ''' 8", gives 16/12 × 8/12 = 0.8889, and index 8, 24" x 12", gives 2 × 1 = 2. Other indexes
    ''' return 0.
    ''' </summary>
    Public Function HaunchSize(ByVal SelIndex As Integer) As Single

        Select Case SelIndex

            Case 0 : Return 0.888888889
            Case 1 : Return 1.111111111
            Case 2 : Return 1.333333333
            Case 3 : Return 1.111111111
            Case 4 : Return 1.388888889
            Case 5 : Return 1.666666667
            Case 6 : Return 1.333333333
            Case 7 : Return 1.666666667
            Case 8 : Return 2


        End Select


    End Function

End Class
