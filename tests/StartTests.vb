''' <summary>
''' Follows the program from an empty folder and registry. The first start marks FirstRun, writes
''' eight Class*.Bin size lists and leaves the combo boxes empty; the second start reads the files
''' back into the size lists. Also checks that each list loader refuses a file holding another
''' serialized type.
''' </summary>
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub FirstStartWritesListsAndNextStartFillsThem()
        FreshFolder()
        Dim Main As FrmMain = Start()
        OnUi(Sub()
                 Assert.Equal(DateTime.Today.ToShortDateString, Main.LblDate.Text)
                 Assert.True(Main.FirstRun)
                 Assert.Empty(FormFooting.CboF1Size.Items)
             End Sub)
        Assert.Equal("True", Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\PouredConcrete", "FirstRun", Nothing))
        ' PrefSet is written "False" on the first start, and BtnSave is what sets it "True".
        Assert.Equal("False", Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\PouredConcrete", "PrefSet", Nothing))
        Assert.Equal(8, Directory.GetFiles(".", "Class*.Bin").Length)

        Main = Start()
        OnUi(Sub()
                 Assert.False(Main.FirstRun)
                 ' These counts and the first entry come from the files written on the first
                 ' start.
                 Assert.Equal(20, FormFooting.CboF1Size.Items.Count)
                 Assert.Equal("16""x8""", FormFooting.CboF1Size.Items(0))
                 Assert.Equal(20, FormFooting.CboF2Size.Items.Count)
                 Assert.Equal(6, FormFooting.CboP1Size.Items.Count)
                 Assert.Equal(6, FormFooting.CboP2Size.Items.Count)
                 Assert.Equal(6, FormFooting.CboF1BarSize.Items.Count)
                 Assert.Equal(18, FormFooting.CboF1Dowel.Items.Count)
                 Assert.Equal(22, FormWalls.CboW8Size.Items.Count)
                 Assert.Equal(7, FormWalls.CboPil1Size.Items.Count)
                 Assert.Equal(9, FormSlab.CboS1Haunch.Items.Count)
                 Assert.Equal(4, FormSlab.CboS3Thick.Items.Count)
                 ' The lite check: Backup, Restore and Reports stay disabled and Activate hidden.
                 Assert.False(Main.BackupDatabaseToolStripMenuItem.Enabled)
                 Assert.False(Main.RestoreDatabaseToolStripMenuItem.Enabled)
                 Assert.False(Main.ReportsToolStripMenuItem.Enabled)
                 ' Available is checked because Visible reads False whenever the item's form is
                 ' not shown, while Available reports the item's own setting.
                 Assert.False(Main.ActivateToolStripMenuItem.Available)
             End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub SizeListHoldingAnotherTypeIsRefusedUnbuilt()
        StartTwice()
        Dim Loaders As New Dictionary(Of String, Action) From {
            {"ClassReBarSpacing.Bin", AddressOf BarSpacing.LoadReBarSpacing},
            {"ClassReBarSizes.Bin", AddressOf ReBarSize.LoadBarSizes},
            {"ClassWallSizes.Bin", AddressOf WallLoadControls.LoadWallSizes},
            {"ClassPilSizes.Bin", AddressOf PilasterSizes.LoadPilSizes},
            {"ClassHaunchSizes.Bin", AddressOf HaunchSize.LoadHaunchSizes},
            {"ClassSlabSizes.Bin", AddressOf SlabSize.LoadSlabSizes}}
        For Each Loader As KeyValuePair(Of String, Action) In Loaders
            ' Each file is overwritten with a BinaryFormatter-serialized Version, a type no size
            ' list holds, and its loader is then run on the UI thread.
            Using Stream As FileStream = File.Create(Loader.Key)
                Dim Writer As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
                Writer.Serialize(Stream, New Version(1, 2))
            End Using
            ' The binder throws before a Version is built; a cast after it would throw InvalidCastException.
            OnUi(Sub() Assert.Throws(Of Runtime.Serialization.SerializationException)(Loader.Value))
        Next
    End Sub

End Class
