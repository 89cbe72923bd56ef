Imports System.Threading

''' <summary>
''' Starts the program as My.MyApplication does, each start on a UI thread of its own (so My.Forms
''' gives new default instances, as a new process would), in the test's working folder, and answers
''' every message box it shows, keeping their captions and texts.
''' </summary>
Friend Module ProgramHost

    ''' <summary>The button the next message boxes are answered with, e.g. "Yes" or "No".</summary>
    Public Answer As String = "OK"
    ''' <summary>"caption: text" of each message box answered.</summary>
    Public Messages As New List(Of String)

    Private UiThread As Thread
    Private Invoker As Control

    ''' <summary>
    ''' A fresh temporary working folder and no HKEY_CURRENT_USER\Software\PouredConcrete key.
    ''' </summary>
    Public Sub FreshFolder()
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "PouredConcrete-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\PouredConcrete", False)
        Answer = "OK"
        Messages.Clear()
    End Sub

    ''' <summary>
    ''' Ends the running program, if any, and starts it again as My.MyApplication does: My.Forms'
    ''' FrmMain is run, which runs FrmMain_Load.
    ''' </summary>
    Public Function Start() As FrmMain
        Dim Ready As New ManualResetEvent(False)
        Dim Main As FrmMain = Nothing

        StopProgram()
        ' A new process starts with a new ProgramActivation.
        Setting09 = New ProgramActivation
        UiThread = New Thread(Sub()
                                  Invoker = New Control
                                  Invoker.CreateControl()
                                  Dim Answerer As New System.Windows.Forms.Timer With {.Interval = 50}
                                  AddHandler Answerer.Tick, AddressOf AnswerBoxes
                                  Answerer.Start()
                                  Ready.Set()
                                  Application.Run(Global.Poured_Concrete_2009.My.MyProject.Forms.FrmMain)
                              End Sub)
        UiThread.IsBackground = True
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.Start()
        Ready.WaitOne()
        OnUi(Sub() Main = MainForm)
        Return Main
    End Function

    ''' <summary>
    ''' Fresh folder, a first start that writes the size lists and a second that fills the lists.
    ''' </summary>
    Public Function StartTwice() As FrmMain
        FreshFolder()
        Start()
        Return Start()
    End Function

    ''' <summary>
    ''' Runs work on the program's UI thread and waits for it; an exception comes back here.
    ''' </summary>
    Public Sub OnUi(ByVal Work As Action)
        Dim Failure As Exception = Nothing
        Invoker.Invoke(New Action(Sub()
                                      Try
                                          Work()
                                      Catch ex As Exception
                                          Failure = ex
                                      End Try
                                  End Sub))
        If Failure IsNot Nothing Then Throw New Exception("On the UI thread: " & Failure.Message, Failure)
    End Sub

    Public Sub StopProgram()
        If UiThread Is Nothing Then Exit Sub
        OnUi(Sub() MainForm.Close())
        UiThread.Join()
        UiThread = Nothing
    End Sub

    ''' <summary>
    ''' Saves the preferences through File > Preferences as a user would.
    ''' </summary>
    Public Sub SavePrefs(ByVal BulkHeight As String, ByVal Nominal As Boolean, ByVal ABoltSpacing As String, ByVal PolySF As String, ByVal WireSF As String)
        OnUi(Sub()
                 MainForm.PreferencesToolStripMenuItem.PerformClick()
                 FormPrefs.TxtBulkHeight.Text = BulkHeight
                 FormPrefs.RdoWallNominalSize.Checked = Nominal
                 FormPrefs.RdoWallActualSize.Checked = Not Nominal
                 FormPrefs.TxtaBoltSpacing.Text = ABoltSpacing
                 FormPrefs.TxtPolySF.Text = PolySF
                 FormPrefs.TxtWireSF.Text = WireSF
                 FormPrefs.BtnSave.PerformClick()
             End Sub)
    End Sub

    ''' <summary>
    ''' Under Mono a message box is a form in Application.OpenForms: its text is read, and the
    ''' button named Answer is clicked, or its first button where it has none of that name.
    ''' </summary>
    Private Sub AnswerBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Box.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim Text As Object = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)
            Messages.Add(Box.Text & ": " & CStr(Text))
            Dim Buttons As List(Of Button) = Box.Controls.OfType(Of Button)().ToList()
            Dim Chosen As Button = Buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer)
            If Chosen Is Nothing Then Chosen = Buttons.First()
            Chosen.PerformClick()
        Next
    End Sub

End Module

''' <summary>
''' The one collection of all tests; after the last, the program is closed as File > Exit does, so
''' that no UI thread is left when the test process ends.
''' </summary>
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramCollection), IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub
End Class
