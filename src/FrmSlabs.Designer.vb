<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSlabs
    Inherits System.Windows.Forms.Form

    'The form is hidden instead of being disposed.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSlabs))
        Me.GBMaterial = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Txt8BarTotal = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txt7BarTotal = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Txt6BarTot = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Txt5BarTot = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Txt4BarTot = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Txt3bartot = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TxtPolyTot = New System.Windows.Forms.TextBox()
        Me.TxtWireTot = New System.Windows.Forms.TextBox()
        Me.TxtSlabConcTot = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CboS3Thick = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CboS3BarSize = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TxtS3HaunchBar = New System.Windows.Forms.TextBox()
        Me.Txts3HaunchLF = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CboS3Haunch = New System.Windows.Forms.ComboBox()
        Me.TxtS3TCY = New System.Windows.Forms.TextBox()
        Me.TxtS3Waste = New System.Windows.Forms.TextBox()
        Me.TxtS3SF = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CboS2Thick = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CboS2BarSize = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TxtS2HaunchBar = New System.Windows.Forms.TextBox()
        Me.TxtS2HaunchLF = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CboS2Haunch = New System.Windows.Forms.ComboBox()
        Me.TxtS2TCY = New System.Windows.Forms.TextBox()
        Me.TxtS2Waste = New System.Windows.Forms.TextBox()
        Me.TxtS2SF = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CboS1Thick = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CboS1BarSize = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxtS1HaunchBar = New System.Windows.Forms.TextBox()
        Me.TxtS1HaunchLF = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CboS1Haunch = New System.Windows.Forms.ComboBox()
        Me.TxtS1TCY = New System.Windows.Forms.TextBox()
        Me.TxtS1Waste = New System.Windows.Forms.TextBox()
        Me.TxtS1SF = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GBMaterial.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBMaterial
        '
        Me.GBMaterial.Controls.Add(Me.Label11)
        Me.GBMaterial.Controls.Add(Me.Txt8BarTotal)
        Me.GBMaterial.Controls.Add(Me.Label12)
        Me.GBMaterial.Controls.Add(Me.Txt7BarTotal)
        Me.GBMaterial.Controls.Add(Me.Label21)
        Me.GBMaterial.Controls.Add(Me.Txt6BarTot)
        Me.GBMaterial.Controls.Add(Me.Label38)
        Me.GBMaterial.Controls.Add(Me.Txt5BarTot)
        Me.GBMaterial.Controls.Add(Me.Label37)
        Me.GBMaterial.Controls.Add(Me.Txt4BarTot)
        Me.GBMaterial.Controls.Add(Me.Label36)
        Me.GBMaterial.Controls.Add(Me.Txt3bartot)
        Me.GBMaterial.Controls.Add(Me.Label22)
        Me.GBMaterial.Controls.Add(Me.Label20)
        Me.GBMaterial.Controls.Add(Me.Label24)
        Me.GBMaterial.Controls.Add(Me.TxtPolyTot)
        Me.GBMaterial.Controls.Add(Me.TxtWireTot)
        Me.GBMaterial.Controls.Add(Me.TxtSlabConcTot)
        Me.GBMaterial.Location = New System.Drawing.Point(11, 218)
        Me.GBMaterial.Margin = New System.Windows.Forms.Padding(2)
        Me.GBMaterial.Name = "GBMaterial"
        Me.GBMaterial.Padding = New System.Windows.Forms.Padding(2)
        Me.GBMaterial.Size = New System.Drawing.Size(430, 118)
        Me.GBMaterial.TabIndex = 111
        Me.GBMaterial.TabStop = False
        Me.GBMaterial.Text = "Material Totals"
        Me.ToolTip1.SetToolTip(Me.GBMaterial, "Total slab materials")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(363, 88)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "#8 ReBar"
        '
        'Txt8BarTotal
        '
        Me.Txt8BarTotal.Location = New System.Drawing.Point(317, 84)
        Me.Txt8BarTotal.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt8BarTotal.Name = "Txt8BarTotal"
        Me.Txt8BarTotal.ReadOnly = True
        Me.Txt8BarTotal.Size = New System.Drawing.Size(40, 20)
        Me.Txt8BarTotal.TabIndex = 35
        Me.Txt8BarTotal.TabStop = False
        Me.Txt8BarTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(363, 59)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "#7 ReBar"
        '
        'Txt7BarTotal
        '
        Me.Txt7BarTotal.Location = New System.Drawing.Point(317, 55)
        Me.Txt7BarTotal.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt7BarTotal.Name = "Txt7BarTotal"
        Me.Txt7BarTotal.ReadOnly = True
        Me.Txt7BarTotal.Size = New System.Drawing.Size(40, 20)
        Me.Txt7BarTotal.TabIndex = 33
        Me.Txt7BarTotal.TabStop = False
        Me.Txt7BarTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(363, 30)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 13)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "#6 ReBar"
        '
        'Txt6BarTot
        '
        Me.Txt6BarTot.Location = New System.Drawing.Point(317, 26)
        Me.Txt6BarTot.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt6BarTot.Name = "Txt6BarTot"
        Me.Txt6BarTot.ReadOnly = True
        Me.Txt6BarTot.Size = New System.Drawing.Size(40, 20)
        Me.Txt6BarTot.TabIndex = 31
        Me.Txt6BarTot.TabStop = False
        Me.Txt6BarTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(198, 88)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 13)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "#5 ReBar"
        '
        'Txt5BarTot
        '
        Me.Txt5BarTot.Location = New System.Drawing.Point(152, 84)
        Me.Txt5BarTot.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt5BarTot.Name = "Txt5BarTot"
        Me.Txt5BarTot.ReadOnly = True
        Me.Txt5BarTot.Size = New System.Drawing.Size(40, 20)
        Me.Txt5BarTot.TabIndex = 29
        Me.Txt5BarTot.TabStop = False
        Me.Txt5BarTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(198, 59)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 13)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "#4 ReBar"
        '
        'Txt4BarTot
        '
        Me.Txt4BarTot.Location = New System.Drawing.Point(154, 55)
        Me.Txt4BarTot.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt4BarTot.Name = "Txt4BarTot"
        Me.Txt4BarTot.ReadOnly = True
        Me.Txt4BarTot.Size = New System.Drawing.Size(40, 20)
        Me.Txt4BarTot.TabIndex = 27
        Me.Txt4BarTot.TabStop = False
        Me.Txt4BarTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(198, 30)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 13)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "#3 ReBar"
        '
        'Txt3bartot
        '
        Me.Txt3bartot.Location = New System.Drawing.Point(152, 26)
        Me.Txt3bartot.Margin = New System.Windows.Forms.Padding(2)
        Me.Txt3bartot.Name = "Txt3bartot"
        Me.Txt3bartot.ReadOnly = True
        Me.Txt3bartot.Size = New System.Drawing.Size(40, 20)
        Me.Txt3bartot.TabIndex = 25
        Me.Txt3bartot.TabStop = False
        Me.Txt3bartot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(79, 88)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 13)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "SF Poly "
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(69, 59)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 13)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "SF Wire Mesh"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(66, 30)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 13)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Slab Conc."
        '
        'TxtPolyTot
        '
        Me.TxtPolyTot.Location = New System.Drawing.Point(7, 84)
        Me.TxtPolyTot.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtPolyTot.Name = "TxtPolyTot"
        Me.TxtPolyTot.ReadOnly = True
        Me.TxtPolyTot.Size = New System.Drawing.Size(58, 20)
        Me.TxtPolyTot.TabIndex = 19
        Me.TxtPolyTot.TabStop = False
        Me.TxtPolyTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtWireTot
        '
        Me.TxtWireTot.Location = New System.Drawing.Point(7, 55)
        Me.TxtWireTot.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtWireTot.Name = "TxtWireTot"
        Me.TxtWireTot.ReadOnly = True
        Me.TxtWireTot.Size = New System.Drawing.Size(58, 20)
        Me.TxtWireTot.TabIndex = 17
        Me.TxtWireTot.TabStop = False
        Me.TxtWireTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSlabConcTot
        '
        Me.TxtSlabConcTot.Location = New System.Drawing.Point(7, 26)
        Me.TxtSlabConcTot.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtSlabConcTot.Name = "TxtSlabConcTot"
        Me.TxtSlabConcTot.ReadOnly = True
        Me.TxtSlabConcTot.Size = New System.Drawing.Size(58, 20)
        Me.TxtSlabConcTot.TabIndex = 16
        Me.TxtSlabConcTot.TabStop = False
        Me.TxtSlabConcTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.CboS3Thick)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.CboS3BarSize)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.TxtS3HaunchBar)
        Me.GroupBox3.Controls.Add(Me.Txts3HaunchLF)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.CboS3Haunch)
        Me.GroupBox3.Controls.Add(Me.TxtS3TCY)
        Me.GroupBox3.Controls.Add(Me.TxtS3Waste)
        Me.GroupBox3.Controls.Add(Me.TxtS3SF)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Location = New System.Drawing.Point(360, 11)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(166, 199)
        Me.GroupBox3.TabIndex = 110
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Slab 3"
        '
        'CboS3Thick
        '
        Me.CboS3Thick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboS3Thick.FormattingEnabled = True
        Me.CboS3Thick.Location = New System.Drawing.Point(88, 42)
        Me.CboS3Thick.Margin = New System.Windows.Forms.Padding(2)
        Me.CboS3Thick.Name = "CboS3Thick"
        Me.CboS3Thick.Size = New System.Drawing.Size(71, 21)
        Me.CboS3Thick.TabIndex = 32
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(9, 159)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(46, 13)
        Me.Label35.TabIndex = 31
        Me.Label35.Text = "Bar Size"
        '
        'CboS3BarSize
        '
        Me.CboS3BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboS3BarSize.FormattingEnabled = True
        Me.CboS3BarSize.Location = New System.Drawing.Point(88, 159)
        Me.CboS3BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboS3BarSize.Name = "CboS3BarSize"
        Me.CboS3BarSize.Size = New System.Drawing.Size(71, 21)
        Me.CboS3BarSize.TabIndex = 20
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(9, 136)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(59, 13)
        Me.Label34.TabIndex = 29
        Me.Label34.Text = "# of ReBar"
        '
        'TxtS3HaunchBar
        '
        Me.TxtS3HaunchBar.Location = New System.Drawing.Point(88, 136)
        Me.TxtS3HaunchBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS3HaunchBar.Name = "TxtS3HaunchBar"
        Me.TxtS3HaunchBar.Size = New System.Drawing.Size(71, 20)
        Me.TxtS3HaunchBar.TabIndex = 19
        '
        'Txts3HaunchLF
        '
        Me.Txts3HaunchLF.Location = New System.Drawing.Point(88, 114)
        Me.Txts3HaunchLF.Margin = New System.Windows.Forms.Padding(2)
        Me.Txts3HaunchLF.Name = "Txts3HaunchLF"
        Me.Txts3HaunchLF.Size = New System.Drawing.Size(71, 20)
        Me.Txts3HaunchLF.TabIndex = 18
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(9, 112)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 13)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "LF of Haunch"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(9, 89)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(68, 13)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "Haunch Size"
        '
        'CboS3Haunch
        '
        Me.CboS3Haunch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboS3Haunch.DropDownWidth = 100
        Me.CboS3Haunch.FormattingEnabled = True
        Me.CboS3Haunch.Location = New System.Drawing.Point(88, 89)
        Me.CboS3Haunch.Margin = New System.Windows.Forms.Padding(2)
        Me.CboS3Haunch.Name = "CboS3Haunch"
        Me.CboS3Haunch.Size = New System.Drawing.Size(71, 21)
        Me.CboS3Haunch.TabIndex = 17
        '
        'TxtS3TCY
        '
        Me.TxtS3TCY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtS3TCY.Location = New System.Drawing.Point(121, 183)
        Me.TxtS3TCY.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS3TCY.Name = "TxtS3TCY"
        Me.TxtS3TCY.ReadOnly = True
        Me.TxtS3TCY.Size = New System.Drawing.Size(36, 13)
        Me.TxtS3TCY.TabIndex = 23
        Me.TxtS3TCY.TabStop = False
        Me.TxtS3TCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtS3Waste
        '
        Me.TxtS3Waste.Location = New System.Drawing.Point(88, 67)
        Me.TxtS3Waste.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS3Waste.Name = "TxtS3Waste"
        Me.TxtS3Waste.Size = New System.Drawing.Size(71, 20)
        Me.TxtS3Waste.TabIndex = 16
        '
        'TxtS3SF
        '
        Me.TxtS3SF.Location = New System.Drawing.Point(88, 20)
        Me.TxtS3SF.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS3SF.Name = "TxtS3SF"
        Me.TxtS3SF.Size = New System.Drawing.Size(71, 20)
        Me.TxtS3SF.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 66)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Waste"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 20)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Square feet"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 43)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Thickness"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CboS2Thick)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.CboS2BarSize)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.TxtS2HaunchBar)
        Me.GroupBox2.Controls.Add(Me.TxtS2HaunchLF)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.CboS2Haunch)
        Me.GroupBox2.Controls.Add(Me.TxtS2TCY)
        Me.GroupBox2.Controls.Add(Me.TxtS2Waste)
        Me.GroupBox2.Controls.Add(Me.TxtS2SF)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(184, 11)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(166, 199)
        Me.GroupBox2.TabIndex = 109
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Slab 2"
        '
        'CboS2Thick
        '
        Me.CboS2Thick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboS2Thick.FormattingEnabled = True
        Me.CboS2Thick.Location = New System.Drawing.Point(94, 40)
        Me.CboS2Thick.Margin = New System.Windows.Forms.Padding(2)
        Me.CboS2Thick.Name = "CboS2Thick"
        Me.CboS2Thick.Size = New System.Drawing.Size(68, 21)
        Me.CboS2Thick.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.CboS2Thick, "Select slab #2 Thickness")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 158)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 13)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "Bar Size"
        '
        'CboS2BarSize
        '
        Me.CboS2BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboS2BarSize.FormattingEnabled = True
        Me.CboS2BarSize.Location = New System.Drawing.Point(94, 157)
        Me.CboS2BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboS2BarSize.Name = "CboS2BarSize"
        Me.CboS2BarSize.Size = New System.Drawing.Size(68, 21)
        Me.CboS2BarSize.TabIndex = 13
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 135)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(59, 13)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "# of ReBar"
        '
        'TxtS2HaunchBar
        '
        Me.TxtS2HaunchBar.Location = New System.Drawing.Point(94, 135)
        Me.TxtS2HaunchBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS2HaunchBar.Name = "TxtS2HaunchBar"
        Me.TxtS2HaunchBar.Size = New System.Drawing.Size(68, 20)
        Me.TxtS2HaunchBar.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.TxtS2HaunchBar, "Enter the number of horiz. bar in this haunch.")
        '
        'TxtS2HaunchLF
        '
        Me.TxtS2HaunchLF.Location = New System.Drawing.Point(94, 112)
        Me.TxtS2HaunchLF.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS2HaunchLF.Name = "TxtS2HaunchLF"
        Me.TxtS2HaunchLF.Size = New System.Drawing.Size(68, 20)
        Me.TxtS2HaunchLF.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.TxtS2HaunchLF, "Enter the lineal feet for the haunch in slab #2")
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 112)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 13)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "LF of Haunch"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 89)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 13)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "Haunch Size"
        '
        'CboS2Haunch
        '
        Me.CboS2Haunch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboS2Haunch.DropDownWidth = 100
        Me.CboS2Haunch.FormattingEnabled = True
        Me.CboS2Haunch.Location = New System.Drawing.Point(94, 88)
        Me.CboS2Haunch.Margin = New System.Windows.Forms.Padding(2)
        Me.CboS2Haunch.Name = "CboS2Haunch"
        Me.CboS2Haunch.Size = New System.Drawing.Size(68, 21)
        Me.CboS2Haunch.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.CboS2Haunch, "Select the haunch size.")
        '
        'TxtS2TCY
        '
        Me.TxtS2TCY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtS2TCY.Location = New System.Drawing.Point(133, 181)
        Me.TxtS2TCY.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS2TCY.Name = "TxtS2TCY"
        Me.TxtS2TCY.ReadOnly = True
        Me.TxtS2TCY.Size = New System.Drawing.Size(29, 13)
        Me.TxtS2TCY.TabIndex = 23
        Me.TxtS2TCY.TabStop = False
        Me.TxtS2TCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtS2Waste
        '
        Me.TxtS2Waste.Location = New System.Drawing.Point(94, 65)
        Me.TxtS2Waste.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS2Waste.Name = "TxtS2Waste"
        Me.TxtS2Waste.Size = New System.Drawing.Size(68, 20)
        Me.TxtS2Waste.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.TxtS2Waste, "Enter the waste for slab #2")
        '
        'TxtS2SF
        '
        Me.TxtS2SF.Location = New System.Drawing.Point(94, 18)
        Me.TxtS2SF.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS2SF.Name = "TxtS2SF"
        Me.TxtS2SF.Size = New System.Drawing.Size(68, 20)
        Me.TxtS2SF.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.TxtS2SF, "Enter the SF for slab #2")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 66)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Waste"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 20)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Square feet"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 43)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Thickness"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CboS1Thick)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.CboS1BarSize)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.TxtS1HaunchBar)
        Me.GroupBox1.Controls.Add(Me.TxtS1HaunchLF)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.CboS1Haunch)
        Me.GroupBox1.Controls.Add(Me.TxtS1TCY)
        Me.GroupBox1.Controls.Add(Me.TxtS1Waste)
        Me.GroupBox1.Controls.Add(Me.TxtS1SF)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 11)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(162, 199)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Slab 1"
        '
        'CboS1Thick
        '
        Me.CboS1Thick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboS1Thick.FormattingEnabled = True
        Me.CboS1Thick.Location = New System.Drawing.Point(86, 40)
        Me.CboS1Thick.Margin = New System.Windows.Forms.Padding(2)
        Me.CboS1Thick.Name = "CboS1Thick"
        Me.CboS1Thick.Size = New System.Drawing.Size(72, 21)
        Me.CboS1Thick.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.CboS1Thick, "Select the thickness of the first slab")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(4, 162)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 13)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Bar Size"
        '
        'CboS1BarSize
        '
        Me.CboS1BarSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboS1BarSize.FormattingEnabled = True
        Me.CboS1BarSize.Location = New System.Drawing.Point(86, 157)
        Me.CboS1BarSize.Margin = New System.Windows.Forms.Padding(2)
        Me.CboS1BarSize.Name = "CboS1BarSize"
        Me.CboS1BarSize.Size = New System.Drawing.Size(72, 21)
        Me.CboS1BarSize.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.CboS1BarSize, "Select eh bar size in the haunch.")
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(4, 138)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(59, 13)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "# of ReBar"
        '
        'TxtS1HaunchBar
        '
        Me.TxtS1HaunchBar.Location = New System.Drawing.Point(86, 134)
        Me.TxtS1HaunchBar.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS1HaunchBar.Name = "TxtS1HaunchBar"
        Me.TxtS1HaunchBar.Size = New System.Drawing.Size(72, 20)
        Me.TxtS1HaunchBar.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TxtS1HaunchBar, "enter the number of horizontle bars in the haunch.")
        '
        'TxtS1HaunchLF
        '
        Me.TxtS1HaunchLF.Location = New System.Drawing.Point(86, 111)
        Me.TxtS1HaunchLF.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS1HaunchLF.Name = "TxtS1HaunchLF"
        Me.TxtS1HaunchLF.Size = New System.Drawing.Size(72, 20)
        Me.TxtS1HaunchLF.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TxtS1HaunchLF, "enter the total lineal feet for the haunch in the first slab")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(4, 115)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 13)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "LF of Haunch"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(4, 92)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(68, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Haunch Size"
        '
        'CboS1Haunch
        '
        Me.CboS1Haunch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboS1Haunch.DropDownWidth = 100
        Me.CboS1Haunch.FormattingEnabled = True
        Me.CboS1Haunch.Location = New System.Drawing.Point(86, 87)
        Me.CboS1Haunch.Margin = New System.Windows.Forms.Padding(2)
        Me.CboS1Haunch.Name = "CboS1Haunch"
        Me.CboS1Haunch.Size = New System.Drawing.Size(72, 21)
        Me.CboS1Haunch.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.CboS1Haunch, "Select the haunch size in the first slab")
        '
        'TxtS1TCY
        '
        Me.TxtS1TCY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtS1TCY.Location = New System.Drawing.Point(127, 180)
        Me.TxtS1TCY.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS1TCY.Name = "TxtS1TCY"
        Me.TxtS1TCY.ReadOnly = True
        Me.TxtS1TCY.Size = New System.Drawing.Size(33, 13)
        Me.TxtS1TCY.TabIndex = 12
        Me.TxtS1TCY.TabStop = False
        Me.TxtS1TCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtS1Waste
        '
        Me.TxtS1Waste.Location = New System.Drawing.Point(86, 64)
        Me.TxtS1Waste.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS1Waste.Name = "TxtS1Waste"
        Me.TxtS1Waste.Size = New System.Drawing.Size(72, 20)
        Me.TxtS1Waste.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TxtS1Waste, "enter the total waste to calculate for the first slab")
        '
        'TxtS1SF
        '
        Me.TxtS1SF.Location = New System.Drawing.Point(86, 17)
        Me.TxtS1SF.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtS1SF.Name = "TxtS1SF"
        Me.TxtS1SF.Size = New System.Drawing.Size(72, 20)
        Me.TxtS1SF.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TxtS1SF, "Enter the total square feet in the first slab")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 68)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Waste"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 21)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Square feet"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 45)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Thickness"
        '
        'FrmSlabs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 347)
        Me.Controls.Add(Me.GBMaterial)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSlabs"
        Me.Text = "Slabs"
        Me.GBMaterial.ResumeLayout(False)
        Me.GBMaterial.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBMaterial As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Txt8BarTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt7BarTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Txt6BarTot As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Txt5BarTot As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Txt4BarTot As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Txt3bartot As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TxtPolyTot As System.Windows.Forms.TextBox
    Friend WithEvents TxtWireTot As System.Windows.Forms.TextBox
    Friend WithEvents TxtSlabConcTot As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CboS3Thick As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CboS3BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TxtS3HaunchBar As System.Windows.Forms.TextBox
    Friend WithEvents Txts3HaunchLF As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CboS3Haunch As System.Windows.Forms.ComboBox
    Friend WithEvents TxtS3TCY As System.Windows.Forms.TextBox
    Friend WithEvents TxtS3Waste As System.Windows.Forms.TextBox
    Friend WithEvents TxtS3SF As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CboS2Thick As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents CboS2BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TxtS2HaunchBar As System.Windows.Forms.TextBox
    Friend WithEvents TxtS2HaunchLF As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CboS2Haunch As System.Windows.Forms.ComboBox
    Friend WithEvents TxtS2TCY As System.Windows.Forms.TextBox
    Friend WithEvents TxtS2Waste As System.Windows.Forms.TextBox
    Friend WithEvents TxtS2SF As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CboS1Thick As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents CboS1BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TxtS1HaunchBar As System.Windows.Forms.TextBox
    Friend WithEvents TxtS1HaunchLF As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CboS1Haunch As System.Windows.Forms.ComboBox
    Friend WithEvents TxtS1TCY As System.Windows.Forms.TextBox
    Friend WithEvents TxtS1Waste As System.Windows.Forms.TextBox
    Friend WithEvents TxtS1SF As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
