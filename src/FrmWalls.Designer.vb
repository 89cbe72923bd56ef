<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWalls
    Inherits System.Windows.Forms.Form

    'The form is hidden instead of being disposed, so FormWalls can be shown again.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Me.Hide()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmWalls))
        Me.TxtWTotBar8 = New System.Windows.Forms.TextBox
        Me.TxtWtotBar7 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.LblWallInfo = New System.Windows.Forms.Label
        Me.TxtWTotBar6 = New System.Windows.Forms.TextBox
        Me.TxtWTotBar5 = New System.Windows.Forms.TextBox
        Me.TxtWTotBar4 = New System.Windows.Forms.TextBox
        Me.TxtWTotConc = New System.Windows.Forms.TextBox
        Me.TxtWTotBar3 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.LblPil3Conc = New System.Windows.Forms.Label
        Me.CboPil3BarSize = New System.Windows.Forms.ComboBox
        Me.TxtPil3BarQ = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.CboPil3Size = New System.Windows.Forms.ComboBox
        Me.TxtW3PilQ = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.LblPil2Conc = New System.Windows.Forms.Label
        Me.CboPil2BarSize = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.TxtPil2BarQ = New System.Windows.Forms.TextBox
        Me.CboPil2Size = New System.Windows.Forms.ComboBox
        Me.TxtW2PilQ = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LblPil1Conc = New System.Windows.Forms.Label
        Me.CboPil1BarSize = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.TxtPil1BarQ = New System.Windows.Forms.TextBox
        Me.CboPil1Size = New System.Windows.Forms.ComboBox
        Me.TxtW1PilQ = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.TxtWcLF = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TxtWcLin = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TxtCurvedLF = New System.Windows.Forms.TextBox
        Me.TxtWcTc = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.CboWcBarSize = New System.Windows.Forms.ComboBox
        Me.CboWcVBar = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.TxtWcHBar = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.CboAngle = New System.Windows.Forms.ComboBox
        Me.CboWcSize = New System.Windows.Forms.ComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.CboW8BarSize = New System.Windows.Forms.ComboBox
        Me.TxtW8HBar = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.CboW8VBar = New System.Windows.Forms.ComboBox
        Me.TxtW8TC = New System.Windows.Forms.TextBox
        Me.CboW8Size = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TxtW8Lf = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.TxtW7TC = New System.Windows.Forms.TextBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.CboW7BarSize = New System.Windows.Forms.ComboBox
        Me.TxtW7HBar = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.CboW7VBar = New System.Windows.Forms.ComboBox
        Me.CboW7Size = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TxtW7Lf = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.CboW6VBar = New System.Windows.Forms.ComboBox
        Me.CboW6BarSize = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TxtW6HBar = New System.Windows.Forms.TextBox
        Me.CboW6Size = New System.Windows.Forms.ComboBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TxtW6Lf = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TxtW6TC = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.CboW5BarSize = New System.Windows.Forms.ComboBox
        Me.CboW5VBar = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TxtW5HBar = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.CboW5Size = New System.Windows.Forms.ComboBox
        Me.TxtW5TC = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TxtW5Lf = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TxtW4HBar = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.CboW4VBar = New System.Windows.Forms.ComboBox
        Me.CboW4BarSize = New System.Windows.Forms.ComboBox
        Me.TxtW4TC = New System.Windows.Forms.TextBox
        Me.CboW4Size = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TxtW4Lf = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtW3HBar = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.CboW3VBar = New System.Windows.Forms.ComboBox
        Me.CboW3BarSize = New System.Windows.Forms.ComboBox
        Me.TxtW3TC = New System.Windows.Forms.TextBox
        Me.CboW3Size = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TxtW3Lf = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GBW1 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CboW1BarSize = New System.Windows.Forms.ComboBox
        Me.TxtW1HBar = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.CboW1VBar = New System.Windows.Forms.ComboBox
        Me.TxtW1TC = New System.Windows.Forms.TextBox
        Me.CboW1Size = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TxtW1Lf = New System.Windows.Forms.TextBox
        Me.LabelSize = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtW2HBar = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CboW2VBar = New System.Windows.Forms.ComboBox
        Me.CboW2BarSize = New System.Windows.Forms.ComboBox
        Me.TxtW2TC = New System.Windows.Forms.TextBox
        Me.CboW2Size = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtW2Lf = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TxtTotAbolts = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TabPage6.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GBW1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtWTotBar8
        '
        Me.TxtWTotBar8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtWTotBar8.CausesValidation = False
        Me.TxtWTotBar8.Location = New System.Drawing.Point(549, 198)
        Me.TxtWTotBar8.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWTotBar8.Name = "TxtWTotBar8"
        Me.TxtWTotBar8.ReadOnly = True
        Me.TxtWTotBar8.Size = New System.Drawing.Size(48, 20)
        Me.TxtWTotBar8.TabIndex = 203
        Me.TxtWTotBar8.TabStop = False
        '
        'TxtWtotBar7
        '
        Me.TxtWtotBar7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtWtotBar7.CausesValidation = False
        Me.TxtWtotBar7.Location = New System.Drawing.Point(549, 169)
        Me.TxtWtotBar7.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWtotBar7.Name = "TxtWtotBar7"
        Me.TxtWtotBar7.ReadOnly = True
        Me.TxtWtotBar7.Size = New System.Drawing.Size(48, 20)
        Me.TxtWtotBar7.TabIndex = 202
        Me.TxtWtotBar7.TabStop = False
        '
        'Label75
        '
        Me.Label75.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.AutoSize = True
        Me.Label75.CausesValidation = False
        Me.Label75.Location = New System.Drawing.Point(601, 201)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(83, 13)
        Me.Label75.TabIndex = 205
        Me.Label75.Text = "Total #8 Re-Bar"
        '
        'Label83
        '
        Me.Label83.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label83.AutoSize = True
        Me.Label83.CausesValidation = False
        Me.Label83.Location = New System.Drawing.Point(601, 172)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(83, 13)
        Me.Label83.TabIndex = 204
        Me.Label83.Text = "Total #7 Re-Bar"
        '
        'LblWallInfo
        '
        Me.LblWallInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblWallInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblWallInfo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblWallInfo.Location = New System.Drawing.Point(549, 266)
        Me.LblWallInfo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblWallInfo.Name = "LblWallInfo"
        Me.LblWallInfo.Size = New System.Drawing.Size(147, 104)
        Me.LblWallInfo.TabIndex = 201
        '
        'TxtWTotBar6
        '
        Me.TxtWTotBar6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtWTotBar6.CausesValidation = False
        Me.TxtWTotBar6.Location = New System.Drawing.Point(549, 138)
        Me.TxtWTotBar6.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWTotBar6.Name = "TxtWTotBar6"
        Me.TxtWTotBar6.ReadOnly = True
        Me.TxtWTotBar6.Size = New System.Drawing.Size(48, 20)
        Me.TxtWTotBar6.TabIndex = 187
        Me.TxtWTotBar6.TabStop = False
        '
        'TxtWTotBar5
        '
        Me.TxtWTotBar5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtWTotBar5.CausesValidation = False
        Me.TxtWTotBar5.Location = New System.Drawing.Point(549, 109)
        Me.TxtWTotBar5.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWTotBar5.Name = "TxtWTotBar5"
        Me.TxtWTotBar5.ReadOnly = True
        Me.TxtWTotBar5.Size = New System.Drawing.Size(48, 20)
        Me.TxtWTotBar5.TabIndex = 186
        Me.TxtWTotBar5.TabStop = False
        '
        'TxtWTotBar4
        '
        Me.TxtWTotBar4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtWTotBar4.CausesValidation = False
        Me.TxtWTotBar4.Location = New System.Drawing.Point(549, 80)
        Me.TxtWTotBar4.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWTotBar4.Name = "TxtWTotBar4"
        Me.TxtWTotBar4.ReadOnly = True
        Me.TxtWTotBar4.Size = New System.Drawing.Size(48, 20)
        Me.TxtWTotBar4.TabIndex = 185
        Me.TxtWTotBar4.TabStop = False
        '
        'TxtWTotConc
        '
        Me.TxtWTotConc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtWTotConc.CausesValidation = False
        Me.TxtWTotConc.Location = New System.Drawing.Point(549, 22)
        Me.TxtWTotConc.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWTotConc.Name = "TxtWTotConc"
        Me.TxtWTotConc.ReadOnly = True
        Me.TxtWTotConc.Size = New System.Drawing.Size(48, 20)
        Me.TxtWTotConc.TabIndex = 183
        Me.TxtWTotConc.TabStop = False
        '
        'TxtWTotBar3
        '
        Me.TxtWTotBar3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtWTotBar3.CausesValidation = False
        Me.TxtWTotBar3.Location = New System.Drawing.Point(549, 51)
        Me.TxtWTotBar3.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWTotBar3.Name = "TxtWTotBar3"
        Me.TxtWTotBar3.ReadOnly = True
        Me.TxtWTotBar3.Size = New System.Drawing.Size(48, 20)
        Me.TxtWTotBar3.TabIndex = 184
        Me.TxtWTotBar3.TabStop = False
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.CausesValidation = False
        Me.Label23.Location = New System.Drawing.Point(601, 141)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(83, 13)
        Me.Label23.TabIndex = 192
        Me.Label23.Text = "Total #6 Re-Bar"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.CausesValidation = False
        Me.Label22.Location = New System.Drawing.Point(601, 112)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 13)
        Me.Label22.TabIndex = 191
        Me.Label22.Text = "Total #5 Re-Bar"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.CausesValidation = False
        Me.Label21.Location = New System.Drawing.Point(601, 83)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 13)
        Me.Label21.TabIndex = 190
        Me.Label21.Text = "Total #4 Re-Bar"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.CausesValidation = False
        Me.Label20.Location = New System.Drawing.Point(601, 54)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 13)
        Me.Label20.TabIndex = 189
        Me.Label20.Text = "Total #3Re-Bar"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.CausesValidation = False
        Me.Label19.Location = New System.Drawing.Point(601, 25)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(95, 13)
        Me.Label19.TabIndex = 188
        Me.Label19.Text = "Total WALL  Conc"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox18)
        Me.TabPage6.Controls.Add(Me.GroupBox15)
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(532, 348)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Pilasters"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.LblPil3Conc)
        Me.GroupBox18.Controls.Add(Me.CboPil3BarSize)
        Me.GroupBox18.Controls.Add(Me.TxtPil3BarQ)
        Me.GroupBox18.Controls.Add(Me.Label26)
        Me.GroupBox18.Controls.Add(Me.Label27)
        Me.GroupBox18.Controls.Add(Me.Label99)
        Me.GroupBox18.Controls.Add(Me.CboPil3Size)
        Me.GroupBox18.Controls.Add(Me.TxtW3PilQ)
        Me.GroupBox18.Controls.Add(Me.Label100)
        Me.GroupBox18.Location = New System.Drawing.Point(352, 12)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Size = New System.Drawing.Size(166, 285)
        Me.GroupBox18.TabIndex = 53
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Pilasters Size"
        '
        'LblPil3Conc
        '
        Me.LblPil3Conc.AutoSize = True
        Me.LblPil3Conc.Location = New System.Drawing.Point(105, 262)
        Me.LblPil3Conc.Name = "LblPil3Conc"
        Me.LblPil3Conc.Size = New System.Drawing.Size(13, 13)
        Me.LblPil3Conc.TabIndex = 58
        Me.LblPil3Conc.Text = "0"
        Me.ToolTip1.SetToolTip(Me.LblPil3Conc, "Pilaster Concrete")
        '
        'CboPil3BarSize
        '
        Me.CboPil3BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPil3BarSize.FormattingEnabled = True
        Me.CboPil3BarSize.Location = New System.Drawing.Point(20, 183)
        Me.CboPil3BarSize.Name = "CboPil3BarSize"
        Me.CboPil3BarSize.Size = New System.Drawing.Size(121, 21)
        Me.CboPil3BarSize.TabIndex = 57
        '
        'TxtPil3BarQ
        '
        Me.TxtPil3BarQ.Location = New System.Drawing.Point(20, 232)
        Me.TxtPil3BarQ.Name = "TxtPil3BarQ"
        Me.TxtPil3BarQ.Size = New System.Drawing.Size(62, 20)
        Me.TxtPil3BarQ.TabIndex = 54
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(17, 164)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 13)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "Vertical Bar Size"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(17, 216)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 13)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "Re-Bar Quantity"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(17, 83)
        Me.Label99.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(46, 13)
        Me.Label99.TabIndex = 44
        Me.Label99.Text = "Quantity"
        '
        'CboPil3Size
        '
        Me.CboPil3Size.CausesValidation = False
        Me.CboPil3Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPil3Size.DropDownWidth = 100
        Me.CboPil3Size.FormattingEnabled = True
        Me.CboPil3Size.Location = New System.Drawing.Point(20, 51)
        Me.CboPil3Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboPil3Size.Name = "CboPil3Size"
        Me.CboPil3Size.Size = New System.Drawing.Size(85, 21)
        Me.CboPil3Size.TabIndex = 47
        '
        'TxtW3PilQ
        '
        Me.TxtW3PilQ.Location = New System.Drawing.Point(20, 98)
        Me.TxtW3PilQ.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW3PilQ.Name = "TxtW3PilQ"
        Me.TxtW3PilQ.Size = New System.Drawing.Size(42, 20)
        Me.TxtW3PilQ.TabIndex = 45
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(17, 36)
        Me.Label100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(27, 13)
        Me.Label100.TabIndex = 46
        Me.Label100.Text = "Size"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.LblPil2Conc)
        Me.GroupBox15.Controls.Add(Me.CboPil2BarSize)
        Me.GroupBox15.Controls.Add(Me.Label16)
        Me.GroupBox15.Controls.Add(Me.Label25)
        Me.GroupBox15.Controls.Add(Me.Label92)
        Me.GroupBox15.Controls.Add(Me.TxtPil2BarQ)
        Me.GroupBox15.Controls.Add(Me.CboPil2Size)
        Me.GroupBox15.Controls.Add(Me.TxtW2PilQ)
        Me.GroupBox15.Controls.Add(Me.Label93)
        Me.GroupBox15.Location = New System.Drawing.Point(180, 12)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Size = New System.Drawing.Size(168, 285)
        Me.GroupBox15.TabIndex = 52
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Pilasters Size"
        '
        'LblPil2Conc
        '
        Me.LblPil2Conc.AutoSize = True
        Me.LblPil2Conc.Location = New System.Drawing.Point(106, 262)
        Me.LblPil2Conc.Name = "LblPil2Conc"
        Me.LblPil2Conc.Size = New System.Drawing.Size(13, 13)
        Me.LblPil2Conc.TabIndex = 59
        Me.LblPil2Conc.Text = "0"
        Me.ToolTip1.SetToolTip(Me.LblPil2Conc, "Pilaster Concrete")
        '
        'CboPil2BarSize
        '
        Me.CboPil2BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPil2BarSize.FormattingEnabled = True
        Me.CboPil2BarSize.Location = New System.Drawing.Point(20, 183)
        Me.CboPil2BarSize.Name = "CboPil2BarSize"
        Me.CboPil2BarSize.Size = New System.Drawing.Size(121, 21)
        Me.CboPil2BarSize.TabIndex = 58
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(17, 164)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 13)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "Vertical Bar Size"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(20, 213)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = "Re-Bar Quantity"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(17, 83)
        Me.Label92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(46, 13)
        Me.Label92.TabIndex = 44
        Me.Label92.Text = "Quantity"
        '
        'TxtPil2BarQ
        '
        Me.TxtPil2BarQ.Location = New System.Drawing.Point(26, 229)
        Me.TxtPil2BarQ.Name = "TxtPil2BarQ"
        Me.TxtPil2BarQ.Size = New System.Drawing.Size(67, 20)
        Me.TxtPil2BarQ.TabIndex = 55
        '
        'CboPil2Size
        '
        Me.CboPil2Size.CausesValidation = False
        Me.CboPil2Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPil2Size.DropDownWidth = 100
        Me.CboPil2Size.FormattingEnabled = True
        Me.CboPil2Size.Location = New System.Drawing.Point(20, 48)
        Me.CboPil2Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboPil2Size.Name = "CboPil2Size"
        Me.CboPil2Size.Size = New System.Drawing.Size(85, 21)
        Me.CboPil2Size.TabIndex = 47
        '
        'TxtW2PilQ
        '
        Me.TxtW2PilQ.Location = New System.Drawing.Point(20, 97)
        Me.TxtW2PilQ.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW2PilQ.Name = "TxtW2PilQ"
        Me.TxtW2PilQ.Size = New System.Drawing.Size(42, 20)
        Me.TxtW2PilQ.TabIndex = 45
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(17, 33)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(27, 13)
        Me.Label93.TabIndex = 46
        Me.Label93.Text = "Size"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LblPil1Conc)
        Me.GroupBox4.Controls.Add(Me.CboPil1BarSize)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label84)
        Me.GroupBox4.Controls.Add(Me.TxtPil1BarQ)
        Me.GroupBox4.Controls.Add(Me.CboPil1Size)
        Me.GroupBox4.Controls.Add(Me.TxtW1PilQ)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 12)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(167, 285)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Pilasters Size"
        '
        'LblPil1Conc
        '
        Me.LblPil1Conc.AutoSize = True
        Me.LblPil1Conc.Location = New System.Drawing.Point(105, 262)
        Me.LblPil1Conc.Name = "LblPil1Conc"
        Me.LblPil1Conc.Size = New System.Drawing.Size(13, 13)
        Me.LblPil1Conc.TabIndex = 54
        Me.LblPil1Conc.Text = "0"
        Me.ToolTip1.SetToolTip(Me.LblPil1Conc, "Pilaster Concrete")
        '
        'CboPil1BarSize
        '
        Me.CboPil1BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPil1BarSize.FormattingEnabled = True
        Me.CboPil1BarSize.Location = New System.Drawing.Point(17, 183)
        Me.CboPil1BarSize.Name = "CboPil1BarSize"
        Me.CboPil1BarSize.Size = New System.Drawing.Size(121, 21)
        Me.CboPil1BarSize.TabIndex = 59
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(14, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 13)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Re-Bar Quantity"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Vertical Bar Size"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(14, 82)
        Me.Label84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(46, 13)
        Me.Label84.TabIndex = 44
        Me.Label84.Text = "Quantity"
        '
        'TxtPil1BarQ
        '
        Me.TxtPil1BarQ.Location = New System.Drawing.Point(17, 232)
        Me.TxtPil1BarQ.Name = "TxtPil1BarQ"
        Me.TxtPil1BarQ.Size = New System.Drawing.Size(61, 20)
        Me.TxtPil1BarQ.TabIndex = 56
        '
        'CboPil1Size
        '
        Me.CboPil1Size.CausesValidation = False
        Me.CboPil1Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPil1Size.DropDownWidth = 100
        Me.CboPil1Size.FormattingEnabled = True
        Me.CboPil1Size.Location = New System.Drawing.Point(17, 51)
        Me.CboPil1Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboPil1Size.Name = "CboPil1Size"
        Me.CboPil1Size.Size = New System.Drawing.Size(85, 21)
        Me.CboPil1Size.TabIndex = 47
        '
        'TxtW1PilQ
        '
        Me.TxtW1PilQ.Location = New System.Drawing.Point(17, 97)
        Me.TxtW1PilQ.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW1PilQ.Name = "TxtW1PilQ"
        Me.TxtW1PilQ.Size = New System.Drawing.Size(42, 20)
        Me.TxtW1PilQ.TabIndex = 45
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(14, 36)
        Me.Label85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(27, 13)
        Me.Label85.TabIndex = 46
        Me.Label85.Text = "Size"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(532, 348)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Curved Wall"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.GroupBox36)
        Me.GroupBox12.Controls.Add(Me.GroupBox10)
        Me.GroupBox12.Controls.Add(Me.CboWcBarSize)
        Me.GroupBox12.Controls.Add(Me.CboWcVBar)
        Me.GroupBox12.Controls.Add(Me.Label24)
        Me.GroupBox12.Controls.Add(Me.Label81)
        Me.GroupBox12.Controls.Add(Me.Label82)
        Me.GroupBox12.Controls.Add(Me.TxtWcHBar)
        Me.GroupBox12.Controls.Add(Me.Label78)
        Me.GroupBox12.Controls.Add(Me.CboAngle)
        Me.GroupBox12.Controls.Add(Me.CboWcSize)
        Me.GroupBox12.Controls.Add(Me.Label80)
        Me.GroupBox12.Location = New System.Drawing.Point(12, 14)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Size = New System.Drawing.Size(503, 182)
        Me.GroupBox12.TabIndex = 61
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Curved Wall Section"
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox36.Controls.Add(Me.TxtWcLF)
        Me.GroupBox36.Controls.Add(Me.Label73)
        Me.GroupBox36.Controls.Add(Me.TxtWcLin)
        Me.GroupBox36.Controls.Add(Me.Label72)
        Me.GroupBox36.Controls.Add(Me.Label71)
        Me.GroupBox36.Location = New System.Drawing.Point(8, 89)
        Me.GroupBox36.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox36.Size = New System.Drawing.Size(212, 67)
        Me.GroupBox36.TabIndex = 175
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Radius of Curve"
        '
        'TxtWcLF
        '
        Me.TxtWcLF.Location = New System.Drawing.Point(62, 28)
        Me.TxtWcLF.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWcLF.Name = "TxtWcLF"
        Me.TxtWcLF.Size = New System.Drawing.Size(44, 20)
        Me.TxtWcLF.TabIndex = 33
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(105, 31)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(20, 13)
        Me.Label73.TabIndex = 32
        Me.Label73.Text = "FT"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtWcLin
        '
        Me.TxtWcLin.Location = New System.Drawing.Point(142, 28)
        Me.TxtWcLin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWcLin.Name = "TxtWcLin"
        Me.TxtWcLin.Size = New System.Drawing.Size(31, 20)
        Me.TxtWcLin.TabIndex = 34
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(172, 31)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 13)
        Me.Label72.TabIndex = 35
        Me.Label72.Text = "In"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(22, 31)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(40, 13)
        Me.Label71.TabIndex = 31
        Me.Label71.Text = "Radius"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.Label79)
        Me.GroupBox10.Controls.Add(Me.TxtCurvedLF)
        Me.GroupBox10.Controls.Add(Me.TxtWcTc)
        Me.GroupBox10.Controls.Add(Me.Label77)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Location = New System.Drawing.Point(234, 89)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(239, 74)
        Me.GroupBox10.TabIndex = 58
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Curved Wall Results"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(7, 28)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(102, 13)
        Me.Label79.TabIndex = 30
        Me.Label79.Text = "Lineal Feet of Curve"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCurvedLF
        '
        Me.TxtCurvedLF.Location = New System.Drawing.Point(113, 25)
        Me.TxtCurvedLF.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCurvedLF.Name = "TxtCurvedLF"
        Me.TxtCurvedLF.ReadOnly = True
        Me.TxtCurvedLF.Size = New System.Drawing.Size(104, 20)
        Me.TxtCurvedLF.TabIndex = 28
        '
        'TxtWcTc
        '
        Me.TxtWcTc.Location = New System.Drawing.Point(113, 49)
        Me.TxtWcTc.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWcTc.Name = "TxtWcTc"
        Me.TxtWcTc.ReadOnly = True
        Me.TxtWcTc.Size = New System.Drawing.Size(80, 20)
        Me.TxtWcTc.TabIndex = 38
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(7, 51)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(91, 13)
        Me.Label77.TabIndex = 39
        Me.Label77.Text = "Concrete in curve"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(196, 53)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(21, 13)
        Me.Label74.TabIndex = 46
        Me.Label74.Text = "CY"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboWcBarSize
        '
        Me.CboWcBarSize.CausesValidation = False
        Me.CboWcBarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboWcBarSize.FormattingEnabled = True
        Me.CboWcBarSize.Location = New System.Drawing.Point(416, 37)
        Me.CboWcBarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboWcBarSize.Name = "CboWcBarSize"
        Me.CboWcBarSize.Size = New System.Drawing.Size(70, 21)
        Me.CboWcBarSize.TabIndex = 53
        '
        'CboWcVBar
        '
        Me.CboWcVBar.CausesValidation = False
        Me.CboWcVBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboWcVBar.DropDownWidth = 85
        Me.CboWcVBar.FormattingEnabled = True
        Me.CboWcVBar.Location = New System.Drawing.Point(416, 63)
        Me.CboWcVBar.Margin = New System.Windows.Forms.Padding(2)
        Me.CboWcVBar.Name = "CboWcVBar"
        Me.CboWcVBar.Size = New System.Drawing.Size(70, 21)
        Me.CboWcVBar.TabIndex = 52
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.CausesValidation = False
        Me.Label24.Location = New System.Drawing.Point(326, 64)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 13)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Vert bar spacing"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.CausesValidation = False
        Me.Label81.Location = New System.Drawing.Point(326, 15)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 13)
        Me.Label81.TabIndex = 48
        Me.Label81.Text = "ReBar Quantity"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.CausesValidation = False
        Me.Label82.Location = New System.Drawing.Point(326, 39)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(60, 13)
        Me.Label82.TabIndex = 51
        Me.Label82.Text = "ReBar Size"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtWcHBar
        '
        Me.TxtWcHBar.AcceptsReturn = True
        Me.TxtWcHBar.CausesValidation = False
        Me.TxtWcHBar.Location = New System.Drawing.Point(416, 14)
        Me.TxtWcHBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWcHBar.Name = "TxtWcHBar"
        Me.TxtWcHBar.Size = New System.Drawing.Size(40, 20)
        Me.TxtWcHBar.TabIndex = 50
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(11, 53)
        Me.Label78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(77, 13)
        Me.Label78.TabIndex = 37
        Me.Label78.Text = "Angle of Curve"
        '
        'CboAngle
        '
        Me.CboAngle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboAngle.FormattingEnabled = True
        Me.CboAngle.Items.AddRange(New Object() {"30 Degrees", "45 Degrees", "60 Degrees", "90 Degrees", "120 Degrees", "135 Degrees", "150 Degrees", "180 Degrees", "210 Degrees", "225 Degrees", "240 Degrees", "270 Degrees"})
        Me.CboAngle.Location = New System.Drawing.Point(94, 53)
        Me.CboAngle.Margin = New System.Windows.Forms.Padding(2)
        Me.CboAngle.Name = "CboAngle"
        Me.CboAngle.Size = New System.Drawing.Size(98, 21)
        Me.CboAngle.TabIndex = 36
        '
        'CboWcSize
        '
        Me.CboWcSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboWcSize.FormattingEnabled = True
        Me.CboWcSize.Location = New System.Drawing.Point(69, 24)
        Me.CboWcSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboWcSize.Name = "CboWcSize"
        Me.CboWcSize.Size = New System.Drawing.Size(122, 21)
        Me.CboWcSize.TabIndex = 27
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(11, 24)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(51, 13)
        Me.Label80.TabIndex = 29
        Me.Label80.Text = "Wall Size"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox29)
        Me.TabPage3.Controls.Add(Me.GroupBox28)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(532, 348)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Walls 7,8"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox29.Controls.Add(Me.GroupBox34)
        Me.GroupBox29.Controls.Add(Me.TxtW8TC)
        Me.GroupBox29.Controls.Add(Me.CboW8Size)
        Me.GroupBox29.Controls.Add(Me.Label63)
        Me.GroupBox29.Controls.Add(Me.TxtW8Lf)
        Me.GroupBox29.Controls.Add(Me.Label62)
        Me.GroupBox29.Location = New System.Drawing.Point(217, 16)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Size = New System.Drawing.Size(195, 311)
        Me.GroupBox29.TabIndex = 84
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Wall 8"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.CboW8BarSize)
        Me.GroupBox34.Controls.Add(Me.TxtW8HBar)
        Me.GroupBox34.Controls.Add(Me.Label102)
        Me.GroupBox34.Controls.Add(Me.Label105)
        Me.GroupBox34.Controls.Add(Me.Label106)
        Me.GroupBox34.Controls.Add(Me.CboW8VBar)
        Me.GroupBox34.Location = New System.Drawing.Point(11, 71)
        Me.GroupBox34.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox34.Size = New System.Drawing.Size(180, 212)
        Me.GroupBox34.TabIndex = 52
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "ReBar"
        '
        'CboW8BarSize
        '
        Me.CboW8BarSize.CausesValidation = False
        Me.CboW8BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW8BarSize.DropDownWidth = 100
        Me.CboW8BarSize.FormattingEnabled = True
        Me.CboW8BarSize.Location = New System.Drawing.Point(31, 171)
        Me.CboW8BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW8BarSize.Name = "CboW8BarSize"
        Me.CboW8BarSize.Size = New System.Drawing.Size(85, 21)
        Me.CboW8BarSize.TabIndex = 5
        '
        'TxtW8HBar
        '
        Me.TxtW8HBar.CausesValidation = False
        Me.TxtW8HBar.Location = New System.Drawing.Point(30, 56)
        Me.TxtW8HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW8HBar.Name = "TxtW8HBar"
        Me.TxtW8HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtW8HBar.TabIndex = 3
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.CausesValidation = False
        Me.Label102.Location = New System.Drawing.Point(28, 156)
        Me.Label102.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(46, 13)
        Me.Label102.TabIndex = 36
        Me.Label102.Text = "Bar Size"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.CausesValidation = False
        Me.Label105.Location = New System.Drawing.Point(27, 40)
        Me.Label105.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(96, 13)
        Me.Label105.TabIndex = 30
        Me.Label105.Text = "Horizontal Quantity"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.CausesValidation = False
        Me.Label106.Location = New System.Drawing.Point(28, 98)
        Me.Label106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(47, 13)
        Me.Label106.TabIndex = 31
        Me.Label106.Text = "Verticals"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboW8VBar
        '
        Me.CboW8VBar.CausesValidation = False
        Me.CboW8VBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW8VBar.DropDownWidth = 100
        Me.CboW8VBar.FormattingEnabled = True
        Me.CboW8VBar.Location = New System.Drawing.Point(31, 113)
        Me.CboW8VBar.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW8VBar.Name = "CboW8VBar"
        Me.CboW8VBar.Size = New System.Drawing.Size(85, 21)
        Me.CboW8VBar.TabIndex = 4
        '
        'TxtW8TC
        '
        Me.TxtW8TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW8TC.Location = New System.Drawing.Point(139, 287)
        Me.TxtW8TC.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW8TC.Name = "TxtW8TC"
        Me.TxtW8TC.ReadOnly = True
        Me.TxtW8TC.Size = New System.Drawing.Size(38, 13)
        Me.TxtW8TC.TabIndex = 40
        Me.TxtW8TC.TabStop = False
        Me.TxtW8TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CboW8Size
        '
        Me.CboW8Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW8Size.FormattingEnabled = True
        Me.CboW8Size.Items.AddRange(New Object() {""})
        Me.CboW8Size.Location = New System.Drawing.Point(53, 24)
        Me.CboW8Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW8Size.Name = "CboW8Size"
        Me.CboW8Size.Size = New System.Drawing.Size(107, 21)
        Me.CboW8Size.TabIndex = 16
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(22, 27)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(27, 13)
        Me.Label63.TabIndex = 24
        Me.Label63.Text = "Size"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW8Lf
        '
        Me.TxtW8Lf.Location = New System.Drawing.Point(53, 50)
        Me.TxtW8Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW8Lf.Name = "TxtW8Lf"
        Me.TxtW8Lf.Size = New System.Drawing.Size(107, 20)
        Me.TxtW8Lf.TabIndex = 17
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(22, 53)
        Me.Label62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(19, 13)
        Me.Label62.TabIndex = 26
        Me.Label62.Text = "LF"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox28.Controls.Add(Me.TxtW7TC)
        Me.GroupBox28.Controls.Add(Me.GroupBox31)
        Me.GroupBox28.Controls.Add(Me.CboW7Size)
        Me.GroupBox28.Controls.Add(Me.Label70)
        Me.GroupBox28.Controls.Add(Me.TxtW7Lf)
        Me.GroupBox28.Controls.Add(Me.Label69)
        Me.GroupBox28.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox28.Size = New System.Drawing.Size(199, 311)
        Me.GroupBox28.TabIndex = 83
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Wall 7"
        '
        'TxtW7TC
        '
        Me.TxtW7TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW7TC.Location = New System.Drawing.Point(136, 287)
        Me.TxtW7TC.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW7TC.Name = "TxtW7TC"
        Me.TxtW7TC.ReadOnly = True
        Me.TxtW7TC.Size = New System.Drawing.Size(38, 13)
        Me.TxtW7TC.TabIndex = 40
        Me.TxtW7TC.TabStop = False
        Me.TxtW7TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.CboW7BarSize)
        Me.GroupBox31.Controls.Add(Me.TxtW7HBar)
        Me.GroupBox31.Controls.Add(Me.Label88)
        Me.GroupBox31.Controls.Add(Me.Label89)
        Me.GroupBox31.Controls.Add(Me.Label91)
        Me.GroupBox31.Controls.Add(Me.CboW7VBar)
        Me.GroupBox31.Location = New System.Drawing.Point(11, 71)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox31.Size = New System.Drawing.Size(163, 212)
        Me.GroupBox31.TabIndex = 52
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "ReBar"
        '
        'CboW7BarSize
        '
        Me.CboW7BarSize.CausesValidation = False
        Me.CboW7BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW7BarSize.DropDownWidth = 100
        Me.CboW7BarSize.FormattingEnabled = True
        Me.CboW7BarSize.Location = New System.Drawing.Point(28, 171)
        Me.CboW7BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW7BarSize.Name = "CboW7BarSize"
        Me.CboW7BarSize.Size = New System.Drawing.Size(85, 21)
        Me.CboW7BarSize.TabIndex = 5
        '
        'TxtW7HBar
        '
        Me.TxtW7HBar.CausesValidation = False
        Me.TxtW7HBar.Location = New System.Drawing.Point(28, 55)
        Me.TxtW7HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW7HBar.Name = "TxtW7HBar"
        Me.TxtW7HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtW7HBar.TabIndex = 3
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.CausesValidation = False
        Me.Label88.Location = New System.Drawing.Point(25, 156)
        Me.Label88.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(46, 13)
        Me.Label88.TabIndex = 36
        Me.Label88.Text = "Bar Size"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.CausesValidation = False
        Me.Label89.Location = New System.Drawing.Point(25, 40)
        Me.Label89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(96, 13)
        Me.Label89.TabIndex = 30
        Me.Label89.Text = "Horizontal Quantity"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.CausesValidation = False
        Me.Label91.Location = New System.Drawing.Point(25, 98)
        Me.Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(47, 13)
        Me.Label91.TabIndex = 31
        Me.Label91.Text = "Verticals"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboW7VBar
        '
        Me.CboW7VBar.CausesValidation = False
        Me.CboW7VBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW7VBar.DropDownWidth = 100
        Me.CboW7VBar.FormattingEnabled = True
        Me.CboW7VBar.Location = New System.Drawing.Point(28, 113)
        Me.CboW7VBar.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW7VBar.Name = "CboW7VBar"
        Me.CboW7VBar.Size = New System.Drawing.Size(85, 21)
        Me.CboW7VBar.TabIndex = 4
        '
        'CboW7Size
        '
        Me.CboW7Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW7Size.FormattingEnabled = True
        Me.CboW7Size.Location = New System.Drawing.Point(53, 14)
        Me.CboW7Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW7Size.Name = "CboW7Size"
        Me.CboW7Size.Size = New System.Drawing.Size(107, 21)
        Me.CboW7Size.TabIndex = 8
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(8, 15)
        Me.Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(27, 13)
        Me.Label70.TabIndex = 24
        Me.Label70.Text = "Size"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW7Lf
        '
        Me.TxtW7Lf.Location = New System.Drawing.Point(53, 37)
        Me.TxtW7Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW7Lf.Name = "TxtW7Lf"
        Me.TxtW7Lf.Size = New System.Drawing.Size(107, 20)
        Me.TxtW7Lf.TabIndex = 9
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(8, 37)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(19, 13)
        Me.Label69.TabIndex = 26
        Me.Label69.Text = "LF"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(532, 348)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Walls 4, 5, 6"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.AutoSize = True
        Me.GroupBox9.Controls.Add(Me.GroupBox26)
        Me.GroupBox9.Controls.Add(Me.CboW6Size)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.TxtW6Lf)
        Me.GroupBox9.Controls.Add(Me.Label55)
        Me.GroupBox9.Controls.Add(Me.TxtW6TC)
        Me.GroupBox9.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox9.Location = New System.Drawing.Point(345, 16)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(172, 317)
        Me.GroupBox9.TabIndex = 78
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Wall  6"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label52)
        Me.GroupBox26.Controls.Add(Me.CboW6VBar)
        Me.GroupBox26.Controls.Add(Me.CboW6BarSize)
        Me.GroupBox26.Controls.Add(Me.Label51)
        Me.GroupBox26.Controls.Add(Me.Label53)
        Me.GroupBox26.Controls.Add(Me.TxtW6HBar)
        Me.GroupBox26.Location = New System.Drawing.Point(11, 83)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox26.Size = New System.Drawing.Size(140, 200)
        Me.GroupBox26.TabIndex = 52
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "ReBar"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(26, 28)
        Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(96, 13)
        Me.Label52.TabIndex = 30
        Me.Label52.Text = "Horizontal Quantity"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboW6VBar
        '
        Me.CboW6VBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW6VBar.DropDownWidth = 100
        Me.CboW6VBar.FormattingEnabled = True
        Me.CboW6VBar.Location = New System.Drawing.Point(29, 101)
        Me.CboW6VBar.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW6VBar.Name = "CboW6VBar"
        Me.CboW6VBar.Size = New System.Drawing.Size(85, 21)
        Me.CboW6VBar.TabIndex = 4
        '
        'CboW6BarSize
        '
        Me.CboW6BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW6BarSize.DropDownWidth = 100
        Me.CboW6BarSize.FormattingEnabled = True
        Me.CboW6BarSize.Location = New System.Drawing.Point(29, 159)
        Me.CboW6BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW6BarSize.Name = "CboW6BarSize"
        Me.CboW6BarSize.Size = New System.Drawing.Size(85, 21)
        Me.CboW6BarSize.TabIndex = 5
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(26, 86)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(47, 13)
        Me.Label51.TabIndex = 31
        Me.Label51.Text = "Verticals"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(26, 144)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(46, 13)
        Me.Label53.TabIndex = 36
        Me.Label53.Text = "Bar Size"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW6HBar
        '
        Me.TxtW6HBar.Location = New System.Drawing.Point(29, 43)
        Me.TxtW6HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW6HBar.Name = "TxtW6HBar"
        Me.TxtW6HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtW6HBar.TabIndex = 3
        '
        'CboW6Size
        '
        Me.CboW6Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW6Size.FormattingEnabled = True
        Me.CboW6Size.Items.AddRange(New Object() {""})
        Me.CboW6Size.Location = New System.Drawing.Point(53, 23)
        Me.CboW6Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW6Size.Name = "CboW6Size"
        Me.CboW6Size.Size = New System.Drawing.Size(98, 21)
        Me.CboW6Size.TabIndex = 0
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(30, 26)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(27, 13)
        Me.Label56.TabIndex = 24
        Me.Label56.Text = "Size"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW6Lf
        '
        Me.TxtW6Lf.Location = New System.Drawing.Point(53, 50)
        Me.TxtW6Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW6Lf.Name = "TxtW6Lf"
        Me.TxtW6Lf.Size = New System.Drawing.Size(98, 20)
        Me.TxtW6Lf.TabIndex = 1
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(30, 53)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(19, 13)
        Me.Label55.TabIndex = 26
        Me.Label55.Text = "LF"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW6TC
        '
        Me.TxtW6TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW6TC.Location = New System.Drawing.Point(121, 287)
        Me.TxtW6TC.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW6TC.Name = "TxtW6TC"
        Me.TxtW6TC.ReadOnly = True
        Me.TxtW6TC.Size = New System.Drawing.Size(30, 13)
        Me.TxtW6TC.TabIndex = 40
        Me.TxtW6TC.TabStop = False
        Me.TxtW6TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox6
        '
        Me.GroupBox6.AutoSize = True
        Me.GroupBox6.CausesValidation = False
        Me.GroupBox6.Controls.Add(Me.GroupBox23)
        Me.GroupBox6.Controls.Add(Me.CboW5Size)
        Me.GroupBox6.Controls.Add(Me.TxtW5TC)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.TxtW5Lf)
        Me.GroupBox6.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox6.Location = New System.Drawing.Point(180, 16)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(161, 317)
        Me.GroupBox6.TabIndex = 77
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Wall  5"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label32)
        Me.GroupBox23.Controls.Add(Me.CboW5BarSize)
        Me.GroupBox23.Controls.Add(Me.CboW5VBar)
        Me.GroupBox23.Controls.Add(Me.Label31)
        Me.GroupBox23.Controls.Add(Me.TxtW5HBar)
        Me.GroupBox23.Controls.Add(Me.Label33)
        Me.GroupBox23.Location = New System.Drawing.Point(16, 83)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox23.Size = New System.Drawing.Size(133, 200)
        Me.GroupBox23.TabIndex = 52
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "ReBar"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.CausesValidation = False
        Me.Label32.Location = New System.Drawing.Point(16, 28)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(96, 13)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "Horizontal Quantity"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboW5BarSize
        '
        Me.CboW5BarSize.CausesValidation = False
        Me.CboW5BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW5BarSize.DropDownWidth = 100
        Me.CboW5BarSize.FormattingEnabled = True
        Me.CboW5BarSize.Items.AddRange(New Object() {""})
        Me.CboW5BarSize.Location = New System.Drawing.Point(19, 159)
        Me.CboW5BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW5BarSize.Name = "CboW5BarSize"
        Me.CboW5BarSize.Size = New System.Drawing.Size(85, 21)
        Me.CboW5BarSize.TabIndex = 37
        '
        'CboW5VBar
        '
        Me.CboW5VBar.CausesValidation = False
        Me.CboW5VBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW5VBar.DropDownWidth = 100
        Me.CboW5VBar.FormattingEnabled = True
        Me.CboW5VBar.Location = New System.Drawing.Point(19, 101)
        Me.CboW5VBar.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW5VBar.Name = "CboW5VBar"
        Me.CboW5VBar.Size = New System.Drawing.Size(85, 21)
        Me.CboW5VBar.TabIndex = 36
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.CausesValidation = False
        Me.Label31.Location = New System.Drawing.Point(16, 86)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 13)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "Verticals"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW5HBar
        '
        Me.TxtW5HBar.CausesValidation = False
        Me.TxtW5HBar.Location = New System.Drawing.Point(19, 43)
        Me.TxtW5HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW5HBar.Name = "TxtW5HBar"
        Me.TxtW5HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtW5HBar.TabIndex = 35
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.CausesValidation = False
        Me.Label33.Location = New System.Drawing.Point(16, 144)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(46, 13)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "Bar Size"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboW5Size
        '
        Me.CboW5Size.CausesValidation = False
        Me.CboW5Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW5Size.FormattingEnabled = True
        Me.CboW5Size.Location = New System.Drawing.Point(53, 23)
        Me.CboW5Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW5Size.Name = "CboW5Size"
        Me.CboW5Size.Size = New System.Drawing.Size(96, 21)
        Me.CboW5Size.TabIndex = 32
        '
        'TxtW5TC
        '
        Me.TxtW5TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW5TC.CausesValidation = False
        Me.TxtW5TC.Location = New System.Drawing.Point(119, 287)
        Me.TxtW5TC.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW5TC.Name = "TxtW5TC"
        Me.TxtW5TC.ReadOnly = True
        Me.TxtW5TC.Size = New System.Drawing.Size(30, 13)
        Me.TxtW5TC.TabIndex = 40
        Me.TxtW5TC.TabStop = False
        Me.TxtW5TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.CausesValidation = False
        Me.Label35.Location = New System.Drawing.Point(19, 53)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 26
        Me.Label35.Text = "LF"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.CausesValidation = False
        Me.Label36.Location = New System.Drawing.Point(19, 27)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 13)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "Size"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW5Lf
        '
        Me.TxtW5Lf.CausesValidation = False
        Me.TxtW5Lf.Location = New System.Drawing.Point(53, 50)
        Me.TxtW5Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW5Lf.Name = "TxtW5Lf"
        Me.TxtW5Lf.Size = New System.Drawing.Size(96, 20)
        Me.TxtW5Lf.TabIndex = 33
        '
        'GroupBox3
        '
        Me.GroupBox3.CausesValidation = False
        Me.GroupBox3.Controls.Add(Me.GroupBox20)
        Me.GroupBox3.Controls.Add(Me.TxtW4TC)
        Me.GroupBox3.Controls.Add(Me.CboW4Size)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.TxtW4Lf)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.139131!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox3.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(162, 317)
        Me.GroupBox3.TabIndex = 79
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Wall 4"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label14)
        Me.GroupBox20.Controls.Add(Me.TxtW4HBar)
        Me.GroupBox20.Controls.Add(Me.Label15)
        Me.GroupBox20.Controls.Add(Me.Label13)
        Me.GroupBox20.Controls.Add(Me.CboW4VBar)
        Me.GroupBox20.Controls.Add(Me.CboW4BarSize)
        Me.GroupBox20.Location = New System.Drawing.Point(19, 80)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Size = New System.Drawing.Size(133, 203)
        Me.GroupBox20.TabIndex = 52
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "ReBar"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.CausesValidation = False
        Me.Label14.Location = New System.Drawing.Point(17, 31)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Horizontal Quantity"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW4HBar
        '
        Me.TxtW4HBar.CausesValidation = False
        Me.TxtW4HBar.Location = New System.Drawing.Point(20, 46)
        Me.TxtW4HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW4HBar.Name = "TxtW4HBar"
        Me.TxtW4HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtW4HBar.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.CausesValidation = False
        Me.Label15.Location = New System.Drawing.Point(17, 89)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Verticals"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.CausesValidation = False
        Me.Label13.Location = New System.Drawing.Point(17, 147)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Bar Size"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboW4VBar
        '
        Me.CboW4VBar.CausesValidation = False
        Me.CboW4VBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW4VBar.DropDownWidth = 100
        Me.CboW4VBar.FormattingEnabled = True
        Me.CboW4VBar.Location = New System.Drawing.Point(20, 104)
        Me.CboW4VBar.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW4VBar.Name = "CboW4VBar"
        Me.CboW4VBar.Size = New System.Drawing.Size(85, 21)
        Me.CboW4VBar.TabIndex = 28
        '
        'CboW4BarSize
        '
        Me.CboW4BarSize.CausesValidation = False
        Me.CboW4BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW4BarSize.DropDownWidth = 100
        Me.CboW4BarSize.FormattingEnabled = True
        Me.CboW4BarSize.Items.AddRange(New Object() {""})
        Me.CboW4BarSize.Location = New System.Drawing.Point(20, 162)
        Me.CboW4BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW4BarSize.Name = "CboW4BarSize"
        Me.CboW4BarSize.Size = New System.Drawing.Size(85, 21)
        Me.CboW4BarSize.TabIndex = 29
        '
        'TxtW4TC
        '
        Me.TxtW4TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW4TC.CausesValidation = False
        Me.TxtW4TC.Location = New System.Drawing.Point(122, 287)
        Me.TxtW4TC.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW4TC.Name = "TxtW4TC"
        Me.TxtW4TC.ReadOnly = True
        Me.TxtW4TC.Size = New System.Drawing.Size(30, 13)
        Me.TxtW4TC.TabIndex = 40
        Me.TxtW4TC.TabStop = False
        Me.TxtW4TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CboW4Size
        '
        Me.CboW4Size.CausesValidation = False
        Me.CboW4Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW4Size.FormattingEnabled = True
        Me.CboW4Size.Location = New System.Drawing.Point(55, 23)
        Me.CboW4Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW4Size.Name = "CboW4Size"
        Me.CboW4Size.Size = New System.Drawing.Size(97, 21)
        Me.CboW4Size.TabIndex = 24
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.CausesValidation = False
        Me.Label17.Location = New System.Drawing.Point(24, 53)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "LF"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW4Lf
        '
        Me.TxtW4Lf.CausesValidation = False
        Me.TxtW4Lf.Location = New System.Drawing.Point(55, 50)
        Me.TxtW4Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW4Lf.Name = "TxtW4Lf"
        Me.TxtW4Lf.Size = New System.Drawing.Size(97, 20)
        Me.TxtW4Lf.TabIndex = 25
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.CausesValidation = False
        Me.Label18.Location = New System.Drawing.Point(24, 27)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 13)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "Size"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GBW1)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(532, 348)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Walls 1, 2, 3"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.CausesValidation = False
        Me.GroupBox2.Controls.Add(Me.GroupBox17)
        Me.GroupBox2.Controls.Add(Me.TxtW3TC)
        Me.GroupBox2.Controls.Add(Me.CboW3Size)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.TxtW3Lf)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.139131!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(344, 20)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(167, 307)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wall 3"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label8)
        Me.GroupBox17.Controls.Add(Me.TxtW3HBar)
        Me.GroupBox17.Controls.Add(Me.Label9)
        Me.GroupBox17.Controls.Add(Me.Label7)
        Me.GroupBox17.Controls.Add(Me.CboW3VBar)
        Me.GroupBox17.Controls.Add(Me.CboW3BarSize)
        Me.GroupBox17.Location = New System.Drawing.Point(10, 80)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Size = New System.Drawing.Size(139, 199)
        Me.GroupBox17.TabIndex = 52
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "ReBar"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.CausesValidation = False
        Me.Label8.Location = New System.Drawing.Point(25, 27)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Horizontal Quantity"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW3HBar
        '
        Me.TxtW3HBar.CausesValidation = False
        Me.TxtW3HBar.Location = New System.Drawing.Point(28, 42)
        Me.TxtW3HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW3HBar.Name = "TxtW3HBar"
        Me.TxtW3HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtW3HBar.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.CausesValidation = False
        Me.Label9.Location = New System.Drawing.Point(25, 143)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Bar Size"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.CausesValidation = False
        Me.Label7.Location = New System.Drawing.Point(25, 85)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Vertical bar spacing"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboW3VBar
        '
        Me.CboW3VBar.CausesValidation = False
        Me.CboW3VBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW3VBar.DropDownWidth = 100
        Me.CboW3VBar.FormattingEnabled = True
        Me.CboW3VBar.Location = New System.Drawing.Point(28, 100)
        Me.CboW3VBar.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW3VBar.Name = "CboW3VBar"
        Me.CboW3VBar.Size = New System.Drawing.Size(85, 21)
        Me.CboW3VBar.TabIndex = 20
        '
        'CboW3BarSize
        '
        Me.CboW3BarSize.CausesValidation = False
        Me.CboW3BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW3BarSize.DropDownWidth = 100
        Me.CboW3BarSize.FormattingEnabled = True
        Me.CboW3BarSize.Location = New System.Drawing.Point(28, 158)
        Me.CboW3BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW3BarSize.Name = "CboW3BarSize"
        Me.CboW3BarSize.Size = New System.Drawing.Size(85, 21)
        Me.CboW3BarSize.TabIndex = 21
        '
        'TxtW3TC
        '
        Me.TxtW3TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW3TC.CausesValidation = False
        Me.TxtW3TC.Location = New System.Drawing.Point(109, 283)
        Me.TxtW3TC.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW3TC.Name = "TxtW3TC"
        Me.TxtW3TC.ReadOnly = True
        Me.TxtW3TC.Size = New System.Drawing.Size(40, 13)
        Me.TxtW3TC.TabIndex = 40
        Me.TxtW3TC.TabStop = False
        Me.TxtW3TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CboW3Size
        '
        Me.CboW3Size.CausesValidation = False
        Me.CboW3Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW3Size.FormattingEnabled = True
        Me.CboW3Size.Location = New System.Drawing.Point(53, 19)
        Me.CboW3Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW3Size.Name = "CboW3Size"
        Me.CboW3Size.Size = New System.Drawing.Size(96, 21)
        Me.CboW3Size.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.CausesValidation = False
        Me.Label11.Location = New System.Drawing.Point(23, 49)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "LF"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW3Lf
        '
        Me.TxtW3Lf.CausesValidation = False
        Me.TxtW3Lf.Location = New System.Drawing.Point(53, 45)
        Me.TxtW3Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW3Lf.Name = "TxtW3Lf"
        Me.TxtW3Lf.Size = New System.Drawing.Size(96, 20)
        Me.TxtW3Lf.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.CausesValidation = False
        Me.Label12.Location = New System.Drawing.Point(23, 23)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Size"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBW1
        '
        Me.GBW1.CausesValidation = False
        Me.GBW1.Controls.Add(Me.GroupBox5)
        Me.GBW1.Controls.Add(Me.TxtW1TC)
        Me.GBW1.Controls.Add(Me.CboW1Size)
        Me.GBW1.Controls.Add(Me.Label47)
        Me.GBW1.Controls.Add(Me.TxtW1Lf)
        Me.GBW1.Controls.Add(Me.LabelSize)
        Me.GBW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.139131!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBW1.Location = New System.Drawing.Point(5, 20)
        Me.GBW1.Margin = New System.Windows.Forms.Padding(2)
        Me.GBW1.Name = "GBW1"
        Me.GBW1.Padding = New System.Windows.Forms.Padding(2)
        Me.GBW1.Size = New System.Drawing.Size(169, 307)
        Me.GBW1.TabIndex = 73
        Me.GBW1.TabStop = False
        Me.GBW1.Text = "Wall 1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CboW1BarSize)
        Me.GroupBox5.Controls.Add(Me.TxtW1HBar)
        Me.GroupBox5.Controls.Add(Me.Label90)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.CboW1VBar)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 80)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(146, 199)
        Me.GroupBox5.TabIndex = 49
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ReBar"
        '
        'CboW1BarSize
        '
        Me.CboW1BarSize.CausesValidation = False
        Me.CboW1BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW1BarSize.DropDownWidth = 100
        Me.CboW1BarSize.FormattingEnabled = True
        Me.CboW1BarSize.Location = New System.Drawing.Point(15, 158)
        Me.CboW1BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW1BarSize.Name = "CboW1BarSize"
        Me.CboW1BarSize.Size = New System.Drawing.Size(93, 21)
        Me.CboW1BarSize.TabIndex = 5
        '
        'TxtW1HBar
        '
        Me.TxtW1HBar.CausesValidation = False
        Me.TxtW1HBar.Location = New System.Drawing.Point(15, 42)
        Me.TxtW1HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW1HBar.Name = "TxtW1HBar"
        Me.TxtW1HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtW1HBar.TabIndex = 3
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.CausesValidation = False
        Me.Label90.Location = New System.Drawing.Point(15, 143)
        Me.Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(46, 13)
        Me.Label90.TabIndex = 36
        Me.Label90.Text = "Bar Size"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.CausesValidation = False
        Me.Label49.Location = New System.Drawing.Point(15, 27)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(96, 13)
        Me.Label49.TabIndex = 30
        Me.Label49.Text = "Horizontal Quantity"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.CausesValidation = False
        Me.Label50.Location = New System.Drawing.Point(15, 85)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(100, 13)
        Me.Label50.TabIndex = 31
        Me.Label50.Text = "Vertical bar spacing"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboW1VBar
        '
        Me.CboW1VBar.CausesValidation = False
        Me.CboW1VBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW1VBar.DropDownWidth = 100
        Me.CboW1VBar.FormattingEnabled = True
        Me.CboW1VBar.Location = New System.Drawing.Point(15, 100)
        Me.CboW1VBar.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW1VBar.Name = "CboW1VBar"
        Me.CboW1VBar.Size = New System.Drawing.Size(93, 21)
        Me.CboW1VBar.TabIndex = 4
        '
        'TxtW1TC
        '
        Me.TxtW1TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW1TC.CausesValidation = False
        Me.TxtW1TC.Location = New System.Drawing.Point(112, 283)
        Me.TxtW1TC.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW1TC.Name = "TxtW1TC"
        Me.TxtW1TC.ReadOnly = True
        Me.TxtW1TC.Size = New System.Drawing.Size(44, 13)
        Me.TxtW1TC.TabIndex = 40
        Me.TxtW1TC.TabStop = False
        Me.TxtW1TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CboW1Size
        '
        Me.CboW1Size.CausesValidation = False
        Me.CboW1Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW1Size.FormattingEnabled = True
        Me.CboW1Size.Location = New System.Drawing.Point(59, 20)
        Me.CboW1Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW1Size.Name = "CboW1Size"
        Me.CboW1Size.Size = New System.Drawing.Size(97, 21)
        Me.CboW1Size.TabIndex = 0
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.CausesValidation = False
        Me.Label47.Location = New System.Drawing.Point(22, 49)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(19, 13)
        Me.Label47.TabIndex = 26
        Me.Label47.Text = "LF"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW1Lf
        '
        Me.TxtW1Lf.CausesValidation = False
        Me.TxtW1Lf.Location = New System.Drawing.Point(59, 46)
        Me.TxtW1Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW1Lf.Name = "TxtW1Lf"
        Me.TxtW1Lf.Size = New System.Drawing.Size(97, 20)
        Me.TxtW1Lf.TabIndex = 1
        '
        'LabelSize
        '
        Me.LabelSize.AutoSize = True
        Me.LabelSize.CausesValidation = False
        Me.LabelSize.Location = New System.Drawing.Point(22, 22)
        Me.LabelSize.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSize.Name = "LabelSize"
        Me.LabelSize.Size = New System.Drawing.Size(27, 13)
        Me.LabelSize.TabIndex = 24
        Me.LabelSize.Text = "Size"
        Me.LabelSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.CausesValidation = False
        Me.GroupBox1.Controls.Add(Me.GroupBox14)
        Me.GroupBox1.Controls.Add(Me.TxtW2TC)
        Me.GroupBox1.Controls.Add(Me.CboW2Size)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtW2Lf)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.139131!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(178, 20)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(162, 307)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wall 2"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label2)
        Me.GroupBox14.Controls.Add(Me.TxtW2HBar)
        Me.GroupBox14.Controls.Add(Me.Label3)
        Me.GroupBox14.Controls.Add(Me.Label1)
        Me.GroupBox14.Controls.Add(Me.CboW2VBar)
        Me.GroupBox14.Controls.Add(Me.CboW2BarSize)
        Me.GroupBox14.Location = New System.Drawing.Point(10, 80)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Size = New System.Drawing.Size(142, 199)
        Me.GroupBox14.TabIndex = 52
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "ReBar"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.CausesValidation = False
        Me.Label2.Location = New System.Drawing.Point(22, 27)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Horizontal Quantity"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW2HBar
        '
        Me.TxtW2HBar.CausesValidation = False
        Me.TxtW2HBar.Location = New System.Drawing.Point(25, 42)
        Me.TxtW2HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW2HBar.Name = "TxtW2HBar"
        Me.TxtW2HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtW2HBar.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.CausesValidation = False
        Me.Label3.Location = New System.Drawing.Point(22, 143)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Bar Size"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.CausesValidation = False
        Me.Label1.Location = New System.Drawing.Point(22, 85)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Vertical bar spacing"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboW2VBar
        '
        Me.CboW2VBar.CausesValidation = False
        Me.CboW2VBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW2VBar.DropDownWidth = 100
        Me.CboW2VBar.FormattingEnabled = True
        Me.CboW2VBar.Location = New System.Drawing.Point(25, 100)
        Me.CboW2VBar.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW2VBar.Name = "CboW2VBar"
        Me.CboW2VBar.Size = New System.Drawing.Size(85, 21)
        Me.CboW2VBar.TabIndex = 12
        '
        'CboW2BarSize
        '
        Me.CboW2BarSize.CausesValidation = False
        Me.CboW2BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW2BarSize.DropDownWidth = 100
        Me.CboW2BarSize.FormattingEnabled = True
        Me.CboW2BarSize.Location = New System.Drawing.Point(25, 158)
        Me.CboW2BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW2BarSize.Name = "CboW2BarSize"
        Me.CboW2BarSize.Size = New System.Drawing.Size(85, 21)
        Me.CboW2BarSize.TabIndex = 13
        '
        'TxtW2TC
        '
        Me.TxtW2TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW2TC.CausesValidation = False
        Me.TxtW2TC.Location = New System.Drawing.Point(107, 283)
        Me.TxtW2TC.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW2TC.Name = "TxtW2TC"
        Me.TxtW2TC.ReadOnly = True
        Me.TxtW2TC.Size = New System.Drawing.Size(45, 13)
        Me.TxtW2TC.TabIndex = 40
        Me.TxtW2TC.TabStop = False
        Me.TxtW2TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CboW2Size
        '
        Me.CboW2Size.CausesValidation = False
        Me.CboW2Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboW2Size.FormattingEnabled = True
        Me.CboW2Size.Location = New System.Drawing.Point(56, 19)
        Me.CboW2Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboW2Size.Name = "CboW2Size"
        Me.CboW2Size.Size = New System.Drawing.Size(96, 21)
        Me.CboW2Size.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.CausesValidation = False
        Me.Label5.Location = New System.Drawing.Point(18, 49)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "LF"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW2Lf
        '
        Me.TxtW2Lf.CausesValidation = False
        Me.TxtW2Lf.Location = New System.Drawing.Point(56, 45)
        Me.TxtW2Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtW2Lf.Name = "TxtW2Lf"
        Me.TxtW2Lf.Size = New System.Drawing.Size(96, 20)
        Me.TxtW2Lf.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.CausesValidation = False
        Me.Label6.Location = New System.Drawing.Point(17, 22)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Size"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(540, 374)
        Me.TabControl1.TabIndex = 212
        '
        'TxtTotAbolts
        '
        Me.TxtTotAbolts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtTotAbolts.CausesValidation = False
        Me.TxtTotAbolts.Location = New System.Drawing.Point(549, 231)
        Me.TxtTotAbolts.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTotAbolts.Name = "TxtTotAbolts"
        Me.TxtTotAbolts.ReadOnly = True
        Me.TxtTotAbolts.Size = New System.Drawing.Size(48, 20)
        Me.TxtTotAbolts.TabIndex = 213
        Me.TxtTotAbolts.TabStop = False
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.CausesValidation = False
        Me.Label28.Location = New System.Drawing.Point(601, 234)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(94, 13)
        Me.Label28.TabIndex = 214
        Me.Label28.Text = "Total Anchor Bolts"
        '
        'FrmWalls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 380)
        Me.Controls.Add(Me.TxtTotAbolts)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TxtWTotBar8)
        Me.Controls.Add(Me.TxtWtotBar7)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.LblWallInfo)
        Me.Controls.Add(Me.TxtWTotBar6)
        Me.Controls.Add(Me.TxtWTotBar5)
        Me.Controls.Add(Me.TxtWTotBar4)
        Me.Controls.Add(Me.TxtWTotConc)
        Me.Controls.Add(Me.TxtWTotBar3)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmWalls"
        Me.Text = "Walls"
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GBW1.ResumeLayout(False)
        Me.GBW1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
