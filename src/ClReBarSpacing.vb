' Supplies one list of rebar spacing labels to the footing dowel, footing cross-spacing and wall
' vertical-bar drop-downs, and turns a chosen index back into a number. LoadReBarSpacing reads
' ClassReBarSpacing.Bin from the current directory and fills the drop-downs from it. If the file
' is missing, it writes the default labels instead and fills nothing on that call.
' BarSpacingFunction depends on the label order that LoadReBarSpacing sets, so the two must change
' together.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

''' <summary>
''' Written and read whole by BinaryFormatter, so a saved file is tied to these field names.
''' Drop-down order comes from the array built in LoadReBarSpacing, not from this declaration order.
''' </summary>
<Serializable()> Public Class ClReBarSpacingStrings
    Friend NoDowels As String
    Friend iSix As String
    Friend iEight As String
    Friend iTwelve As String
    Friend f16 As String
    Friend f2 As String
    Friend f26 As String
    Friend f3 As String
    Friend f36 As String
    Friend f4 As String
    Friend f46 As String
    Friend f5 As String
    Friend f56 As String
    Friend f6 As String
    Friend f66 As String
    Friend f7 As String
    Friend f76 As String
    Friend f8 As String

End Class

Public Class ClBarSpacing
    'Sets up instance of the ClReBarSpacingStrings Class
    Dim BarSpacingStrings As New ClReBarSpacingStrings

    Public Sub LoadReBarSpacing()

        Dim BinReader As BinaryFormatter
        Dim FsRead As FileStream
        Dim BinWriter As BinaryFormatter
        Dim FsWrite As IO.Stream

        Dim aValue() As String


        'The following code reads the BarSpacingStrings values from the saved BinWriter file "ClassReBarSpacing.Bin" 
        If File.Exists("ClassReBarSpacing.Bin") = True Then
            FsRead = File.OpenRead("ClassReBarSpacing.Bin")
            ' If deserializing fails, the Finally still closes the stream and the exception leaves
            ' the method before any drop-down is cleared.
            Try
                BinReader = New BinaryFormatter
                BinReader.Binder = New ClTypeBinder(GetType(ClReBarSpacingStrings))
                ' The file must hold a ClReBarSpacingStrings. The binder throws on any other
                ' stored type.
                BarSpacingStrings = DirectCast(BinReader.Deserialize(FsRead), ClReBarSpacingStrings)
            Finally
                FsRead.Close()
            End Try

            'Clears all of the Items in the Spacing Combo Boxes
            FormFooting.CboF1Dowel.Items.Clear()
            FormFooting.CboF1CrossSpace.Items.Clear()
            FormFooting.CboF2Dowel.Items.Clear()
            FormFooting.CboF2CrossSpace.Items.Clear()
            FormWalls.CboW1VBar.Items.Clear()
            FormWalls.CboW2VBar.Items.Clear()
            FormWalls.CboW3VBar.Items.Clear()
            FormWalls.CboW4VBar.Items.Clear()
            FormWalls.CboW5VBar.Items.Clear()
            FormWalls.CboW6VBar.Items.Clear()
            FormWalls.CboW7VBar.Items.Clear()
            FormWalls.CboW8VBar.Items.Clear()
            FormWalls.CboWcVBar.Items.Clear()

            ' Array position becomes drop-down index: NoDowels is 0, iSix is 1, and so on to f8 at
            ' 17, which are the indexes BarSpacingFunction maps. Because every list was emptied
            ' first, a repeated call leaves each with exactly these 18 entries.
            aValue = New String() {BarSpacingStrings.NoDowels, BarSpacingStrings.iSix, BarSpacingStrings.iEight, _
                                   BarSpacingStrings.iTwelve, BarSpacingStrings.f16, BarSpacingStrings.f2, BarSpacingStrings.f26, _
                                   BarSpacingStrings.f3, BarSpacingStrings.f36, BarSpacingStrings.f4, BarSpacingStrings.f46, _
                                   BarSpacingStrings.f5, BarSpacingStrings.f56, BarSpacingStrings.f6, BarSpacingStrings.f66, _
                                   BarSpacingStrings.f7, BarSpacingStrings.f76, BarSpacingStrings.f8}

            'This cycles through the Array Values and adds the values to each of the Spacing combo boxes.
            For Each s As String In aValue
                ' All thirteen drop-downs get the same list, so one index means one spacing in
                ' each. A field read back as Nothing makes Items.Add throw partway through the
                ' loop.
                FormFooting.CboF1Dowel.Items.Add(s)
                FormFooting.CboF1CrossSpace.Items.Add(s)
                FormFooting.CboF2Dowel.Items.Add(s)
                FormFooting.CboF2CrossSpace.Items.Add(s)
                FormWalls.CboW1VBar.Items.Add(s)
                FormWalls.CboW2VBar.Items.Add(s)
                FormWalls.CboW3VBar.Items.Add(s)
                FormWalls.CboW4VBar.Items.Add(s)
                FormWalls.CboW5VBar.Items.Add(s)
                FormWalls.CboW6VBar.Items.Add(s)
                FormWalls.CboW7VBar.Items.Add(s)
                FormWalls.CboW8VBar.Items.Add(s)
                FormWalls.CboWcVBar.Items.Add(s)

            Next
        End If

        'Creation time of the ClassReBarSpacing.Bin file
        If File.Exists("ClassReBarSpacing.Bin") = True Then
            Dim dt As DateTime = File.GetCreationTime("C:\Program Files\Poured Concrete\Poured Concrete 09\ClassReBarSpacing.bin")

            ' Reached only after the file was read above, so the defaults below are skipped and
            ' the file is not rewritten.
            Exit Sub

        End If
        ' If ClassReBarSpacing.Bin does not exist this part of the module is run.

        BarSpacingStrings.NoDowels = "No Dowels"
        ' Defaults follow the same order as the read branch's array, so their values line up with
        ' BarSpacingFunction; for example f16, 1'-6" OC, is index 4 and returns 1.5.
        BarSpacingStrings.iSix = "6""  OC"
        BarSpacingStrings.iEight = "8""  OC"
        BarSpacingStrings.iTwelve = "12""  OC"
        BarSpacingStrings.f16 = "1'-6""  OC"
        BarSpacingStrings.f2 = "2'-0""  OC"
        BarSpacingStrings.f26 = "2'-6""  OC"
        BarSpacingStrings.f3 = "3'-0""  OC"
        BarSpacingStrings.f36 = "3'-6""  OC"
        BarSpacingStrings.f4 = "4'-0""  OC"
        BarSpacingStrings.f46 = "4'-6""  OC"
        BarSpacingStrings.f5 = "5'-0""  OC"
        BarSpacingStrings.f56 = "5'-6""  OC"
        BarSpacingStrings.f6 = "6'-0""  OC"
        BarSpacingStrings.f66 = "6'-6""  OC"
        BarSpacingStrings.f7 = "7'-0""  OC"
        BarSpacingStrings.f76 = "7'-6""  OC"
        BarSpacingStrings.f8 = "8'-0""  OC"

        FsWrite = File.Create("ClassReBarSpacing.Bin")
        BinWriter = New BinaryFormatter
        BinWriter.Serialize(FsWrite, BarSpacingStrings)
        FsWrite.Close()

    End Sub

    ''' <summary>
    ''' Turns a spacing index into feet according to its label: index 1, 6" OC, gives 0.5 and index
    ''' 17, 8'-0" OC, gives 8. Index 0 (No Dowels) and any index outside 1 to 17, such as the -1 of
    ''' an empty selection, match no case, so the function ends without Return and yields the Single
    ''' default 0.
    ''' </summary>
    Public Function BarSpacingFunction(ByVal SelectedIndex As Integer) As Single

        Select Case SelectedIndex

            Case 1 : Return 0.5
            Case 2 : Return 0.66
            Case 3 : Return 1
            Case 4 : Return 1.5
            Case 5 : Return 2
            Case 6 : Return 2.5
            Case 7 : Return 3
            Case 8 : Return 3.5
            Case 9 : Return 4
            Case 10 : Return 4.5
            Case 11 : Return 5
            Case 12 : Return 5.5
            Case 13 : Return 6
            Case 14 : Return 6.5
            Case 15 : Return 7
            Case 16 : Return 7.5
            Case 17 : Return 8

        End Select


    End Function

End Class
