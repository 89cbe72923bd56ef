' Keeps program settings and a usage count, storing them in a binary settings file and the
' per-user registry. ReadSettings copies the stored record into the public fields and sets
' MainForm's menu items from them. CalcUsage decrements the registry count and then calls
' WriteSettings, which rebuilds the record from those fields and the menu state.
Imports System
Imports System.IO
Imports Microsoft.VisualBasic


Public Class ProgramActivation
    Public IDate As String
    Public Usage As Integer
    Public ToolTip As Boolean
    Public Activated As Boolean
    Public Var1 As Integer

    Dim pSettings As New ClProgSetting

    Public Sub ReadSettings()

        If File.Exists("ClAct.Bin") Then
            Dim myStream As Stream
            Dim binAct As System.Runtime.Serialization.Formatters.Binary.BinaryFormatter

            myStream = File.OpenRead("ClAct.Bin")
            binAct = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            binAct.Binder = New ClTypeBinder(GetType(ClProgSetting))
            pSettings = CType(binAct.Deserialize(myStream), ClProgSetting)

            myStream.Close()

            IDate = pSettings.InstallDate
            Usage = pSettings.ProgUsage
            ToolTip = pSettings.bToolTip
            Activated = pSettings.bActivated
            Var1 = pSettings.Variable1

        End If

        ' Without a settings file, ToolTip keeps its default False, so the Off item ends up
        ' checked.
        If ToolTip Then
            MainForm.OnToolStripMenuItem.Checked = True
            MainForm.OffToolStripMenuItem.Checked = False
        Else
            MainForm.OnToolStripMenuItem.Checked = False
            MainForm.OffToolStripMenuItem.Checked = True

        End If

        If Activated = True Then
            MainForm.ActivateToolStripMenuItem.Visible = False
        End If

    End Sub

    Public Sub WriteSettings()

        Dim ClIDate As String
        ' The install date comes from the registry; if that value is missing, GetValue yields
        ' Nothing and that is what gets stored.
        ClIDate = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\PouredConcrete", "installdate", ClIDate)

        pSettings.InstallDate = ClIDate
        pSettings.ProgUsage = Usage
        pSettings.bToolTip = MainForm.OnToolStripMenuItem.Checked
        pSettings.bActivated = Activated
        pSettings.Variable1 = 0

        Dim myStream As Stream
        ' File.Create replaces any existing settings file, so each write stores the whole record.
        myStream = File.Create("ClAct.Bin")
        Dim binAct As New Runtime.Serialization.Formatters.Binary.BinaryFormatter

        binAct.Serialize(myStream, pSettings)
        myStream.Close()


    End Sub

    Public Sub CalcUsage()

        ' When Activated is True, counting is skipped entirely, leaving the registry and settings
        ' file untouched.
        If Activated Then Return
        Dim ClUs As Integer
        Dim Cluse As Integer


        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\PouredConcrete\Usage", "UsedEvents", Nothing) Is Nothing Then
            My.Computer.Registry.CurrentUser.CreateSubKey("PouredConcrete\Usage")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\PouredConcrete\Usage", "UsedEvents", 25)
        Else
            ' Each call takes one from the stored count, so 25 becomes 24; no lower limit is
            ' applied here.
            Cluse = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\PouredConcrete\Usage", "UsedEvents", Cluse)
            ClUs = Cluse - 1
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\PouredConcrete\Usage", "UsedEvents", ClUs)
        End If
        Usage = ClUs
        WriteSettings()

    End Sub

End Class
