' Draws a scaled side view of a beam at a connection, ending in a zigzag break line, on the
' graphics object passed as ev. Section sizes are multiplied by DrawScale. Module-level values
' (Beam2l1, Beam2XGap, Space1Right, bBeam1, DoshPen18) place the strips. Twenty corner points then
' build a dashed hidden outline, a filled body from X2 to the break, and an outlined plate strip.
' Horizontal lines for the plate edges, an optional tW offset line and optional bF flange edges
' each end on the break zigzag. The method also writes the module-level lx, t2 and x15 to y20.
Partial Module ModuleConnections

    Public Sub DrawBeamIPBIPE23HR(ev, DrawPlatForm, Pen, Brush, xc, yc, bP, sP, tF, bF, tW, Length, K, Alpha, DrawScale)
        'Fillet radius of Hot Rolled IPE Beams
        Dim Krad As Single, Krad1 As Single

        ' Krad and Krad1 hold the same scaled radius. bP, sP, bF and tF are scaled in place, while
        ' xc, yc, Length and tW are used as passed.
        Krad = K * DrawScale
        Krad1 = K * DrawScale
        bP = bP * DrawScale
        sP = sP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        Dim l1 As Single = DrawScale * Beam2l1
        ' lx sets X2 back from xc + bBeam1 / 2. The strip from xc to X2 is drawn dashed, and from
        ' X2 onward it is filled.
        lx = DrawScale * (Beam2XGap + Space1Right)

        Dim p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19, p20 As Drawing.Point

        Dim X1 As Single = xc
        Dim X2, X3, X4, X5, X6, X7, X8, X9, X10, X11, X12, X13, X14, xStart, xEnd As Single

        Dim Y1 As Single = yc - sP / 2
        X2 = xc + bBeam1 / 2 - lx
        Dim Y10, Y11, Y12, Y13, Y14 As Single
        Dim Y2 As Single = Y1
        X3 = X2
        Dim Y3 As Single = yc + sP / 2
        X4 = X1
        Dim Y4 As Single = Y3
        X5 = xc + l1
        Dim Y5 As Single = Y2
        X6 = X5
        Dim Y6 As Single = yc - bP / 2
        X7 = xc + Length
        Dim Y7 As Single = Y6

        X8 = X7
        ' The points from p7 to p12 trace the break: down to yc - 2R, out to X7 + R at yc - R,
        ' diagonally back to X7 - R at yc + R, then to yc + 2R and on to the lower edge.
        Dim Y8 As Single = yc - 2 * Krad
        X9 = X8 + Krad
        Dim Y9 As Single = yc - Krad
        X10 = X8 - Krad
        Y10 = yc + Krad
        X11 = X8
        Y11 = yc + 2 * Krad
        X12 = X8
        Y12 = yc + bP / 2
        X13 = X6
        Y13 = Y12
        X14 = X6
        Y14 = yc + sP / 2

        ' p15 and p16 mark xc + l1 across the full depth. p17 to p20 are the corners of the dashed
        ' strip and the filled strip.
        x15 = xc + l1
        y15 = Y6
        x16 = x15
        y16 = Y13
        x17 = xc
        y17 = Y6
        x18 = xc
        y18 = Y13
        x19 = X2
        y19 = Y6
        x20 = X3
        y20 = Y13

        Dim yLine As Single

        ' Moving these four x values keeps the body z1 and the plate strip v2 from starting left
        ' of X2. x15 and x16 still hold xc + l1.
        If X5 < X2 Then
            'if the begin of the stiffner is outside the starting point of the merged flange
            X5 = X2
            X6 = X2
            X14 = X2
            X13 = X2
        End If

        p1 = New Drawing.Point(X1, Y1)
        p2 = New Drawing.Point(X2, Y2)
        p3 = New Drawing.Point(X3, Y3)
        p4 = New Drawing.Point(X4, Y4)
        p5 = New Drawing.Point(X5, Y5)
        p6 = New Drawing.Point(X6, Y6)
        p7 = New Drawing.Point(X7, Y7)
        p8 = New Drawing.Point(X8, Y8)
        p9 = New Drawing.Point(X9, Y9)
        p10 = New Drawing.Point(X10, Y10)
        p11 = New Drawing.Point(X11, Y11)
        p12 = New Drawing.Point(X12, Y12)
        p13 = New Drawing.Point(X13, Y13)
        p14 = New Drawing.Point(X14, Y14)
        p15 = New Drawing.Point(x15, y15)
        p16 = New Drawing.Point(x16, y16)
        p17 = New Drawing.Point(x17, y17)
        p18 = New Drawing.Point(x18, y18)
        p19 = New Drawing.Point(x19, y19)
        p20 = New Drawing.Point(x20, y20)

        ev.DrawLine(DoshPen18, p15, p16)

        Dim v() As Drawing.Point = {p18, p13, p6, p17}

        ev.DrawPolygon(DoshPen18, v)

        Dim z1() As Drawing.Point = {p6, p7, p8, p9, p10, p11, p12, p13}

        ' The fill comes before DrawPolygon so the outline stays visible over it.
        ev.FillPolygon(Brush, z1)
        ev.DrawPolygon(Pen, z1)

        Dim v1() As Drawing.Point = {p1, p2, p3, p4}

        ev.DrawPolygon(DoshPen18, v1)

        Dim v1d1() As Drawing.Point = {p19, p6, p13, p20}

        ev.FillPolygon(Brush, v1d1)
        ev.DrawPolygon(Pen, v1d1)

        Dim v2() As Drawing.Point = {p2, p5, p14, p3}

        ev.DrawPolygon(Pen, v2)

        t2 = sP / 2
        yLine = yc - t2

        ' The three cases follow where this line meets the end notch. Within R it stops past X7,
        ' beyond 2R it stops at X7, and in between it is shortened. With R = 36 and t2 = 50, xEnd =
        ' X7 + 22.
        If t2 <= Krad Then
            xStart = X5
            xEnd = X7 + sP / 2
        ElseIf t2 >= 2 * Krad Then
            xStart = X5
            xEnd = X7
        Else
            xStart = X5
            xEnd = X7 + (2 * Krad - t2)
        End If

        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        yLine = yc + t2

        ' This mirrors the top line. Below yc the diagonal lies left of X7, so the end shifts
        ' left. With R = 36 and t2 = 50, xEnd = X7 - 22.
        If t2 <= Krad1 Then
            xStart = X5
            xEnd = X7 - sP / 2
        ElseIf t2 >= 2 * Krad1 Then
            xStart = X5
            xEnd = X7
        Else
            xStart = X5
            xEnd = X7 - (2 * Krad - t2)
        End If

        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        ' A positive tW adds a line below the plate edge. It is dashed over xc to X2, solid over
        ' X2 to X5, and dashed from X5 to the break.
        If tW > 0 Then
            t2 = sP / 2 + tW
            yLine = yc + t2
            If t2 <= Krad1 Then
                xStart = X5
                xEnd = X7 - t2
            ElseIf t2 >= 2 * Krad1 Then
                xStart = X5
                xEnd = X7
            Else
                xStart = X5
                xEnd = X7 - (2 * Krad - t2)
            End If

            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = X4
            xEnd = X3

            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = X2
            xEnd = X5

            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        End If

        If tW < 0 Then
            ' A negative tW gives a negative t2, so the line lies above yc and the tests use its
            ' absolute value. For example, sP / 2 = 20, tW = -10 and R = 36 give t2 = -30, so xEnd
            ' = X7 + 30.
            t2 = -sP / 2 + tW
            yLine = yc + t2
            If Math.Abs(t2) <= Krad1 Then
                xStart = X5
                xEnd = X7 - t2
            ElseIf Math.Abs(t2) >= 2 * Krad1 Then
                xStart = X5
                xEnd = X7
            Else
                xStart = X5
                xEnd = X7 + (2 * Krad + t2)
            End If

            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = X4
            xEnd = X3

            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = X2
            xEnd = X5

            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        End If

        ' tF only gates this block. bF alone sets the flange lines at yc ± bF / 2, which are solid
        ' from X5 to the break.
        If tF > 0 And bF > 0 Then
            t2 = bF / 2
            yLine = yc - t2

            If t2 <= Krad Then
                xStart = X5
                xEnd = X7 + t2
            ElseIf t2 >= 2 * Krad Then
                xStart = X5
                xEnd = X7
            Else
                xStart = X5
                xEnd = X7 + (2 * Krad - t2)
            End If

            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

            yLine = yc + t2

            If t2 <= Krad1 Then
                xStart = X5
                xEnd = X7 - t2
            ElseIf t2 >= 2 * Krad1 Then
                xStart = X5
                xEnd = X7
            Else
                xStart = X5
                xEnd = X7 - (2 * Krad - t2)
            End If

            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

            yLine = yc - t2
            ' x15 equals X6 unless X6 was moved to X2. These dashed lines have length only in that
            ' case, spanning xc + l1 to X2.
            xStart = x15
            xEnd = X6

            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            yLine = yc + t2
            xStart = x16
            xEnd = X13

            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        End If

    End Sub

End Module
