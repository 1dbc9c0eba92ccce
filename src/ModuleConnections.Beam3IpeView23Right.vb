' Draws one side view of a beam with a broken-off far end, using the graphics object passed as ev,
' which is called late-bound. All sizes are multiplied by DrawScale. Corner points are then laid
' out to the right of (xc, yc). Filled and outlined polygons form the beam body, a rectangle and a
' zigzag break. Horizontal edge lines follow, each in up to three segments: DoshPen18 outside the
' x1..x4 span and Pen inside it. Module values (a33, Beam2l1, Beam2XGap, Space1Right, bBeam1) are
' read, and module variables (lx, t2, x15..y20) are written.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module ModuleConnections

    ''' <summary>
    ''' Every argument is an Object, so the arithmetic and the ev.DrawLine, DrawPolygon and
    ''' FillPolygon calls are resolved at run time under Option Strict Off. K is the zigzag step,
    ''' and Length sets where the break sits.
    ''' </summary>
    Public Sub DrawBeam3IPE23HR(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal sP As Object, ByVal tF As Object, ByVal bF As Object, ByVal tW As Object, ByVal Length As Object, ByVal K As Object, ByVal Alpha As Object, ByVal DrawScale As Object)
        Dim Krad As Single
        Dim bP1 As Single
        Dim Krad1 As Single
        Dim xStart As Single
        Dim xEnd As Single
        Dim yLine As Single
        Dim l1 As Single
        Dim PolygonP1(3) As System.Drawing.Point
        Dim PolygonP11(7) As System.Drawing.Point
        Dim PolygonP2(3) As System.Drawing.Point
        Dim PolygonP21(3) As System.Drawing.Point
        Dim PolygonP22(3) As System.Drawing.Point

        ' Krad and Krad1 are always equal. The lower-edge branches below mix the two names without
        ' changing the result.
        Krad = K * DrawScale
        Krad1 = K * DrawScale
        bP1 = bP * DrawScale
        bP = (2 * a33 + bP) * DrawScale
        a33 = a33 * DrawScale
        sP = sP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        tW = tW * DrawScale
        l1 = DrawScale * Beam2l1
        ' lx is a module variable, so it keeps this scaled value after the call.
        lx = DrawScale * (Beam2XGap + Space1Right)

        Dim x0, x1, x2, x3, x4, x5, x6, x7, x8, x9, x10, x11, x12, x13 As Single
        Dim y0, y1, y2, y3, y4, y5, y6, y7, y8, y9, y10, y11, y12, y13 As Single
        Dim p0, p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13 As System.Drawing.Point
        Dim p15, p16, p17, p18, p19, p20 As System.Drawing.Point

        ' Points 0 to 3 form a band of height sP from xc to x1. Points 4 to 13 trace the body of
        ' height bP from xc + l1 to the break at xc + Length, with the zigzag between y = yc - 2 *
        ' Krad and yc + 2 * Krad.
        x0 = xc
        y0 = yc - (sP / 2)
        x1 = xc + bBeam1 / 2 - lx
        y1 = y0
        x2 = x1
        y2 = yc + (sP / 2)
        x3 = x0
        y3 = y2
        x4 = xc + l1
        y4 = y1
        x5 = x4
        y5 = yc - bP / 2
        x6 = xc + Length
        y6 = y5
        x7 = x6
        y7 = yc - 2 * Krad
        x8 = x7 + Krad
        y8 = yc - Krad
        x9 = x7 - Krad
        y9 = yc + Krad
        x10 = x7
        y10 = yc + 2 * Krad
        x11 = x7
        y11 = yc + (bP / 2)
        x12 = x5
        y12 = y11
        x13 = x5
        y13 = yc + (sP / 2)
        ' Points 15 to 20 live in the module and are set before the clamp below. x15 and x16
        ' therefore keep the unclamped xc + l1.
        x15 = xc + l1
        y15 = y5
        x16 = x15
        y16 = y12
        x17 = xc
        y17 = y5
        x18 = xc
        y18 = y12
        x19 = x1
        y19 = y5
        x20 = x2
        y20 = y12

        ' This keeps the body from starting left of the band end. For example, xc = 100, l1 = 20
        ' and x1 = 150 move x4, x5, x12 and x13 to 150, while x15 stays at 120.
        If x4 < x1 Then
            x4 = x1
            x5 = x1
            x13 = x1
            x12 = x1
        End If 'If x4 < x1 Then
        ' System.Drawing.Point takes integers, so each Single is converted and rounded here. The
        ' DrawLine calls further down pass Single coordinates directly.
        p0 = New System.Drawing.Point(x0, y0)
        p1 = New System.Drawing.Point(x1, y1)
        p2 = New System.Drawing.Point(x2, y2)
        p3 = New System.Drawing.Point(x3, y3)
        p4 = New System.Drawing.Point(x4, y4)
        p5 = New System.Drawing.Point(x5, y5)
        p6 = New System.Drawing.Point(x6, y6)
        p7 = New System.Drawing.Point(x7, y7)
        p8 = New System.Drawing.Point(x8, y8)
        p9 = New System.Drawing.Point(x9, y9)
        p10 = New System.Drawing.Point(x10, y10)
        p11 = New System.Drawing.Point(x11, y11)
        p12 = New System.Drawing.Point(x12, y12)
        p13 = New System.Drawing.Point(x13, y13)
        p15 = New System.Drawing.Point(x15, y15)
        p16 = New System.Drawing.Point(x16, y16)
        p17 = New System.Drawing.Point(x17, y17)
        p18 = New System.Drawing.Point(x18, y18)
        p19 = New System.Drawing.Point(x19, y19)
        p20 = New System.Drawing.Point(x20, y20)

        ' This divider sits at the unclamped xc + l1, so after clamping it lies left of the body's
        ' left edge.
        ev.DrawLine(DoshPen18, p15, p16)

        ' This is a dashed frame of full height bP spanning xc to x5, drawn under the filled
        ' shapes that follow.
        PolygonP1(0) = p18
        PolygonP1(1) = p12
        PolygonP1(2) = p5
        PolygonP1(3) = p17
        ev.DrawPolygon(DoshPen18, PolygonP1)
        PolygonP11(0) = p5
        PolygonP11(1) = p6
        PolygonP11(2) = p7
        PolygonP11(3) = p8
        PolygonP11(4) = p9
        PolygonP11(5) = p10
        PolygonP11(6) = p11
        PolygonP11(7) = p12
        ' Points p7 to p10 form a zigzag break at x6, each step Krad wide. Filling first and then
        ' outlining keeps the outline visible on top of the fill.
        ev.FillPolygon(Brush, PolygonP11)
        ev.DrawPolygon(Pen, PolygonP11)

        ' This is the band of height sP from xc to x1, outlined only.
        PolygonP2(0) = p0
        PolygonP2(1) = p1
        PolygonP2(2) = p2
        PolygonP2(3) = p3
        ev.DrawPolygon(DoshPen18, PolygonP2)
        ' This fills the full-height strip from x1 to x5. When the clamp has fired, x19 equals x5
        ' and the strip has no width.
        PolygonP21(0) = p19
        PolygonP21(1) = p5
        PolygonP21(2) = p12
        PolygonP21(3) = p20
        ev.FillPolygon(Brush, PolygonP21)
        ev.DrawPolygon(Pen, PolygonP21)

        ' This outlines the band of height sP between x1 and x4 in the solid pen, on top of the
        ' fill.
        PolygonP22(0) = p1
        PolygonP22(1) = p4
        PolygonP22(2) = p13
        PolygonP22(3) = p2
        ev.DrawPolygon(Pen, PolygonP22)

        ' Lines end where they meet the zigzag. Between Krad and 2 * Krad the upper end is x6 + (2 *
        ' Krad - t2); below Krad it is x6 + t2. For example, Krad = 10 and t2 = 15 give x6 + 5 on the
        ' upper line and x6 - 5 on the lower one.
        t2 = sP / 2
        yLine = yc - t2
        If t2 <= Krad Then
            xStart = x4
            xEnd = x6 + sP / 2
        ElseIf t2 >= 2 * Krad Then
            xStart = x4
            xEnd = x6
        Else
            xStart = x4
            xEnd = x6 + (2 * Krad - t2)
        End If
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        yLine = yc + t2

        ' This is the lower twin of the branch above, mirrored about yc, so the line ends left of
        ' x6 instead of right.
        If t2 <= Krad1 Then
            xStart = x4
            xEnd = x6 - sP / 2
        ElseIf t2 >= 2 * Krad1 Then
            xStart = x4
            xEnd = x6
        Else
            xStart = x4
            xEnd = x6 - (2 * Krad - t2)
        End If
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        ' Each edge level gets three segments. The segment from x4 to x6 and the one from xc to x1
        ' are dashed, and the one from x1 to x4 is solid. After a clamp, x1 equals x4 and the
        ' solid part has zero length.
        yLine = yc - (bP1 / 2)
        xStart = x4
        xEnd = x6
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x3
        xEnd = x2
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x1
        xEnd = x4
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        ' The levels mirror in pairs about yc. They are ±bP1 / 2, ±(a33 - bP1 / 2), and a33 ± sP /
        ' 2 on each side.
        yLine = yc - (a33 - bP1 / 2)
        xStart = x4
        xEnd = x6
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x3
        xEnd = x2
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x1
        xEnd = x4
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        yLine = yc + (bP1 / 2)
        xStart = x4
        xEnd = x6
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x3
        xEnd = x2
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x1
        xEnd = x4
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        yLine = yc + (a33 - bP1 / 2)
        xStart = x4
        xEnd = x6
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x3
        xEnd = x2
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x1
        xEnd = x4
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        yLine = yc - (a33) - sP / 2
        xStart = x4
        xEnd = x6
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x3
        xEnd = x2
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x1
        xEnd = x4
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        yLine = yc - (a33) + sP / 2
        xStart = x4
        xEnd = x6
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x3
        xEnd = x2
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x1
        xEnd = x4
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        ' The outer lines at ±(a33 + sP / 2 + tW) appear only for a positive tW. With tW at zero
        ' or below, both blocks are skipped.
        If tW > 0 Then
            t2 = a33 + sP / 2 + tW
            yLine = yc - (t2)
            xStart = x4
            xEnd = x6
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
            xStart = x3
            xEnd = x2
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
            xStart = x1
            xEnd = x4
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        End If

        yLine = yc + (a33) - sP / 2
        xStart = x4
        xEnd = x6
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x3
        xEnd = x2
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x1
        xEnd = x4
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        yLine = yc + (a33) + sP / 2
        xStart = x4
        xEnd = x6
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x3
        xEnd = x2
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        xStart = x1
        xEnd = x4
        ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

        If tW > 0 Then
            t2 = a33 + sP / 2 + tW
            yLine = yc + (t2)
            xStart = x4
            xEnd = x6
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
            xStart = x3
            xEnd = x2
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
            xStart = x1
            xEnd = x4
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        End If

        ' And evaluates both tests without short-circuiting. Both tF and bF must be positive for
        ' the edges at ±bF / 2 to be drawn.
        If tF > 0 And bF > 0 Then
            t2 = bF / 2
            yLine = yc - t2
            ' The end points follow the same zigzag rule as the sP / 2 lines, with t2 = bF / 2.
            ' The segments use the solid pen.
            If t2 <= Krad Then
                xStart = x4
                xEnd = x6 + t2
            ElseIf t2 >= 2 * Krad Then
                xStart = x4
                xEnd = x6
            Else
                xStart = x4
                xEnd = x6 + (2 * Krad - t2)
            End If
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

            yLine = yc + t2
            If t2 <= Krad1 Then
                xStart = x4
                xEnd = x6 - t2
            ElseIf t2 >= 2 * Krad1 Then
                xStart = x4
                xEnd = x6
            Else
                xStart = x4
                xEnd = x6 - (2 * Krad - t2)
            End If
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

            ' These dashed pieces run from x15 to x5. They have zero length unless the clamp moved
            ' x5. For example, x15 = 120 and x5 = 150 give a 30-unit segment at each flange edge.
            yLine = yc - t2
            xStart = x15
            xEnd = x5
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            yLine = yc + t2
            xStart = x16
            xEnd = x12
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
        End If

    End Sub

End Module
