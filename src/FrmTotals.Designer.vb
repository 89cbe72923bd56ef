<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTotals
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTotals))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtTotalConc = New System.Windows.Forms.TextBox
        Me.Txt3bar = New System.Windows.Forms.TextBox
        Me.Txt4bar = New System.Windows.Forms.TextBox
        Me.Txt5bar = New System.Windows.Forms.TextBox
        Me.Txt6bar = New System.Windows.Forms.TextBox
        Me.Txt7bar = New System.Windows.Forms.TextBox
        Me.Txt8bar = New System.Windows.Forms.TextBox
        Me.Txtabolt = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TxtSlabWire = New System.Windows.Forms.TextBox
        Me.TxtSlabPoly = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Total Concrete"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Total #3 Re-Bar"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Total #4 Re-Bar"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Total #5 Re-Bar"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Total #6 Re-Bar"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Total #7 Re-Bar"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Total #8 Re-Bar"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 249)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Total Wall A. Bolts"
        '
        'TxtTotalConc
        '
        Me.TxtTotalConc.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtTotalConc.Location = New System.Drawing.Point(114, 57)
        Me.TxtTotalConc.Name = "TxtTotalConc"
        Me.TxtTotalConc.ReadOnly = True
        Me.TxtTotalConc.Size = New System.Drawing.Size(53, 20)
        Me.TxtTotalConc.TabIndex = 13
        '
        'Txt3bar
        '
        Me.Txt3bar.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt3bar.Location = New System.Drawing.Point(114, 84)
        Me.Txt3bar.Name = "Txt3bar"
        Me.Txt3bar.ReadOnly = True
        Me.Txt3bar.Size = New System.Drawing.Size(53, 20)
        Me.Txt3bar.TabIndex = 14
        '
        'Txt4bar
        '
        Me.Txt4bar.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt4bar.Location = New System.Drawing.Point(114, 111)
        Me.Txt4bar.Name = "Txt4bar"
        Me.Txt4bar.ReadOnly = True
        Me.Txt4bar.Size = New System.Drawing.Size(53, 20)
        Me.Txt4bar.TabIndex = 15
        '
        'Txt5bar
        '
        Me.Txt5bar.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt5bar.Location = New System.Drawing.Point(114, 138)
        Me.Txt5bar.Name = "Txt5bar"
        Me.Txt5bar.ReadOnly = True
        Me.Txt5bar.Size = New System.Drawing.Size(53, 20)
        Me.Txt5bar.TabIndex = 16
        '
        'Txt6bar
        '
        Me.Txt6bar.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt6bar.Location = New System.Drawing.Point(114, 165)
        Me.Txt6bar.Name = "Txt6bar"
        Me.Txt6bar.ReadOnly = True
        Me.Txt6bar.Size = New System.Drawing.Size(53, 20)
        Me.Txt6bar.TabIndex = 17
        '
        'Txt7bar
        '
        Me.Txt7bar.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt7bar.Location = New System.Drawing.Point(114, 192)
        Me.Txt7bar.Name = "Txt7bar"
        Me.Txt7bar.ReadOnly = True
        Me.Txt7bar.Size = New System.Drawing.Size(53, 20)
        Me.Txt7bar.TabIndex = 18
        '
        'Txt8bar
        '
        Me.Txt8bar.BackColor = System.Drawing.Color.Gainsboro
        Me.Txt8bar.Location = New System.Drawing.Point(114, 219)
        Me.Txt8bar.Name = "Txt8bar"
        Me.Txt8bar.ReadOnly = True
        Me.Txt8bar.Size = New System.Drawing.Size(53, 20)
        Me.Txt8bar.TabIndex = 19
        '
        'Txtabolt
        '
        Me.Txtabolt.BackColor = System.Drawing.Color.Gainsboro
        Me.Txtabolt.Location = New System.Drawing.Point(114, 246)
        Me.Txtabolt.Name = "Txtabolt"
        Me.Txtabolt.ReadOnly = True
        Me.Txtabolt.Size = New System.Drawing.Size(53, 20)
        Me.Txtabolt.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(22, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(161, 24)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Foundation Totals"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(173, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "CY"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(173, 87)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "LF"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(173, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "LF"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(173, 141)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "LF"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(173, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "LF"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(173, 195)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "LF"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(173, 222)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "LF"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(173, 249)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Bolts"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(174, 305)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Rolls"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(173, 278)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Rolls"
        '
        'TxtSlabWire
        '
        Me.TxtSlabWire.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtSlabWire.Location = New System.Drawing.Point(114, 302)
        Me.TxtSlabWire.Name = "TxtSlabWire"
        Me.TxtSlabWire.ReadOnly = True
        Me.TxtSlabWire.Size = New System.Drawing.Size(53, 20)
        Me.TxtSlabWire.TabIndex = 34
        '
        'TxtSlabPoly
        '
        Me.TxtSlabPoly.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtSlabPoly.Location = New System.Drawing.Point(114, 275)
        Me.TxtSlabPoly.Name = "TxtSlabPoly"
        Me.TxtSlabPoly.ReadOnly = True
        Me.TxtSlabPoly.Size = New System.Drawing.Size(53, 20)
        Me.TxtSlabPoly.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 305)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 13)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "Total Slab Wiremesh"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 278)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(78, 13)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Total Slab Poly"
        '
        'FrmTotals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(210, 346)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TxtSlabWire)
        Me.Controls.Add(Me.TxtSlabPoly)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Txtabolt)
        Me.Controls.Add(Me.Txt8bar)
        Me.Controls.Add(Me.Txt7bar)
        Me.Controls.Add(Me.Txt6bar)
        Me.Controls.Add(Me.Txt5bar)
        Me.Controls.Add(Me.Txt4bar)
        Me.Controls.Add(Me.Txt3bar)
        Me.Controls.Add(Me.TxtTotalConc)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmTotals"
        Me.Text = "Totals"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtTotalConc As System.Windows.Forms.TextBox
    Friend WithEvents Txt3bar As System.Windows.Forms.TextBox
    Friend WithEvents Txt4bar As System.Windows.Forms.TextBox
    Friend WithEvents Txt5bar As System.Windows.Forms.TextBox
    Friend WithEvents Txt6bar As System.Windows.Forms.TextBox
    Friend WithEvents Txt7bar As System.Windows.Forms.TextBox
    Friend WithEvents Txt8bar As System.Windows.Forms.TextBox
    Friend WithEvents Txtabolt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtSlabWire As System.Windows.Forms.TextBox
    Friend WithEvents TxtSlabPoly As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
