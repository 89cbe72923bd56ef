' Supplies the 22 wall size labels shared by the nine wall size drop-downs and maps a selected
' index back to numbers for that size. LoadWallSizes reads ClassWallSizes.Bin from the current
' directory and refills the drop-downs in Wsize1 to Wsize22 order. When the file is absent, it
' writes the defaults instead and fills nothing on that call. ActWallSizeConstant,
' NomWallSizeConstant and WallHeight each assume that index i holds the default label Wsize(i+1),
' so the defaults and the three tables must change together.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

''' <summary>
''' Written and read whole by BinaryFormatter, so a saved ClassWallSizes.Bin is tied to these field
''' names.
''' </summary>
<Serializable()> Public Class ClWallSizeString
    Friend Wsize1 As String
    Friend Wsize2 As String
    Friend Wsize3 As String
    Friend Wsize4 As String
    Friend Wsize5 As String
    Friend Wsize6 As String
    Friend Wsize7 As String
    Friend Wsize8 As String
    Friend Wsize9 As String
    Friend Wsize10 As String
    Friend Wsize11 As String
    Friend Wsize12 As String
    Friend Wsize13 As String
    Friend Wsize14 As String
    Friend Wsize15 As String
    Friend Wsize16 As String
    Friend Wsize17 As String
    Friend Wsize18 As String
    Friend Wsize19 As String
    Friend Wsize20 As String
    Friend Wsize21 As String
    Friend Wsize22 As String

End Class


