Partial Module ModuleConnections

    Public Sub DrawBeam2IPE23V(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, _
                                  ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal sP As Object, ByVal tF As Object, ByVal tw As Object, _
                                  ByVal bF As Object, ByVal Length As Object, ByVal K As Object, ByVal Alpha As Object, ByVal DrawScale As Object, ByVal cPlate As Object)
        'Purpose: draw beam back shape in V shape

        'Beam 2 I-Sec
        'Purpose: draw back beam shape in IPE type

        'Welded to I-Section
        Dim x1, y1, x2, y2, x3, y3, x4, y4, x5, y5, x6, y6 As Single, B As Single
        Dim x7, y7, x8, y8, x9, y9, x10, y10, x11, y11, x12, y12 As Single
        Dim ipts() As Point
        Dim pt1, pt2, pt3, pt4, pt5, pt6, pt7, pt8, pt9, pt10, pt11, pt12 As Point
        Dim Krad1 As Single
        Dim Krad As Single

        Krad = K * DrawScale 'half width of cope deck
        Krad1 = K * DrawScale 'half width of cope deck
        B = bP * DrawScale '1.1 compensate for column flange thickness not shown

        ' bP is widened by a22 before a22 is scaled, so the sum is scaled once.
        bP = (a22 + bP) * DrawScale
        a22 = a22 * DrawScale

        bF = bF * DrawScale
        tF = tF * DrawScale

        x1 = xc - bP / 2
        y1 = yc - Length / 2
        ' New Point takes integer coordinates, so each Single is rounded to a whole pixel.
        pt1 = New Point(x1, y1)

        ' Points 2 to 5 cut a break notch into the top edge, reaching 2*Krad each side of xc, Krad
        ' above the edge on the left and Krad below on the right. Points 8 to 11 mirror it on the
        ' bottom edge. Length is used without DrawScale.
        x2 = xc - 2 * Krad
        y2 = yc - Length / 2
        pt2 = New Point(x2, y2)

        x3 = xc - Krad
        y3 = (yc - Length / 2 - Krad)
        pt3 = New Point(x3, y3)

        x4 = xc + Krad
        y4 = (yc - Length / 2 + Krad)
        pt4 = New Point(x4, y4)

        x5 = xc + 2 * Krad
        y5 = yc - Length / 2
        pt5 = New Point(x5, y5)

        x6 = xc + bP / 2
        y6 = yc - Length / 2
        pt6 = New Point(x6, y6)

        x7 = xc + bP / 2
        y7 = yc + Length / 2
        pt7 = New Point(x7, y7)

        x8 = xc + 2 * Krad1
        y8 = yc + Length / 2
        pt8 = New Point(x8, y8)

        x9 = xc + Krad1
        y9 = (yc + Length / 2 + Krad1)
        pt9 = New Point(x9, y9)

        x10 = xc - Krad1
        y10 = (yc + Length / 2 - Krad1)
        pt10 = New Point(x10, y10)

        x11 = xc - 2 * Krad1
        y11 = yc + Length / 2
        pt11 = New Point(x11, y11)

        x12 = xc - bP / 2
        y12 = yc + Length / 2
        pt12 = New Point(x12, y12)

        ipts = New Point() {pt1, pt2, pt3, pt4, pt5, pt6, pt7, pt8, pt9, pt10, pt11, pt12}

        ' Filling first keeps the outline visible on top.
        ev.FillPolygon(Brush, ipts)
        ev.DrawPolygon(Pen, ipts)

        'Draw flanges
        t2 = a22 - bP / 2
        ' Each flange line ends on the outline. With K=10 and DrawScale=1, Krad=10. At t2=15 the
        ' line meets the outer notch leg 2*10-15=5 above the edge. At t2<=10 it meets the diagonal
        ' t2 above the edge, and from t2>=20 it meets the flat edge.
        x1 = xc - t2
        If t2 <= Krad Then
            y1 = yc - Length / 2 - t2
            y2 = yc + Length / 2 - t2
        ElseIf t2 >= 2 * Krad Then
            y1 = yc - Length / 2
            y2 = yc + Length / 2
        Else
            y1 = yc - Length / 2 - (2 * Krad - t2)
            y2 = yc + Length / 2 - (2 * Krad - t2)
        End If
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)

        ' On the right the notch dips below the edge, so the offsets are added.
        x1 = xc + t2
        If t2 <= Krad1 Then
            y1 = yc - Length / 2 + t2
            y2 = yc + Length / 2 + t2
        ElseIf t2 >= 2 * Krad1 Then
            y1 = yc - Length / 2
            y2 = yc + Length / 2
        Else
            y1 = yc - Length / 2 + (2 * Krad1 - t2)
            y2 = yc + Length / 2 + (2 * Krad1 - t2)
        End If
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)

        ' These lines run the full length and ignore the notches.
        t2 = a22 / 2 + sP / 2
        y1 = yc - Length / 2
        y2 = yc + Length / 2
        x1 = xc - t2
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)

        t2 = a22 / 2 - sP / 2
        x1 = xc - t2
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)

        t2 = a22 / 2 + sP / 2 + tw
        x1 = xc - t2
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)

        t2 = a22 / 2 + sP / 2
        y1 = yc - Length / 2
        y2 = yc + Length / 2
        x1 = xc + t2
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)

        t2 = a22 / 2 - sP / 2
        x1 = xc + t2
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)

        t2 = a22 / 2 + sP / 2 + tw
        x1 = xc + t2
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)
        'End of drawing flanges of welded to I-sec column
        'Draw the dash lines
        If tF > 0 And bF > 0 Then

            ' This runs only when tF and bF are both positive. The position comes from
            ' bFPlateBeam1, not bF.
            x1 = xc + bFPlateBeam1 / 2
            y1 = yc - Length / 2
            y2 = yc + Length / 2
            ev.DrawLine(Pen, x1, y1, x1, y2)

            x1 = xc - bFPlateBeam1 / 2
            ev.DrawLine(Pen, x1, y1, x1, y2)
        End If
    End Sub
End Module
