''' <summary>
''' Sends an activation key to the maker's activation service. Only a key that the service accepts
''' marks the program activated and hides File > Activate.
''' </summary>
Public Class FrmActivate

    Private Sub BtnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnActivate.Click
        If ActivationService.Activate(TxtKey.Text) Then
            Setting09.Activated = True
            Setting09.WriteSettings()
            MainForm.ActivateToolStripMenuItem.Visible = False
            Me.Close()
        Else
            MessageBox.Show("The activation key was refused.", "Activation", MessageBoxButtons.OK)
        End If
    End Sub

End Class
