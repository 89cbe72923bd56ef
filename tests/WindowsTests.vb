''' <summary>
''' Two xUnit tests start the program in a fresh folder and drive its main MDI form through OnUi.
''' One checks the About window's labels and that OK closes it; the other checks that a refused
''' activation key records no activation and writes no file. Tests in the Program collection do not
''' run in parallel with each other.
''' </summary>
<Collection("Program")>
Public Class WindowsTests

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        FreshFolder()
        Start()
        OnUi(Sub()
                 MainForm.AboutToolStripMenuItem.PerformClick()
                 ' Single throws unless exactly one FrmAbout child is open, so the menu click must
                 ' open precisely one.
                 Dim About As FrmAbout = MainForm.MdiChildren.OfType(Of FrmAbout)().Single()
                 Assert.Equal("PouredConcrete2009", About.LblTitle.Text)
                 Assert.Equal("Version 1.0.0.0", About.LblVersion.Text)
                 About.BtnOK.PerformClick()
                 Assert.True(About.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub ActivationKeyIsRefused()
        FreshFolder()
        Start()
        OnUi(Sub()
                 Dim Activate As New FrmActivate With {.MdiParent = MainForm}
                 Activate.Show()
                 Activate.TxtKey.Text = "ABCD-1234"
                 Activate.BtnActivate.PerformClick()
                 Assert.False(Setting09.Activated)
                 Assert.False(MainForm.ActivateToolStripMenuItem.Available)
             End Sub)
        ' Checked after OnUi returns, and the whole sequence must match, so the refusal must be
        ' the only message.
        Assert.Equal({"Activation: The activation key was refused."}, Messages)
        Assert.False(File.Exists("ClAct.Bin"))
    End Sub

End Class
