' Draws a side view of a beam end on the late-bound graphics object ev, scaling every input size
' by DrawScale, building outline points around the centre (xc, yc), then filling polygons and
' drawing horizontal edge lines over them. The solid part from x5 to x7 ends in a zigzag break
' mark, and lines that reach that end stop where they meet the zigzag. Each horizontal level is
' drawn in three pieces: xc to x2 and x5 to x7 with DoshPen18, and x2 to x5 with Pen. The method
' does not declare a33, bBeam1, Beam2l1, Beam2XGap, Space1Right, lx, t2 or x15 to y20, so these
' are read or overwritten as shared state.
Partial Module ModuleConnections
    Public Sub DrawBeam2IPE23HR(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object,
    ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal bP As Object,
    ByVal sP As Object, ByVal tF As Object, ByVal bF As Object, ByVal tW As Object,
    ByVal Length As Object, ByVal K As Object, ByVal Alpha As Object, ByVal DrawScale As Object)
        Dim Krad As Single, Krad1 As Single
        Dim adzPoints1() As System.Drawing.Point
        Dim adzPoints2() As System.Drawing.Point
        Dim adzPoints3() As System.Drawing.Point

        ' Krad sets the break-mark step. The zigzag at the beam end spans yc - 2*Krad to yc +
        ' 2*Krad.
        Krad = K * DrawScale

        Krad1 = K * DrawScale


        Dim bP1 As Single
        ' bP1 keeps the scaled input bP before bP is replaced by the combined height below, and is
        ' used later for the offset t2.
        bP1 = bP * DrawScale
        ' bP becomes the full drawn height, the scaled sum of a33 and the input bP. This must run
        ' before the next line, which overwrites a33 with its scaled value.
        bP = (a33 + bP) * DrawScale
        a33 = a33 * DrawScale
        sP = sP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        tW = tW * DrawScale
        Dim l1 As Single

        l1 = DrawScale * Beam2l1


        ' lx moves x2 left from xc + bBeam1 / 2, and x2 is where the Pen-drawn middle piece of
        ' each line starts.
        lx = DrawScale * (Beam2XGap + Space1Right)

        Dim point1, point2, point3, point4, point5, point6, point7, point8, point9, point10 As System.Drawing.Point
        Dim point11, point12, point13, point14, point15, point16, point17, point18, point19, point20 As System.Drawing.Point
        Dim x1, x2, x3, x4, x5, x6, x7, x8, x9, x10, x11, x12, x13, x14 As Single
        Dim y1, y2, y3, y4, y5, y6, y7, y8, y9, y10, y11, y12, y13, y14 As Single
        Dim xStart, xEnd, yLine As Single
        ' Screen y grows downward, so y1 is the upper edge of the band of height sP around yc, and
        ' y6 (yc - bP / 2) is the top of the drawn beam.
        x1 = xc
        y1 = yc - sP / 2
        x2 = xc + bBeam1 / 2 - lx
        y2 = y1
        x3 = x2
        y3 = yc + sP / 2
        x4 = x1
        y4 = y3
        x5 = xc + l1
        y5 = y2
        x6 = x5
        y6 = yc - bP / 2
        x7 = xc + Length
        y7 = y6
        x8 = x7
        ' Zigzag vertices: x8 at -2*Krad, x8 + Krad at -Krad, x8 - Krad at +Krad, then x8 again at
        ' +2*Krad.
        y8 = yc - (2 * Krad)
        x9 = x8 + Krad
        y9 = yc - Krad
        x10 = x8 - Krad
        y10 = yc + Krad
        x11 = x8
        y11 = yc + (2 * Krad)
        x12 = x8
        y12 = yc + bP / 2
        x13 = x6
        y13 = y12
        x14 = x6
        y14 = yc + sP / 2
        x15 = xc + l1
        y15 = y6
        x16 = x15
        y16 = y13
        x17 = xc
        y17 = y6
        x18 = xc
        y18 = y13
        x19 = x2
        y19 = y6
        x20 = x3
        y20 = y13

        ' If the l1 offset puts x5 left of x2, the left edge of the solid part moves to x2. For
        ' example, xc = 100, l1 = 20 and x2 = 150 give x5 = 150, and the rectangle from x2 to x5
        ' then has zero width. x15 and x16 keep xc + l1.
        If x5 < x2 Then
            x5 = x2
            x6 = x2
            x14 = x2
            x13 = x2
        End If

        ' CInt rounds polygon corners to whole pixels, while the DrawLine calls below pass Single
        ' coordinates, so lines and filled edges can differ by up to half a pixel.
        point1 = New System.Drawing.Point(CInt(x1), CInt(y1))
        point2 = New System.Drawing.Point(CInt(x2), CInt(y2))


        point3 = New System.Drawing.Point(CInt(x3), CInt(y3))
        point4 = New System.Drawing.Point(CInt(x4), CInt(y4))
        point5 = New System.Drawing.Point(CInt(x5), CInt(y5))
        point6 = New System.Drawing.Point(CInt(x6), CInt(y6))
        point7 = New System.Drawing.Point(CInt(x7), CInt(y7))
        point8 = New System.Drawing.Point(CInt(x8), CInt(y8))
        point9 = New System.Drawing.Point(CInt(x9), CInt(y9))

        point10 = New System.Drawing.Point(CInt(x10), CInt(y10))
        point11 = New System.Drawing.Point(CInt(x11), CInt(y11))
        point12 = New System.Drawing.Point(CInt(x12), CInt(y12))
        point13 = New System.Drawing.Point(CInt(x13), CInt(y13))
        point14 = New System.Drawing.Point(CInt(x14), CInt(y14))
        point15 = New System.Drawing.Point(CInt(x15), CInt(y15))
        point16 = New System.Drawing.Point(CInt(x16), CInt(y16))
        point17 = New System.Drawing.Point(CInt(x17), CInt(y17))
        point18 = New System.Drawing.Point(CInt(x18), CInt(y18))
        point19 = New System.Drawing.Point(CInt(x19), CInt(y19))
        point20 = New System.Drawing.Point(CInt(x20), CInt(y20))

        ' Vertical line at xc + l1 across the full beam height.
        ev.DrawLine(DoshPen18, point15, point16)

        ' Outline only, with no fill, of the rectangle from xc to x6 across the full height.
        adzPoints1 = New System.Drawing.Point() {point18, point13, point6, point17}
        ev.DrawPolygon(DoshPen18, adzPoints1)

        ' The solid part runs along the top to x7, down the zigzag through points 8 to 11, to the
        ' bottom at x7, then back to x6.
        adzPoints2 = New System.Drawing.Point() {point6, point7, point8, point9, point10, point11, point12, point13}
        ' Fills come before all line drawing so the lines stay visible on top of the filled areas.
        ev.FillPolygon(Brush, adzPoints2)
        ev.DrawPolygon(Pen, adzPoints2)

        ' Rectangle from x2 to x6, filled and outlined with Pen.
        adzPoints3 = New System.Drawing.Point() {point19, point6, point13, point20}
        ev.FillPolygon(Brush, adzPoints3)
        ev.DrawPolygon(Pen, adzPoints3)

        ' The x end is chosen so the line stops on the zigzag. For example, with Krad = 10 and t2
        ' = 15 it ends at x7 + 5; with t2 = 5 it ends at x7 + 5; with t2 = 25 it ends at x7.
        t2 = (a33 - bP1) / 2
        yLine = yc - t2
        If t2 <= Krad Then
            xStart = x5
            xEnd = x7 + t2
        ElseIf t2 >= 2 * Krad Then
            xStart = x5
            xEnd = x7
        Else
            xStart = x5
            xEnd = x7 + (2 * Krad - t2)
        End If
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x4
        xEnd = x3
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x2
        xEnd = x5
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        ' Below yc the zigzag runs left of x7, so the end moves left. With Krad = 10, t2 = 4 ends
        ' at x7 - 4, and t2 = 14 ends at x7 - 6.
        yLine = yc + t2
        If t2 <= Krad1 Then
            xStart = x5
            xEnd = x7 - t2

        ElseIf t2 >= 2 * Krad1 Then
            xStart = x5
            xEnd = x7
        Else
            xStart = x5
            xEnd = x7 - (2 * Krad - t2)
        End If
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x4
        xEnd = x3
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x2
        xEnd = x5
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        ' The next four levels are the edges of two bands of thickness sP, centred a33 / 2 above
        ' and below yc. These lines run straight to x7 without following the zigzag.
        yLine = yc - a33 / 2 - sP / 2
        xStart = x5
        xEnd = x7
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x4
        xEnd = x3
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x2
        xEnd = x5
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        yLine = yc - a33 / 2 + sP / 2
        xStart = x5
        xEnd = x7
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x4
        xEnd = x3
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x2
        xEnd = x5
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        ' When tW is positive, an extra line is drawn tW beyond the outer edge of each band, and
        ' t2 is reused for that offset.
        If tW > 0 Then
            t2 = a33 / 2 + sP / 2 + tW
            yLine = yc - t2
            xStart = x5
            xEnd = x7
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
            xStart = x4
            xEnd = x3
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
            xStart = x2
            xEnd = x5
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        End If

        yLine = yc + a33 / 2 - sP / 2
        xStart = x5
        xEnd = x7
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        xStart = x4
        xEnd = x3
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        xStart = x2
        xEnd = x5
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        yLine = yc + a33 / 2 + sP / 2
        xStart = x5
        xEnd = x7
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x4
        xEnd = x3
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x2
        xEnd = x5
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        If tW > 0 Then
            t2 = a33 / 2 + sP / 2 + tW
            yLine = yc + t2
            xStart = x5
            xEnd = x7
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
            xStart = x4
            xEnd = x3
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
            xStart = x2
            xEnd = x5
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        End If
        ' Flange lines at bF / 2 above and below yc are drawn only when both tF and bF are
        ' positive. They stop at the zigzag in the same way as the t2 lines above.
        If tF > 0 And bF > 0 Then
            t2 = bF / 2
            yLine = yc - t2
            If t2 <= Krad Then
                xStart = x5
                xEnd = x7 + t2
            ElseIf t2 >= 2 * Krad Then
                xStart = x5
                xEnd = x7
            Else
                xStart = x5
                xEnd = x7 + (2 * Krad - t2)
            End If
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
            yLine = yc + t2
            If t2 <= Krad1 Then
                xStart = x5
                xEnd = x7 - t2
            ElseIf t2 >= 2 * Krad1 Then
                xStart = x5
                xEnd = x7
            Else
                xStart = x5
                xEnd = x7 - (2 * Krad - t2)
            End If
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

            ' These DoshPen18 pieces from x15 to x6 have length only when the clamp moved x6 to
            ' x2, past xc + l1.
            yLine = yc - t2
            xStart = x15
            xEnd = x6
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            yLine = yc + t2
            xStart = x16
            xEnd = x13
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        End If
    End Sub

End Module
