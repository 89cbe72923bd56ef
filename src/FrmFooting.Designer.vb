<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFooting
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFooting))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TxtTot8Bar = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TxtFtgTotConc = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TxtTot3Bar = New System.Windows.Forms.TextBox
        Me.TxtTot7Bar = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TxtTot6Bar = New System.Windows.Forms.TextBox
        Me.TxtTot4Bar = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtTot5Bar = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TxtF1Bulk = New System.Windows.Forms.TextBox
        Me.CboF1Size = New System.Windows.Forms.ComboBox
        Me.TxtF1Waste = New System.Windows.Forms.TextBox
        Me.TxtF1Lf = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CbP2Footing1 = New System.Windows.Forms.CheckBox
        Me.TxtP2Number = New System.Windows.Forms.TextBox
        Me.CbP2Footing2 = New System.Windows.Forms.CheckBox
        Me.CboP2Size = New System.Windows.Forms.ComboBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TxtP1Number = New System.Windows.Forms.TextBox
        Me.CboP1Size = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CbP1Footing1 = New System.Windows.Forms.CheckBox
        Me.CbP1Footing2 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TxtF2Bulk = New System.Windows.Forms.TextBox
        Me.TxtF2Waste = New System.Windows.Forms.TextBox
        Me.TxtF2Lf = New System.Windows.Forms.TextBox
        Me.CboF2Size = New System.Windows.Forms.ComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.CboF2CrossSpace = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.CboF2BarSize = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TxtF2HBar = New System.Windows.Forms.TextBox
        Me.CboF2Dowel = New System.Windows.Forms.ComboBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CboF1CrossSpace = New System.Windows.Forms.ComboBox
        Me.CboF1BarSize = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TxtF1HBar = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.CboF1Dowel = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(406, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(170, 316)
        Me.Panel1.TabIndex = 92
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.TxtTot8Bar)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.TxtFtgTotConc)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.TxtTot3Bar)
        Me.GroupBox4.Controls.Add(Me.TxtTot7Bar)
        Me.GroupBox4.Controls.Add(Me.Label104)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label105)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.TxtTot6Bar)
        Me.GroupBox4.Controls.Add(Me.TxtTot4Bar)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.TxtTot5Bar)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(144, 288)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Footing Materials"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(113, 243)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "LF"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.CausesValidation = False
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(5, 41)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Concrete"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTot8Bar
        '
        Me.TxtTot8Bar.BackColor = System.Drawing.SystemColors.Control
        Me.TxtTot8Bar.CausesValidation = False
        Me.TxtTot8Bar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTot8Bar.Location = New System.Drawing.Point(66, 239)
        Me.TxtTot8Bar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTot8Bar.Name = "TxtTot8Bar"
        Me.TxtTot8Bar.ReadOnly = True
        Me.TxtTot8Bar.Size = New System.Drawing.Size(43, 20)
        Me.TxtTot8Bar.TabIndex = 19
        Me.TxtTot8Bar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtTot8Bar, "Total #8 Footing Bar")
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.CausesValidation = False
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(5, 74)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 13)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "#3 Bar"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.CausesValidation = False
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(5, 241)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "#8 Bar"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtFtgTotConc
        '
        Me.TxtFtgTotConc.BackColor = System.Drawing.SystemColors.Control
        Me.TxtFtgTotConc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtFtgTotConc.Location = New System.Drawing.Point(65, 39)
        Me.TxtFtgTotConc.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtFtgTotConc.Name = "TxtFtgTotConc"
        Me.TxtFtgTotConc.ReadOnly = True
        Me.TxtFtgTotConc.Size = New System.Drawing.Size(43, 20)
        Me.TxtFtgTotConc.TabIndex = 2
        Me.TxtFtgTotConc.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtFtgTotConc, "Total Footing Concrete")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(112, 208)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "LF"
        '
        'TxtTot3Bar
        '
        Me.TxtTot3Bar.BackColor = System.Drawing.SystemColors.Control
        Me.TxtTot3Bar.CausesValidation = False
        Me.TxtTot3Bar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTot3Bar.Location = New System.Drawing.Point(65, 73)
        Me.TxtTot3Bar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTot3Bar.Name = "TxtTot3Bar"
        Me.TxtTot3Bar.ReadOnly = True
        Me.TxtTot3Bar.Size = New System.Drawing.Size(43, 20)
        Me.TxtTot3Bar.TabIndex = 3
        Me.TxtTot3Bar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtTot3Bar, "Total footing #3 Bar")
        '
        'TxtTot7Bar
        '
        Me.TxtTot7Bar.BackColor = System.Drawing.SystemColors.Control
        Me.TxtTot7Bar.CausesValidation = False
        Me.TxtTot7Bar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTot7Bar.Location = New System.Drawing.Point(65, 206)
        Me.TxtTot7Bar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTot7Bar.Name = "TxtTot7Bar"
        Me.TxtTot7Bar.ReadOnly = True
        Me.TxtTot7Bar.Size = New System.Drawing.Size(43, 20)
        Me.TxtTot7Bar.TabIndex = 16
        Me.TxtTot7Bar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtTot7Bar, "Total #7 Footing Bar")
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label104.Location = New System.Drawing.Point(113, 42)
        Me.Label104.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(21, 13)
        Me.Label104.TabIndex = 4
        Me.Label104.Text = "CY"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.CausesValidation = False
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(5, 207)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "#7 Bar"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label105.Location = New System.Drawing.Point(112, 75)
        Me.Label105.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(19, 13)
        Me.Label105.TabIndex = 5
        Me.Label105.Text = "LF"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(112, 175)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "LF"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.CausesValidation = False
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(5, 107)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(39, 13)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "#4 Bar"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTot6Bar
        '
        Me.TxtTot6Bar.BackColor = System.Drawing.SystemColors.Control
        Me.TxtTot6Bar.CausesValidation = False
        Me.TxtTot6Bar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTot6Bar.Location = New System.Drawing.Point(65, 173)
        Me.TxtTot6Bar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTot6Bar.Name = "TxtTot6Bar"
        Me.TxtTot6Bar.ReadOnly = True
        Me.TxtTot6Bar.Size = New System.Drawing.Size(43, 20)
        Me.TxtTot6Bar.TabIndex = 13
        Me.TxtTot6Bar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtTot6Bar, "Total Footing #6 Bar")
        '
        'TxtTot4Bar
        '
        Me.TxtTot4Bar.BackColor = System.Drawing.SystemColors.Control
        Me.TxtTot4Bar.CausesValidation = False
        Me.TxtTot4Bar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTot4Bar.Location = New System.Drawing.Point(65, 106)
        Me.TxtTot4Bar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTot4Bar.Name = "TxtTot4Bar"
        Me.TxtTot4Bar.ReadOnly = True
        Me.TxtTot4Bar.Size = New System.Drawing.Size(43, 20)
        Me.TxtTot4Bar.TabIndex = 7
        Me.TxtTot4Bar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtTot4Bar, "Total #4 Bar")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.CausesValidation = False
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(5, 174)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "#6 Bar"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label86.Location = New System.Drawing.Point(112, 109)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(19, 13)
        Me.Label86.TabIndex = 8
        Me.Label86.Text = "LF"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(112, 143)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "LF"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.CausesValidation = False
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(5, 141)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "#5 Bar"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTot5Bar
        '
        Me.TxtTot5Bar.BackColor = System.Drawing.SystemColors.Control
        Me.TxtTot5Bar.CausesValidation = False
        Me.TxtTot5Bar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTot5Bar.Location = New System.Drawing.Point(65, 139)
        Me.TxtTot5Bar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTot5Bar.Name = "TxtTot5Bar"
        Me.TxtTot5Bar.ReadOnly = True
        Me.TxtTot5Bar.Size = New System.Drawing.Size(43, 20)
        Me.TxtTot5Bar.TabIndex = 10
        Me.TxtTot5Bar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtTot5Bar, "Total #5 Footing Bar")
        '
        'TxtF1Bulk
        '
        Me.TxtF1Bulk.CausesValidation = False
        Me.TxtF1Bulk.Location = New System.Drawing.Point(243, 46)
        Me.TxtF1Bulk.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtF1Bulk.Name = "TxtF1Bulk"
        Me.TxtF1Bulk.Size = New System.Drawing.Size(35, 20)
        Me.TxtF1Bulk.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.TxtF1Bulk, "Input the total number of bulkheads (steps in footings) in the first footing.")
        '
        'CboF1Size
        '
        Me.CboF1Size.CausesValidation = False
        Me.CboF1Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboF1Size.DropDownWidth = 85
        Me.CboF1Size.FormattingEnabled = True
        Me.CboF1Size.Location = New System.Drawing.Point(17, 46)
        Me.CboF1Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboF1Size.Name = "CboF1Size"
        Me.CboF1Size.Size = New System.Drawing.Size(104, 21)
        Me.CboF1Size.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.CboF1Size, "Select size of first footing.")
        '
        'TxtF1Waste
        '
        Me.TxtF1Waste.CausesValidation = False
        Me.TxtF1Waste.Location = New System.Drawing.Point(317, 46)
        Me.TxtF1Waste.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtF1Waste.Name = "TxtF1Waste"
        Me.TxtF1Waste.Size = New System.Drawing.Size(40, 20)
        Me.TxtF1Waste.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.TxtF1Waste, "Input the percent of waste to use for the first footing.")
        '
        'TxtF1Lf
        '
        Me.TxtF1Lf.CausesValidation = False
        Me.TxtF1Lf.Location = New System.Drawing.Point(150, 46)
        Me.TxtF1Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtF1Lf.Name = "TxtF1Lf"
        Me.TxtF1Lf.Size = New System.Drawing.Size(54, 20)
        Me.TxtF1Lf.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.TxtF1Lf, "Input total footage for the first footing.")
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(398, 290)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Pier Footings"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(248, 196)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Free standing pier"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(251, 211)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(106, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(27, 211)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(96, 56)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label2)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.CbP2Footing1)
        Me.GroupBox10.Controls.Add(Me.TxtP2Number)
        Me.GroupBox10.Controls.Add(Me.CbP2Footing2)
        Me.GroupBox10.Controls.Add(Me.CboP2Size)
        Me.GroupBox10.Location = New System.Drawing.Point(205, 13)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(152, 152)
        Me.GroupBox10.TabIndex = 29
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Pier #2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.CausesValidation = False
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Num of Piers"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.CausesValidation = False
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(16, 59)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Pier Size"
        '
        'CbP2Footing1
        '
        Me.CbP2Footing1.AutoSize = True
        Me.CbP2Footing1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CbP2Footing1.Location = New System.Drawing.Point(5, 103)
        Me.CbP2Footing1.Margin = New System.Windows.Forms.Padding(2)
        Me.CbP2Footing1.Name = "CbP2Footing1"
        Me.CbP2Footing1.Size = New System.Drawing.Size(132, 17)
        Me.CbP2Footing1.TabIndex = 0
        Me.CbP2Footing1.Text = "Embedded in footing 1"
        '
        'TxtP2Number
        '
        Me.TxtP2Number.CausesValidation = False
        Me.TxtP2Number.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtP2Number.Location = New System.Drawing.Point(19, 31)
        Me.TxtP2Number.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtP2Number.Name = "TxtP2Number"
        Me.TxtP2Number.Size = New System.Drawing.Size(63, 20)
        Me.TxtP2Number.TabIndex = 18
        '
        'CbP2Footing2
        '
        Me.CbP2Footing2.AutoSize = True
        Me.CbP2Footing2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CbP2Footing2.Location = New System.Drawing.Point(5, 124)
        Me.CbP2Footing2.Margin = New System.Windows.Forms.Padding(2)
        Me.CbP2Footing2.Name = "CbP2Footing2"
        Me.CbP2Footing2.Size = New System.Drawing.Size(132, 17)
        Me.CbP2Footing2.TabIndex = 1
        Me.CbP2Footing2.Text = "Embedded in footing 2"
        '
        'CboP2Size
        '
        Me.CboP2Size.CausesValidation = False
        Me.CboP2Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboP2Size.DropDownWidth = 135
        Me.CboP2Size.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboP2Size.FormattingEnabled = True
        Me.CboP2Size.Location = New System.Drawing.Point(19, 75)
        Me.CboP2Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboP2Size.Name = "CboP2Size"
        Me.CboP2Size.Size = New System.Drawing.Size(84, 21)
        Me.CboP2Size.TabIndex = 19
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TxtP1Number)
        Me.GroupBox7.Controls.Add(Me.CboP1Size)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.CbP1Footing1)
        Me.GroupBox7.Controls.Add(Me.CbP1Footing2)
        Me.GroupBox7.Location = New System.Drawing.Point(27, 13)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(142, 152)
        Me.GroupBox7.TabIndex = 28
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Pier #1"
        '
        'TxtP1Number
        '
        Me.TxtP1Number.CausesValidation = False
        Me.TxtP1Number.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtP1Number.Location = New System.Drawing.Point(22, 31)
        Me.TxtP1Number.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtP1Number.Name = "TxtP1Number"
        Me.TxtP1Number.Size = New System.Drawing.Size(66, 20)
        Me.TxtP1Number.TabIndex = 18
        '
        'CboP1Size
        '
        Me.CboP1Size.CausesValidation = False
        Me.CboP1Size.DisplayMember = "SizeConst"
        Me.CboP1Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboP1Size.DropDownWidth = 135
        Me.CboP1Size.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboP1Size.FormattingEnabled = True
        Me.CboP1Size.Location = New System.Drawing.Point(22, 75)
        Me.CboP1Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboP1Size.Name = "CboP1Size"
        Me.CboP1Size.Size = New System.Drawing.Size(86, 21)
        Me.CboP1Size.TabIndex = 19
        Me.CboP1Size.ValueMember = "SizeConst"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.CausesValidation = False
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(19, 16)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Num of Piers"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.CausesValidation = False
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(19, 59)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Pier Size"
        '
        'CbP1Footing1
        '
        Me.CbP1Footing1.AutoSize = True
        Me.CbP1Footing1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CbP1Footing1.Location = New System.Drawing.Point(5, 103)
        Me.CbP1Footing1.Margin = New System.Windows.Forms.Padding(2)
        Me.CbP1Footing1.Name = "CbP1Footing1"
        Me.CbP1Footing1.Size = New System.Drawing.Size(132, 17)
        Me.CbP1Footing1.TabIndex = 0
        Me.CbP1Footing1.Text = "Embedded in footing 1"
        '
        'CbP1Footing2
        '
        Me.CbP1Footing2.AutoSize = True
        Me.CbP1Footing2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CbP1Footing2.Location = New System.Drawing.Point(5, 124)
        Me.CbP1Footing2.Margin = New System.Windows.Forms.Padding(2)
        Me.CbP1Footing2.Name = "CbP1Footing2"
        Me.CbP1Footing2.Size = New System.Drawing.Size(132, 17)
        Me.CbP1Footing2.TabIndex = 1
        Me.CbP1Footing2.Text = "Embedded in footing 2"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(24, 196)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(179, 13)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "Embedded pier in continuous footing"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(398, 290)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Footing #2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.TxtF2Bulk)
        Me.GroupBox8.Controls.Add(Me.TxtF2Waste)
        Me.GroupBox8.Controls.Add(Me.TxtF2Lf)
        Me.GroupBox8.Controls.Add(Me.CboF2Size)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(375, 88)
        Me.GroupBox8.TabIndex = 29
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Footing #2 Concrete"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.CausesValidation = False
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(147, 31)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Lineal Feet"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.CausesValidation = False
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(314, 31)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(49, 13)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "% Waste"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.CausesValidation = False
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(14, 31)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 13)
        Me.Label26.TabIndex = 22
        Me.Label26.Text = "Select Size"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.CausesValidation = False
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(240, 31)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(57, 13)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "Bulkheads"
        '
        'TxtF2Bulk
        '
        Me.TxtF2Bulk.CausesValidation = False
        Me.TxtF2Bulk.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtF2Bulk.Location = New System.Drawing.Point(243, 46)
        Me.TxtF2Bulk.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtF2Bulk.Name = "TxtF2Bulk"
        Me.TxtF2Bulk.Size = New System.Drawing.Size(35, 20)
        Me.TxtF2Bulk.TabIndex = 9
        '
        'TxtF2Waste
        '
        Me.TxtF2Waste.CausesValidation = False
        Me.TxtF2Waste.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtF2Waste.Location = New System.Drawing.Point(317, 46)
        Me.TxtF2Waste.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtF2Waste.Name = "TxtF2Waste"
        Me.TxtF2Waste.Size = New System.Drawing.Size(40, 20)
        Me.TxtF2Waste.TabIndex = 10
        '
        'TxtF2Lf
        '
        Me.TxtF2Lf.CausesValidation = False
        Me.TxtF2Lf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtF2Lf.Location = New System.Drawing.Point(150, 46)
        Me.TxtF2Lf.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtF2Lf.Name = "TxtF2Lf"
        Me.TxtF2Lf.Size = New System.Drawing.Size(54, 20)
        Me.TxtF2Lf.TabIndex = 8
        '
        'CboF2Size
        '
        Me.CboF2Size.CausesValidation = False
        Me.CboF2Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboF2Size.DropDownWidth = 85
        Me.CboF2Size.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboF2Size.FormattingEnabled = True
        Me.CboF2Size.Location = New System.Drawing.Point(17, 46)
        Me.CboF2Size.Margin = New System.Windows.Forms.Padding(2)
        Me.CboF2Size.Name = "CboF2Size"
        Me.CboF2Size.Size = New System.Drawing.Size(103, 21)
        Me.CboF2Size.TabIndex = 7
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.CboF2CrossSpace)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.CboF2BarSize)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.TxtF2HBar)
        Me.GroupBox6.Controls.Add(Me.CboF2Dowel)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 100)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(375, 137)
        Me.GroupBox6.TabIndex = 30
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Footing #2 Re-Bar"
        '
        'Label21
        '
        Me.Label21.CausesValidation = False
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(184, 31)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 16)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "ReBar Size"
        '
        'CboF2CrossSpace
        '
        Me.CboF2CrossSpace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboF2CrossSpace.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboF2CrossSpace.FormattingEnabled = True
        Me.CboF2CrossSpace.Location = New System.Drawing.Point(187, 102)
        Me.CboF2CrossSpace.Margin = New System.Windows.Forms.Padding(2)
        Me.CboF2CrossSpace.Name = "CboF2CrossSpace"
        Me.CboF2CrossSpace.Size = New System.Drawing.Size(116, 21)
        Me.CboF2CrossSpace.TabIndex = 16
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.CausesValidation = False
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(14, 31)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 13)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "# of Re-Bar"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.CausesValidation = False
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(14, 87)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(106, 13)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "Footing/Wall Dowels"
        '
        'CboF2BarSize
        '
        Me.CboF2BarSize.CausesValidation = False
        Me.CboF2BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboF2BarSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboF2BarSize.FormattingEnabled = True
        Me.CboF2BarSize.Location = New System.Drawing.Point(187, 49)
        Me.CboF2BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboF2BarSize.Name = "CboF2BarSize"
        Me.CboF2BarSize.Size = New System.Drawing.Size(79, 21)
        Me.CboF2BarSize.TabIndex = 13
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.CausesValidation = False
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(184, 87)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 13)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "Cross Bars"
        '
        'TxtF2HBar
        '
        Me.TxtF2HBar.CausesValidation = False
        Me.TxtF2HBar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtF2HBar.Location = New System.Drawing.Point(17, 47)
        Me.TxtF2HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtF2HBar.Name = "TxtF2HBar"
        Me.TxtF2HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtF2HBar.TabIndex = 12
        '
        'CboF2Dowel
        '
        Me.CboF2Dowel.CausesValidation = False
        Me.CboF2Dowel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboF2Dowel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboF2Dowel.FormattingEnabled = True
        Me.CboF2Dowel.Location = New System.Drawing.Point(17, 102)
        Me.CboF2Dowel.Margin = New System.Windows.Forms.Padding(2)
        Me.CboF2Dowel.Name = "CboF2Dowel"
        Me.CboF2Dowel.Size = New System.Drawing.Size(121, 21)
        Me.CboF2Dowel.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(398, 290)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Footing #1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CboF1CrossSpace)
        Me.GroupBox2.Controls.Add(Me.CboF1BarSize)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.TxtF1HBar)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.CboF1Dowel)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(375, 137)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Footing #1 Re-Bar"
        '
        'CboF1CrossSpace
        '
        Me.CboF1CrossSpace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboF1CrossSpace.FormattingEnabled = True
        Me.CboF1CrossSpace.Location = New System.Drawing.Point(186, 101)
        Me.CboF1CrossSpace.Name = "CboF1CrossSpace"
        Me.CboF1CrossSpace.Size = New System.Drawing.Size(121, 21)
        Me.CboF1CrossSpace.TabIndex = 26
        '
        'CboF1BarSize
        '
        Me.CboF1BarSize.CausesValidation = False
        Me.CboF1BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboF1BarSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboF1BarSize.FormattingEnabled = True
        Me.CboF1BarSize.Location = New System.Drawing.Point(187, 45)
        Me.CboF1BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboF1BarSize.Name = "CboF1BarSize"
        Me.CboF1BarSize.Size = New System.Drawing.Size(80, 21)
        Me.CboF1BarSize.TabIndex = 20
        '
        'Label35
        '
        Me.Label35.CausesValidation = False
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(184, 31)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 16)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "ReBar Size"
        '
        'TxtF1HBar
        '
        Me.TxtF1HBar.CausesValidation = False
        Me.TxtF1HBar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtF1HBar.Location = New System.Drawing.Point(17, 48)
        Me.TxtF1HBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtF1HBar.Name = "TxtF1HBar"
        Me.TxtF1HBar.Size = New System.Drawing.Size(44, 20)
        Me.TxtF1HBar.TabIndex = 18
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.CausesValidation = False
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(14, 31)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 13)
        Me.Label34.TabIndex = 21
        Me.Label34.Text = "# of Re-Bar"
        '
        'CboF1Dowel
        '
        Me.CboF1Dowel.CausesValidation = False
        Me.CboF1Dowel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboF1Dowel.DropDownWidth = 89
        Me.CboF1Dowel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboF1Dowel.FormattingEnabled = True
        Me.CboF1Dowel.Location = New System.Drawing.Point(16, 102)
        Me.CboF1Dowel.Margin = New System.Windows.Forms.Padding(2)
        Me.CboF1Dowel.Name = "CboF1Dowel"
        Me.CboF1Dowel.Size = New System.Drawing.Size(122, 21)
        Me.CboF1Dowel.TabIndex = 17
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.CausesValidation = False
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(13, 87)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(106, 13)
        Me.Label33.TabIndex = 19
        Me.Label33.Text = "Footing/Wall Dowels"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.CausesValidation = False
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(183, 87)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Cross Bars"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.TxtF1Lf)
        Me.GroupBox1.Controls.Add(Me.Label89)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.TxtF1Waste)
        Me.GroupBox1.Controls.Add(Me.CboF1Size)
        Me.GroupBox1.Controls.Add(Me.TxtF1Bulk)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(375, 88)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Footing #1 Concrete"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.CausesValidation = False
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(147, 31)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 13)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "Lineal Feet"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.CausesValidation = False
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(314, 31)
        Me.Label89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(49, 13)
        Me.Label89.TabIndex = 21
        Me.Label89.Text = "% Waste"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.CausesValidation = False
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(14, 31)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 13)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "Select Size"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.CausesValidation = False
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(240, 31)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 13)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Bulkheads"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(406, 316)
        Me.TabControl1.TabIndex = 93
        '
        'FrmFooting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 316)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmFooting"
        Me.Text = "Footings"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TxtTot8Bar As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtFtgTotConc As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtTot3Bar As System.Windows.Forms.TextBox
    Friend WithEvents TxtTot7Bar As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TxtTot6Bar As System.Windows.Forms.TextBox
    Friend WithEvents TxtTot4Bar As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtTot5Bar As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CbP2Footing1 As System.Windows.Forms.CheckBox
    Friend WithEvents TxtP2Number As System.Windows.Forms.TextBox
    Friend WithEvents CbP2Footing2 As System.Windows.Forms.CheckBox
    Friend WithEvents CboP2Size As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtP1Number As System.Windows.Forms.TextBox
    Friend WithEvents CboP1Size As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CbP1Footing1 As System.Windows.Forms.CheckBox
    Friend WithEvents CbP1Footing2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TxtF2Bulk As System.Windows.Forms.TextBox
    Friend WithEvents TxtF2Waste As System.Windows.Forms.TextBox
    Friend WithEvents TxtF2Lf As System.Windows.Forms.TextBox
    Friend WithEvents CboF2Size As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CboF2CrossSpace As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CboF2BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TxtF2HBar As System.Windows.Forms.TextBox
    Friend WithEvents CboF2Dowel As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CboF1CrossSpace As System.Windows.Forms.ComboBox
    Friend WithEvents CboF1BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TxtF1HBar As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CboF1Dowel As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtF1Lf As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TxtF1Waste As System.Windows.Forms.TextBox
    Friend WithEvents CboF1Size As System.Windows.Forms.ComboBox
    Friend WithEvents TxtF1Bulk As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
End Class
