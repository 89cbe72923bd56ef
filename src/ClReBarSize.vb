Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

''' <summary>
''' Fills every bar size drop-down on the footing, wall and slab forms from ClassReBarSizes.Bin.
''' When that file is missing, it writes the default labels instead.
''' </summary>
Public Class ClReBarSize
    ' sets up an Instance of the ClReBarSizeString class
    Dim BarSizesString As New ClReBarSizeString

    ''' <summary>
    ''' The relative file name resolves against the current working directory. On the call that
    ''' creates the file, the drop-downs are left as they were. They fill only on a later call,
    ''' when the file exists.
    ''' </summary>
    Public Sub LoadBarSizes()

        Dim BinReader As BinaryFormatter
        Dim FsRead As FileStream
        Dim BinWriter As BinaryFormatter
        Dim FsWrite As IO.Stream

        Dim aValue() As String


        'The following code reads the BarSizesString values from the saved BinWriter file "ClassReBarSizes.Bin" 
        If File.Exists("ClassReBarSizes.Bin") = True Then
            FsRead = File.OpenRead("ClassReBarSizes.Bin")
            Try
                BinReader = New BinaryFormatter
                BinReader.Binder = New ClTypeBinder(GetType(ClReBarSizeString))
                ' The file must hold a ClReBarSizeString. The binder throws on any other stored type.
                BarSizesString = DirectCast(BinReader.Deserialize(FsRead), ClReBarSizeString)
            Finally
                FsRead.Close()
            End Try

            'Clears all of the Items in the Bar Size Combo Boxes
            FormFooting.CboF1BarSize.Items.Clear()
            FormFooting.CboF2BarSize.Items.Clear()
            FormWalls.CboW1BarSize.Items.Clear()
            FormWalls.CboW2BarSize.Items.Clear()
            FormWalls.CboW3BarSize.Items.Clear()
            FormWalls.CboW4BarSize.Items.Clear()
            FormWalls.CboW5BarSize.Items.Clear()
            FormWalls.CboW6BarSize.Items.Clear()
            FormWalls.CboW7BarSize.Items.Clear()
            FormWalls.CboW8BarSize.Items.Clear()
            FormWalls.CboWcBarSize.Items.Clear()
            FormWalls.CboPil1BarSize.Items.Clear()
            FormWalls.CboPil2BarSize.Items.Clear()
            FormWalls.CboPil3BarSize.Items.Clear()
            FormSlab.CboS1BarSize.Items.Clear()
            FormSlab.CboS2BarSize.Items.Clear()
            FormSlab.CboS3BarSize.Items.Clear()

            ' Item order follows this array, #3 first, so index 0 is the first label. Keep the
            ' order when labels are edited in the file.
            aValue = New String() {BarSizesString.Bar3, BarSizesString.Bar4, BarSizesString.Bar5, BarSizesString.Bar6, _
                                   BarSizesString.Bar7, BarSizesString.Bar8}
            'This cycles through the Array Values and adds the values to each of the Bar Size combo boxes.
            For Each s As String In aValue
                FormFooting.CboF1BarSize.Items.Add(s)
                FormFooting.CboF2BarSize.Items.Add(s)
                FormWalls.CboW1BarSize.Items.Add(s)
                FormWalls.CboW2BarSize.Items.Add(s)
                FormWalls.CboW3BarSize.Items.Add(s)
                FormWalls.CboW4BarSize.Items.Add(s)
                FormWalls.CboW5BarSize.Items.Add(s)
                FormWalls.CboW6BarSize.Items.Add(s)
                FormWalls.CboW7BarSize.Items.Add(s)
                FormWalls.CboW8BarSize.Items.Add(s)
                FormWalls.CboWcBarSize.Items.Add(s)
                FormWalls.CboPil1BarSize.Items.Add(s)
                FormWalls.CboPil2BarSize.Items.Add(s)
                FormWalls.CboPil3BarSize.Items.Add(s)
                FormSlab.CboS1BarSize.Items.Add(s)
                FormSlab.CboS2BarSize.Items.Add(s)
                FormSlab.CboS3BarSize.Items.Add(s)
            Next
        End If

        ' An existing file means the lists came from it. Returning here keeps its labels from
        ' being overwritten by the defaults.
        If File.Exists("ClassReBarSizes.Bin") = True Then

            Exit Sub
        End If
        ' If ClassReBarSizes.Bin does not exist this part of the module is run.

        BarSizesString.Bar3 = "#3  Re-Bar"
        BarSizesString.Bar4 = "#4  Re-Bar"
        BarSizesString.Bar5 = "#5  Re-Bar"
        BarSizesString.Bar6 = "#6  Re-Bar"
        BarSizesString.Bar7 = "#7  Re-Bar"
        BarSizesString.Bar8 = "#8  Re-Bar"

        ' File.Create replaces any file of that name. It is reached only when none existed.
        FsWrite = File.Create("ClassReBarSizes.Bin")
        BinWriter = New BinaryFormatter
        BinWriter.Serialize(FsWrite, BarSizesString)
        FsWrite.Close()

    End Sub
End Class
