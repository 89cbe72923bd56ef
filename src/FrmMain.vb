Public Class FrmMain

    ''' <summary>
    ''' True only when the FirstRun registry value was absent at this load.
    ''' </summary>
    Public FirstRun As Boolean

    ''' <summary>
    ''' Wires the child forms into this MDI parent, fills their lists, handles the first-run
    ''' registry values, then reads settings.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Sets some big daddy variables
        MainForm = Me
        'Start up the invisible stuff
        FormFooting = FrmFooting
        ' Each child form gets this window as its MDI parent before it is first shown.
        FormFooting.MdiParent = Me
        FormWalls = FrmWalls
        FormWalls.MdiParent = Me
        FormDiag = FrmDiagonalCalc
        FormDiag.MdiParent = Me
        FormSlab = FrmSlabs
        FormSlab.MdiParent = Me
        FormTotals = FrmTotals
        FormTotals.MdiParent = Me
        FormPrefs = FrmPrefs
        FormPrefs.MdiParent = Me
        ' Showing and then hiding the preferences form makes its Load run now without leaving it
        ' on screen.
        FormPrefs.Show()
        FormPrefs.Hide()
        'Adding data to controls
        FtgLoadControls.LoadFtgSizes()
        PierCboFiller.LoadPierSizes()
        BarSpacing.LoadReBarSpacing()
        PierCboFiller.LoadPierSizes()
        ReBarSize.LoadBarSizes()
        WallLoadControls.LoadWallSizes()
        PilasterSizes.LoadPilSizes()
        HaunchSize.LoadHaunchSizes()
        SlabSize.LoadSlabSizes()
        'Populates labels on Main Form
        LblDate.Text = DateTime.Today.ToShortDateString
        LblDate.ForeColor = Color.Coral

        'Reading the registery to set values that are placed with my installer
        'We check for a entry with a true value so that we can set our settings if this is the first time
        'running the program on a new install
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\PouredConcrete", "FirstRun", Nothing) Is Nothing Then
            'We have a issue, values are not available so we create a sub key and set it true
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\PouredConcrete")
            ' The first run writes FirstRun as True and PrefSet as False, so calculating is
            ' blocked until preferences are confirmed.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\PouredConcrete", "FirstRun", True)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\PouredConcrete", "PrefSet", False)
            My.Computer.Registry.CurrentUser.Close()
            FirstRun = True
        Else
            'The value is not nothing so we set it to false and move on
            FirstRun = False
            Try
                ' Only whether FirstRun exists matters here, not its value, so rewriting it as
                ' False on every later start is harmless.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\PouredConcrete", "FirstRun", False)
                My.Computer.Registry.CurrentUser.Close()
            Catch ex As Exception
                'Had some issues with registry on a reg box issue fix
                MessageBox.Show("Missing Registry Values, " & vbCrLf & "Try restarting the program or reinstalling the software", _
                                "Reg Error", MessageBoxButtons.OK)

                Me.Close()
            End Try
        End If

        'Running the settings sub to read the db values
        Setting09.ReadSettings()
        LiteVersionDisablers()
        ' The Activate item is always hidden after load.
        ActivateToolStripMenuItem.Visible = False


    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'Closes the program
        Me.Close()
    End Sub

    Private Sub TSBfooting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBfooting.Click
        FormFooting.Show()
        FormFooting.BringToFront()
    End Sub

    Private Sub TSBclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBclear.Click
        'Clears all fields

        ' Display message to verify action
        Dim Response As DialogResult
        Response = MessageBox.Show("Are you sure? " & vbCrLf & "Clear all fields?", "Clear Fields?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If Response = DialogResult.Yes Then
            FormFooting.ClearFields()
            FormWalls.ClearControls()
            FormSlab.ClearControls()
            FormTotals.ClearFields()
        End If

    End Sub

    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click
        FormPrefs.Show()
        FormPrefs.BringToFront()
    End Sub

    Private Sub TSBcalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBcalculate.Click, CalculateToolStripMenuItem.Click
        Dim Prefset As Boolean
        'Execute all forms calculations
        Prefset = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\PouredConcrete", "PrefSet", False)

        ' Nothing is calculated until PrefSet is True; the preferences form is shown and focused
        ' instead.
        If Prefset = False Then
            FormPrefs.Show()
            MessageBox.Show("Please verify these preferences before calculating", "Preference settings", MessageBoxButtons.OK)
            FormPrefs.Focus()
            Exit Sub
        End If
        ' Footing, walls and slabs are calculated first, and the totals display runs last.
        FormFooting.CalcFooting()
        FormWalls.WallsCalculate()
        FormSlab.SlabsCalculate()
        FormTotals.TotalDisplay()

    End Sub

    Private Sub ReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.Click
        'Report generator
        FrmReports.MdiParent = Me
        FrmReports.Show()
    End Sub

    Private Sub TSBWalls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBWalls.Click
        FormWalls.Show()
        FormWalls.BringToFront()
    End Sub

    Private Sub DiagonalCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagonalCalculatorToolStripMenuItem.Click
        FormDiag.Show()
        FormDiag.BringToFront()
    End Sub

    Private Sub TSBslabs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBslabs.Click
        FormSlab.Show()
        FormSlab.BringToFront()
    End Sub

    Private Sub OnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnToolStripMenuItem.Click
        ' On and Off both check on click, so the other item is unchecked here to keep only one
        ' checked.
        OffToolStripMenuItem.Checked = False
        Setting09.WriteSettings()
        FormFooting.ToolTip1.Active = True
        FormWalls.ToolTip1.Active = True
        FormSlab.ToolTip1.Active = True
        FormTotals.ToolTip1.Active = True
    End Sub

    Private Sub OffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffToolStripMenuItem.Click
        ' Unchecks On so that only one of the two stays checked.
        OnToolStripMenuItem.Checked = False
        Setting09.WriteSettings()
        FormFooting.ToolTip1.Active = False
        FormWalls.ToolTip1.Active = False
        FormSlab.ToolTip1.Active = False
        FormTotals.ToolTip1.Active = False
    End Sub

    Private Sub ActivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateToolStripMenuItem.Click
        ' A new instance is made on each click, so repeated clicks open more windows.
        Dim FrmActivate As New FrmActivate
        FrmActivate.MdiParent = Me
        FrmActivate.Show()

    End Sub
    'Lite Disabler
    Private Sub LiteVersionDisablers()
        'Disable items on the menu which should be locked out
        BackupDatabaseToolStripMenuItem.Enabled = False
        RestoreDatabaseToolStripMenuItem.Enabled = False
        ReportsToolStripMenuItem.Enabled = False

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim FrmAbout As New FrmAbout
        FrmAbout.MdiParent = Me
        FrmAbout.Show()
    End Sub

    Private Sub TSBtotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtotals.Click
        FormTotals.Show()
        ' The totals form is docked to the right edge each time it is shown.
        FormTotals.Dock = DockStyle.Right

    End Sub
End Class
