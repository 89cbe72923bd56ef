Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

''' <summary>
''' Stored by BinaryFormatter under these type and field names. Renaming stops an existing
''' ClassPilSizes.Bin from loading.
''' </summary>
<Serializable()> Public Class ClPilSizes
    Friend pilSize1 As String
    Friend pilSize2 As String
    Friend pilSize3 As String
    Friend pilSize4 As String
    Friend pilSize5 As String
    Friend pilSize6 As String
    Friend pilSize7 As String

End Class

''' <summary>
''' Fills the three pilaster size drop-downs on the wall form from ClassPilSizes.Bin. When that
''' file is missing, it writes seven default labels.
''' </summary>
Public Class ClPilCboSize

    Dim PilSizes As New ClPilSizes

    ''' <summary>
    ''' The file name is relative to the current directory. On the call that writes the
    ''' defaults, the drop-downs receive nothing.
    ''' </summary>
    Public Sub LoadPilSizes()

        Dim BinReader As BinaryFormatter
        Dim FsRead As FileStream
        Dim BinWriter As BinaryFormatter
        Dim FsWrite As IO.Stream

        Dim aValue() As String

        'The following code reads the PilSizes values from the saved BinWriter file "ClassPilSizes.Bin" 
        If File.Exists("ClassPilSizes.Bin") = True Then
            FsRead = File.OpenRead("ClassPilSizes.Bin")
            Try
                BinReader = New BinaryFormatter
                BinReader.Binder = New ClTypeBinder(GetType(ClPilSizes))
                PilSizes = DirectCast(BinReader.Deserialize(FsRead), ClPilSizes)
            Finally
                FsRead.Close()
            End Try


            ' The array order sets each item's index in the drop-downs, with pilSize1 at index
            ' 0.
            aValue = New String() {PilSizes.pilSize1, PilSizes.pilSize2, PilSizes.pilSize3, PilSizes.pilSize4, _
                                   PilSizes.pilSize5, PilSizes.pilSize6, PilSizes.pilSize7}


            'This cycles through the Array Values and adds the values to each of the combo box in the Wall
            For Each s As String In aValue
                FormWalls.CboPil1Size.Items.Add(s)
                FormWalls.CboPil2Size.Items.Add(s)
                FormWalls.CboPil3Size.Items.Add(s)


            Next

        End If

        ' Returning keeps an existing file, and any labels edited in it, from being replaced
        ' by the defaults.
        If File.Exists("ClassPilSizes.Bin") = True Then

            Exit Sub
        End If
        ' If ClassPilSizes.Bin does not exist this part of the module is run.


        PilSizes.pilSize1 = "4"" x 16"" x 4'"
        PilSizes.pilSize2 = "4"" x 16"" x 6'"
        PilSizes.pilSize3 = "4"" x 16"" x 8'"
        PilSizes.pilSize4 = "4"" x 16"" x 9'"
        PilSizes.pilSize5 = "4"" x 16"" x 10'"
        PilSizes.pilSize6 = "4"" x 16"" x 12'"
        PilSizes.pilSize7 = "4"" x 16"" x 16'"

        FsWrite = File.Create("ClassPilSizes.Bin")
        BinWriter = New BinaryFormatter
        BinWriter.Serialize(FsWrite, PilSizes)
        FsWrite.Close()

    End Sub

    ''' <summary>
    ''' Height in feet from each default label, e.g. index 2, 4" x 16" x 8', gives 8. Other indexes
    ''' return 0.
    ''' </summary>
    Public Function PilasterHeight(ByVal PilSizeIndex As Integer) As Integer
        Select Case PilSizeIndex
            Case 0 : Return 4
            Case 1 : Return 6
            Case 2 : Return 8
            Case 3 : Return 9
            Case 4 : Return 10
            Case 5 : Return 12
            Case 6 : Return 16
        End Select
    End Function

End Class
