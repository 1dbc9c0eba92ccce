' Draws the beam 1 plate to the left of point (Xc, Yc), only when beam tools are "Yes" and the
' plate 3 box is checked.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Sub Connection181Beam1Tools13(ByVal ev, ByVal Brush0, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Brush4, ByVal Brush5, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal ColumnTools, ByVal BeamTools)
        If BeamTools = "Yes" Then
            If Plate3Beam1CheckBox.Checked Then
                ' The plate's right edge sits at Xc, e.g. Xc=100, DrawScale=2, b1pBeam1=10 gives
                ' x=80.
                x = Xc - (DrawScale * b1pBeam1)
                ' A thickness of zero or less skips drawing.
                If t1pBeam1 > 0 Then
                    ' This centres the scaled plate height vertically on Yc.
                    y = Yc - (DrawScale * h1pBeam1 / 2)
                    Call DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, b1pBeam1, h1pBeam1, "No")
                End If
            End If
        End If
    End Sub

End Class
