<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDiagonalCalc
    Inherits System.Windows.Forms.Form

    'The form is hidden instead of being disposed, so FormDiag can be shown again.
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
        Me.TxtSideA = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtSideB = New System.Windows.Forms.TextBox
        Me.BtnCalculate = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtDiagonal = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Side A (ft)"
        '
        'TxtSideA
        '
        Me.TxtSideA.Location = New System.Drawing.Point(100, 12)
        Me.TxtSideA.Name = "TxtSideA"
        Me.TxtSideA.Size = New System.Drawing.Size(80, 20)
        Me.TxtSideA.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Side B (ft)"
        '
        'TxtSideB
        '
        Me.TxtSideB.Location = New System.Drawing.Point(100, 40)
        Me.TxtSideB.Name = "TxtSideB"
        Me.TxtSideB.Size = New System.Drawing.Size(80, 20)
        Me.TxtSideB.TabIndex = 1
        '
        'BtnCalculate
        '
        Me.BtnCalculate.Location = New System.Drawing.Point(100, 68)
        Me.BtnCalculate.Name = "BtnCalculate"
        Me.BtnCalculate.Size = New System.Drawing.Size(80, 23)
        Me.BtnCalculate.TabIndex = 2
        Me.BtnCalculate.Text = "Calculate"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Diagonal (ft)"
        '
        'TxtDiagonal
        '
        Me.TxtDiagonal.Location = New System.Drawing.Point(100, 100)
        Me.TxtDiagonal.Name = "TxtDiagonal"
        Me.TxtDiagonal.ReadOnly = True
        Me.TxtDiagonal.Size = New System.Drawing.Size(80, 20)
        Me.TxtDiagonal.TabIndex = 3
        '
        'FrmDiagonalCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(194, 134)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtSideA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtSideB)
        Me.Controls.Add(Me.BtnCalculate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtDiagonal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmDiagonalCalc"
        Me.Text = "Diagonal Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtSideA As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtSideB As System.Windows.Forms.TextBox
    Friend WithEvents BtnCalculate As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtDiagonal As System.Windows.Forms.TextBox
End Class
