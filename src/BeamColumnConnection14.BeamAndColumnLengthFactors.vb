' Copies the K1 and K2 values into BankData slots 990 and 991 as they change, and reruns the
' Changed routines when the mouse is released on either control.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Private Sub K1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles K1.MouseUp
        Changed23()
        Dim ff As Boolean
        ' After Changed23, Changed12 runs only if the top or bottom beam is checked, Changed13
        ' only if the right or left beam is.
        ff = TopBeam3CheckBox.Checked Or BottomBeam4CheckBox.Checked
        If ff = True Then Changed12()

        ff = RightBeam1CheckBox.Checked Or LeftBeam2CheckBox.Checked

        If ff = True Then Changed13()

    End Sub

    Private Sub K1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles K1.ValueChanged
        BankData(990) = K1.Value
    End Sub

    Private Sub K2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles K2.ValueChanged
        BankData(991) = K2.Value
    End Sub

    Private Sub K2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles K2.MouseUp
        ' Unlike K1, the checkboxes are ignored and Changed23 is not called.
        Changed12()
        Changed13()

    End Sub


End Class
