''' <summary>
''' Both ways of leaving, the Exit menu item or any other close, pass through the Closing handler,
''' which makes the main form usable again.
''' </summary>
Public Class Deadload01
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Deadload01_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Runs on every close path, including the Exit menu item.
        My.Forms.Main.Enabled = True
    End Sub
End Class
