' Draws a vertical view of a built-up beam on the graphics object ev, centred on (xc, yc) and
' scaled by DrawScale. First it fills and outlines a rectangle Length high and bP plus two a22
' offsets wide, with zigzag break marks at its top and bottom. Then it draws vertical lines over
' the fill with DoshPen18, using the module-level a22, t2 and bFPlateBeam1. All of these lines are
' placed relative to xc.
Partial Module ModuleConnections
        Public Sub DrawBeam3IPE23V(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal sP As Object, ByVal tF As Object, ByVal tw As Object, ByVal bF As Object, ByVal Length As Object, ByVal K As Object, ByVal Alpha As Object, ByVal DrawScale As Object, ByVal cPlate As Object)

        Dim Krad As Single
        Dim Points() As Point
        Dim bP1 As Single

        ' Krad and Krad1 hold the same scaled value, and each zigzag tooth spans that much
        ' horizontally and vertically.
        Krad = K * DrawScale
        Dim Krad1 As Single = K * DrawScale
        bP1 = bP * DrawScale
        ' bP1 keeps the scaled input width, while bP becomes the full outline width, widened by
        ' a22 on each side; a22 is module state and is scaled in place on the next line.
        bP = (2 * a22 + bP) * DrawScale
        a22 = a22 * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        '------------------------------------------------------------Start of Beam a-------------------------------------------------------------------
        'here is the code for drawing tandemaxis
        'T4
        Dim p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12 As Point
        Dim X1, Y1, X2, Y2, X3, Y3, X4, Y4, X5, Y5, X6, Y6, X7, Y7, X8, Y8, X9, Y9, X10, Y10, X11, Y11, X12, Y12 As Single

        ' The outline runs clockwise from the top-left corner, and the Single coordinates are
        ' rounded into integer Points. On the top edge, p2 to p5 rise Krad above the edge at
        ' xc-Krad, then drop diagonally to Krad below it at xc+Krad before returning to the edge.
        X1 = xc - bP / 2
        Y1 = CSng(yc - Length / 2)
        p1 = New Point(X1, Y1)

        X2 = xc - (2 * Krad)
        Y2 = CSng(yc - Length / 2)
        p2 = New Point(X2, Y2)

        X3 = xc - Krad
        Y3 = CSng(yc - Length / 2 - Krad)
        p3 = New Point(X3, Y3)

        X4 = xc + Krad
        Y4 = CSng(yc - Length / 2 + Krad)
        p4 = New Point(X4, Y4)

        X5 = xc + 2 * Krad
        Y5 = CSng(yc - Length / 2)
        p5 = New Point(X5, Y5)

        X6 = xc + bP / 2
        Y6 = CSng(yc - Length / 2)
        p6 = New Point(X6, Y6)

        X7 = xc + bP / 2
        Y7 = CSng(yc + Length / 2)
        p7 = New Point(X7, Y7)

        ' The bottom break mirrors the top one and is traced right to left, so the twelve points
        ' form one closed outline.
        X8 = xc + 2 * Krad1
        Y8 = CSng(yc + Length / 2)
        p8 = New Point(X8, Y8)

        X9 = xc + Krad1
        Y9 = CSng(yc + Length / 2 + Krad1)
        p9 = New Point(X9, Y9)

        X10 = xc - Krad1
        Y10 = CSng(yc + Length / 2 - Krad1)
        p10 = New Point(X10, Y10)

        X11 = xc - 2 * Krad1
        Y11 = CSng(yc + Length / 2)
        p11 = New Point(X11, Y11)

        X12 = xc - bP / 2
        Y12 = CSng(yc + Length / 2)
        p12 = New Point(X12, Y12)
        Points = {p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12}
        ' The fill comes before the outline so the border stays visible.
        ev.FillPolygon(Brush, Points)
        ev.DrawPolygon(Pen, Points)

        '-----------this code is for drawing beam web---------------------------------------------------------------------------------------------------------
        t2 = sP / 2
        X1 = xc - t2
        If t2 <= Krad Then
            Y1 = CSng(yc - Length / 2 - t2)
            Y2 = CSng(yc + Length / 2 - t2)
        ElseIf t2 >= 2 * Krad Then
            Y1 = CSng(yc - Length / 2)
            Y2 = CSng(yc + Length / 2)

        Else
            Y1 = CSng(yc - Length / 2 - (2 * Krad - t2))
            Y2 = CSng(yc + Length / 2 - (2 * Krad - t2))
        End If
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        ' The right edge mirrors the left, and the centre diagonal slopes the other way, so the
        ' vertical shifts change sign.
        X1 = xc + t2
        If t2 <= Krad1 Then
            Y1 = CSng(yc - Length / 2 + t2)
            Y2 = CSng(yc + Length / 2 + t2)
        ElseIf t2 >= 2 * Krad1 Then
            Y1 = CSng(yc - Length / 2)
            Y2 = CSng(yc + Length / 2)
        Else
            Y1 = CSng(yc - Length / 2 + (2 * Krad1 - t2))
            Y2 = CSng(yc + Length / 2 + (2 * Krad1 - t2))
        End If
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        ' These full-length lines mark the edges of the unwidened width bP1.
        t2 = bP1 / 2
        'this is for web
        Y1 = CSng(yc - Length / 2)
        Y2 = CSng(yc + Length / 2)

        'this is for the left of the web
        'borders
        X1 = xc - t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        'and right
        X1 = xc + t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        'this is for the right of the web

        t2 = (a22 - bP1 / 2)  'not used for IPE22V
        '_________________________________________________________________'IPE23V middle beam--------------------------------------
        'outer ones
        'left
        X1 = xc - t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)
        'right
        X1 = xc + t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        'for IPE22 they are in close distance since the web thickness is 7.5
        t2 = (a22 + sP / 2)
        X1 = xc - t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        t2 = (a22 - sP / 2)
        X1 = xc - t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        t2 = (a22 + sP / 2 + tw)
        X1 = xc - t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        t2 = (a22 + sP / 2)
        X1 = xc + t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        t2 = (a22 - sP / 2)
        X1 = xc + t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        t2 = (a22 + sP / 2 + tw)
        X1 = xc + t2
        ev.DrawLine(DoshPen18, X1, Y1, X1, Y2)

        '---
        If tF > 0 And bF > 0 Then
            X1 = xc + bFPlateBeam1 / 2
            Y1 = CSng(yc - Length / 2)
            Y2 = CSng(yc + Length / 2)
            ev.DrawLine(Pen, X1, Y1, X1, Y2)
            X1 = xc - bFPlateBeam1 / 2
            ev.DrawLine(Pen, X1, Y1, X1, Y2)

        End If
    End Sub
End Module
