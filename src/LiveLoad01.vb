''' <summary>
''' Send advances the shared JoistModule.SetCode from 0 to 1 and then closes the form; Exit just
''' closes it. Either way, the Closing handler re-enables the main form.
''' </summary>
Public Class LiveLoad01

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SendToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SendToolStripMenuItem.Click
        ' SetCode changes only when it is 0, so a code of 2 stays 2 and the form still closes.
        If JoistModule.SetCode = 0 Then
            JoistModule.SetCode = 1
        End If
        Me.Close()
    End Sub

    Private Sub LiveLoad01_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        My.Forms.Main.Enabled = True
    End Sub
End Class