Public Class WallSize

    'Sets up an instance for ClWallSizeString class
    Dim WallSizeString As New ClWallSizeString


    Public Sub LoadWallSizes()

        Dim BinReader As BinaryFormatter
        Dim FsRead As FileStream
        Dim BinWriter As BinaryFormatter
        Dim FsWrite As IO.Stream

        Dim aValue() As String

        'The following code reads the WallSizeString values from the saved BinWriter file "ClassWallSizes.Bin" 
        If File.Exists("ClassWallSizes.Bin") = True Then
            FsRead = File.OpenRead("ClassWallSizes.Bin")
            ' If deserializing fails, the Finally still closes the stream and the exception leaves
            ' the method before any drop-down is cleared.
            Try
                BinReader = New BinaryFormatter
                BinReader.Binder = New ClTypeBinder(GetType(ClWallSizeString))
                ' The binder throws on a file holding any other type, before that type is built
                ' or any drop-down is touched.
                WallSizeString = DirectCast(BinReader.Deserialize(FsRead), ClWallSizeString)
            Finally
                FsRead.Close()
            End Try

            ' Array position becomes drop-down index: Wsize1 is index 0 and Wsize22 is index 21,
            ' the range the three lookup functions cover.
            aValue = New String() {WallSizeString.Wsize1, WallSizeString.Wsize2, WallSizeString.Wsize3, WallSizeString.Wsize4, _
                                   WallSizeString.Wsize5, WallSizeString.Wsize6, WallSizeString.Wsize7, WallSizeString.Wsize8, _
                                   WallSizeString.Wsize9, WallSizeString.Wsize10, WallSizeString.Wsize11, WallSizeString.Wsize12, _
                                   WallSizeString.Wsize13, WallSizeString.Wsize14, WallSizeString.Wsize15, WallSizeString.Wsize16, _
                                   WallSizeString.Wsize17, WallSizeString.Wsize18, WallSizeString.Wsize19, WallSizeString.Wsize20, _
                                   WallSizeString.Wsize21, WallSizeString.Wsize22}


            'Clears all of the Wall Size Combo Boxes
            FormWalls.CboW1Size.Items.Clear()
            FormWalls.CboW2Size.Items.Clear()
            FormWalls.CboW3Size.Items.Clear()
            FormWalls.CboW4Size.Items.Clear()
            FormWalls.CboW5Size.Items.Clear()
            FormWalls.CboW6Size.Items.Clear()
            FormWalls.CboW7Size.Items.Clear()
            FormWalls.CboW8Size.Items.Clear()
            FormWalls.CboWcSize.Items.Clear()

            'This cycles through the Array Values and adds the values to each of the combo box in the Wall
            For Each s As String In aValue
                ' All nine drop-downs were emptied and then get the same list, so a repeated call
                ' leaves each with 22 entries and one index names one size everywhere.
                FormWalls.CboW1Size.Items.Add(s)
                FormWalls.CboW2Size.Items.Add(s)
                FormWalls.CboW3Size.Items.Add(s)
                FormWalls.CboW4Size.Items.Add(s)
                FormWalls.CboW5Size.Items.Add(s)
                FormWalls.CboW6Size.Items.Add(s)
                FormWalls.CboW7Size.Items.Add(s)
                FormWalls.CboW8Size.Items.Add(s)
                FormWalls.CboWcSize.Items.Add(s)

            Next

        End If

        If File.Exists("ClassWallSizes.Bin") = True Then

            ' Reached only when the file was read above, so the defaults below are skipped and the
            ' saved file is not rewritten.
            Exit Sub
        End If
        ' If ClassWallSizes.Bin does not exist this part of the module is run.


        WallSizeString.Wsize1 = "8"" x 2'"
        WallSizeString.Wsize2 = "8"" x 4'"
        WallSizeString.Wsize3 = "8"" x 6'"
        WallSizeString.Wsize4 = "8"" x 8'"
        WallSizeString.Wsize5 = "8"" x 9'"
        WallSizeString.Wsize6 = "8"" x 10'"
        WallSizeString.Wsize7 = "8"" x 12'"
        ' Each default label has a first figure in inches and a second in feet. The second figure
        ' is what WallHeight returns for that index; for example Wsize8, 10" x 4', is index 7 and
        ' gives 4.
        WallSizeString.Wsize8 = "10"" x 4'"
        WallSizeString.Wsize9 = "10"" x 6'"
        WallSizeString.Wsize10 = "10"" x 8'"
        WallSizeString.Wsize11 = "10"" x 9'"
        WallSizeString.Wsize12 = "10"" x 10'"
        WallSizeString.Wsize13 = "10"" x 12'"
        WallSizeString.Wsize14 = "12"" x 4'"
        WallSizeString.Wsize15 = "12"" x 6'"
        WallSizeString.Wsize16 = "12"" x 8'"
        WallSizeString.Wsize17 = "12"" x 9'"
        WallSizeString.Wsize18 = "12"" x 10'"
        WallSizeString.Wsize19 = "12"" x 12'"
        WallSizeString.Wsize20 = "16"" x 2'"
        WallSizeString.Wsize21 = "16"" x 4'"
        WallSizeString.Wsize22 = "16"" x 8'"

        ' Only this path creates the file, so the defaults are written once and later calls show
        ' the file's contents.
        FsWrite = File.Create("ClassWallSizes.Bin")
        BinWriter = New BinaryFormatter
        BinWriter.Serialize(FsWrite, WallSizeString)
        FsWrite.Close()

    End Sub

    ''' <summary>
    ''' Each value equals (first figure − 0.375) / 12 × second figure of the label at that index,
    ''' shown to about four decimals. Index 0, 8" x 2', gives 7.625 / 12 × 2 ≈ 1.2708, and index 13,
    ''' 12" x 4', gives 11.625 / 12 × 4 = 3.875. Indexes above 21 match no case and yield the Single
    ''' default 0.
    ''' </summary>
    Public Function ActWallSizeConstant(ByVal WallSizeIndex As Integer) As Single

        Select Case WallSizeIndex

            ' -1 is what ComboBox.SelectedIndex reports when no item is selected.
            Case -1 ' This will give an item 0 = 0, otherwise 0 is cboW1Size.SelectIndex = 0
                Return 0
            Case 0 : Return 1.2708
            Case 1 : Return 2.5416
            Case 2 : Return 3.813
            Case 3 : Return 5.0833
            Case 4 : Return 5.7188
            Case 5 : Return 6.3542
            Case 6 : Return 7.625
            Case 7 : Return 3.2083
            Case 8 : Return 4.8125
            Case 9 : Return 6.4166
            Case 10 : Return 7.2188
            Case 11 : Return 8.0208
            Case 12 : Return 9.625
            Case 13 : Return 3.875
            Case 14 : Return 5.8125
            Case 15 : Return 7.75
            Case 16 : Return 8.7188
            Case 17 : Return 9.6875
            Case 18 : Return 11.625
            Case 19 : Return 2.6042
            Case 20 : Return 5.2083
            Case 21 : Return 10.4167
        End Select


    End Function

    ''' <summary>
    ''' Each value equals first figure / 12 × second figure of the label at that index. Index 3, 8"
    ''' x 8', gives 8 / 12 × 8 ≈ 5.3333, and index 10, 10" x 9', gives 7.5. With no 0.375 taken off,
    ''' each value exceeds ActWallSizeConstant's at the same index; indexes above 21 give 0.
    ''' </summary>
    Public Function NomWallSizeConstant(ByVal WallSizeIndex As Integer) As Single

        Select Case WallSizeIndex

            Case -1 ' This will give an item 0 = 0, otherwise 0 is cboW1Size.SelectIndex = 0
                Return 0
            Case 0 : Return 1.3333
            Case 1 : Return 2.6666
            Case 2 : Return 4
            Case 3 : Return 5.3333
            Case 4 : Return 6
            Case 5 : Return 6.6666
            Case 6 : Return 8
            Case 7 : Return 3.3333
            Case 8 : Return 5
            Case 9 : Return 6.6666
            Case 10 : Return 7.5
            Case 11 : Return 8.3333
            Case 12 : Return 10
            Case 13 : Return 4
            Case 14 : Return 6
            Case 15 : Return 8
            Case 16 : Return 9
            Case 17 : Return 10
            Case 18 : Return 12
            Case 19 : Return 2.6666
            Case 20 : Return 5.3333
            Case 21 : Return 10.6666
        End Select

    End Function

    ''' <summary>
    ''' Returns the label's second figure as whole feet; for example index 19, 16" x 2', gives 2.
    ''' The value -1 and indexes above 21 give 0.
    ''' </summary>
    Public Function WallHeight(ByVal WallSizeIndex As Integer) As Integer

        Select Case WallSizeIndex

            Case -1 ' This will give an item 0 = 0, otherwise 0 is cboW1Size.SelectIndex = 0
                Return 0
            Case 0 : Return 2
            Case 1 : Return 4
            Case 2 : Return 6
            Case 3 : Return 8
            Case 4 : Return 9
            Case 5 : Return 10
            Case 6 : Return 12
            Case 7 : Return 4
            Case 8 : Return 6
            Case 9 : Return 8
            Case 10 : Return 9
            Case 11 : Return 10
            Case 12 : Return 12
            Case 13 : Return 4
            Case 14 : Return 6
            Case 15 : Return 8
            Case 16 : Return 9
            Case 17 : Return 10
            Case 18 : Return 12
            Case 19 : Return 2
            Case 20 : Return 4
            Case 21 : Return 8
        End Select

    End Function

End Class
