<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrefs
    Inherits System.Windows.Forms.Form

    'The form is hidden instead of being disposed, so FormPrefs can be shown again.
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtBulkHeight = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RdoWallActualSize = New System.Windows.Forms.RadioButton
        Me.RdoWallNominalSize = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtaBoltSpacing = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtPolySF = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtWireSF = New System.Windows.Forms.TextBox
        Me.BtnSave = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Bulkhead height (ft)"
        '
        'TxtBulkHeight
        '
        Me.TxtBulkHeight.Location = New System.Drawing.Point(170, 12)
        Me.TxtBulkHeight.Name = "TxtBulkHeight"
        Me.TxtBulkHeight.Size = New System.Drawing.Size(80, 20)
        Me.TxtBulkHeight.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RdoWallActualSize)
        Me.GroupBox1.Controls.Add(Me.RdoWallNominalSize)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(238, 70)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wall thickness"
        '
        'RdoWallActualSize
        '
        Me.RdoWallActualSize.AutoSize = True
        Me.RdoWallActualSize.Location = New System.Drawing.Point(10, 20)
        Me.RdoWallActualSize.Name = "RdoWallActualSize"
        Me.RdoWallActualSize.TabIndex = 0
        Me.RdoWallActualSize.Text = "Actual size (5/8"" under nominal)"
        '
        'RdoWallNominalSize
        '
        Me.RdoWallNominalSize.AutoSize = True
        Me.RdoWallNominalSize.Location = New System.Drawing.Point(10, 44)
        Me.RdoWallNominalSize.Name = "RdoWallNominalSize"
        Me.RdoWallNominalSize.TabIndex = 1
        Me.RdoWallNominalSize.Text = "Nominal size"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Anchor bolt spacing (ft)"
        '
        'TxtaBoltSpacing
        '
        Me.TxtaBoltSpacing.Location = New System.Drawing.Point(170, 120)
        Me.TxtaBoltSpacing.Name = "TxtaBoltSpacing"
        Me.TxtaBoltSpacing.Size = New System.Drawing.Size(80, 20)
        Me.TxtaBoltSpacing.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Poly per roll (SF)"
        '
        'TxtPolySF
        '
        Me.TxtPolySF.Location = New System.Drawing.Point(170, 148)
        Me.TxtPolySF.Name = "TxtPolySF"
        Me.TxtPolySF.Size = New System.Drawing.Size(80, 20)
        Me.TxtPolySF.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 179)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Wire mesh per roll (SF)"
        '
        'TxtWireSF
        '
        Me.TxtWireSF.Location = New System.Drawing.Point(170, 176)
        Me.TxtWireSF.Name = "TxtWireSF"
        Me.TxtWireSF.Size = New System.Drawing.Size(80, 20)
        Me.TxtWireSF.TabIndex = 4
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(175, 210)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(75, 23)
        Me.BtnSave.TabIndex = 5
        Me.BtnSave.Text = "Save"
        '
        'FrmPrefs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 245)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtBulkHeight)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtaBoltSpacing)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtPolySF)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtWireSF)
        Me.Controls.Add(Me.BtnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmPrefs"
        Me.Text = "Preferences"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtBulkHeight As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RdoWallActualSize As System.Windows.Forms.RadioButton
    Friend WithEvents RdoWallNominalSize As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtaBoltSpacing As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtPolySF As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtWireSF As System.Windows.Forms.TextBox
    Friend WithEvents BtnSave As System.Windows.Forms.Button
End Class
