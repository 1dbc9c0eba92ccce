''' <summary>
''' Send moves the shared JoistModule.SetCode from 2 to 3 and closes the form; Exit closes it
''' unchanged.
''' </summary>
Public Class LiveLoad02
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SendToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SendToolStripMenuItem.Click
        ' For example, SetCode 0 stays 0 and only 2 becomes 3.
        If JoistModule.SetCode = 2 Then
            JoistModule.SetCode = 3
        End If
        Me.Close()
    End Sub

End Class
