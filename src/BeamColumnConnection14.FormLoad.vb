' When the form loads, its handler calls NewConnection011 and then NewTabPage1.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Private Sub BeamColumnConnection011_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NewConnection011()
        NewTabPage1()
    End Sub
End Class
