' Hands the second beam's plate to DrawPlateH only when BeamTools is "Yes", the Plate3Beam2 box is
' ticked and t1pBeam2 is positive.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub Connection181Beam2Tools13(ByVal ev, ByVal Brush0, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Brush4, ByVal Brush5, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal ColumnTools, ByVal BeamTools)

        If BeamTools = "Yes" Then
            If Plate3Beam2CheckBox.Checked Then
                If t1pBeam2 > 0 Then
                    ' Subtracting half the scaled height centres the plate on Yc; with DrawScale 2
                    ' and h1pBeam2 10, y is Yc minus 10.
                    y = Yc - DrawScale * h1pBeam2 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush3, Xc, y, b1pBeam2, h1pBeam2, "No")
                End If
            End If
        End If

    End Sub


End Class
