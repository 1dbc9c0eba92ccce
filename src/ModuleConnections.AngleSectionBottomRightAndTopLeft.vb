' Draws an equal-leg angle section as one filled and outlined 13-point polygon, in two mirrored
' orientations. Each routine scales the dimensions by DrawScale and starts at the heel corner (xC,
' yC). It runs along one leg, rounds that toe with radius r2, steps round the root fillet of
' radius r1, then goes out along the other leg and back to the heel. Arcs are approximated by
' points 30° apart, and because screen y grows downward, sines are subtracted.
Imports System
Imports System.Math

Partial Module ModuleConnections
#Region "DrawAngleSection "
    'RightAngleSection

    Public Sub DrawAngleSectionBattomRight(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xC, ByVal yC, ByVal Pen, ByVal Brush1, ByVal aL, ByVal sL, ByVal r1, ByVal r2, ByVal e1)

        ' Every length is converted to drawing units first, and all point formulas below assume
        ' scaled values. Example: DrawScale 2, aL 50, sL 5, r1 6 and r2 3 give 100, 10, 12 and 6.
        aL = DrawScale * aL
        sL = DrawScale * sL
        r1 = DrawScale * r1
        r2 = DrawScale * r2
        e1 = DrawScale * e1

        Dim pt1 As Point
        Dim pt2 As Point
        Dim pt3 As Point
        Dim pt4 As Point
        Dim pt5 As Point
        Dim pt6 As Point
        Dim pt7 As Point
        Dim pt8 As Point
        Dim pt9 As Point
        Dim pt10 As Point
        Dim pt11 As Point
        Dim pt12 As Point
        Dim pt13 As Point
        Dim Points() As Point

        Dim Dia1 As Single = 2 * r1
        Dim Dia2 As Single = 2 * r2


        ' Point holds integer coordinates, so each Single result is rounded to a whole pixel.
        pt1 = New System.Drawing.Point(CSng(xC), CSng(yC))
        pt2 = New System.Drawing.Point(CSng(xC + aL), CSng(yC))
        ' This is the toe rounding of the horizontal leg, centred at (xC+aL-r2, yC+sL-r2), with
        ' points at 330° and 300° (the constants are radians), ending at 270° in pt5. With the
        ' example, pt5 is (xC+94, yC+10).
        pt3 = New System.Drawing.Point(CSng(xC + aL - Dia2 + r2 * (Math.Cos(5.7595865315812871) + 1)), CSng(yC + sL - Dia2 + r2 * (1 - Math.Sin(5.7595865315812871))))
        pt4 = New System.Drawing.Point(CSng(xC + aL - Dia2 + r2 * (Math.Cos(5.2359877559829888) + 1)), CSng(yC + sL - Dia2 + r2 * (1 - Math.Sin(5.2359877559829888))))
        pt5 = New System.Drawing.Point(CSng(xC + aL - r2), CSng(yC + sL))

        ' The root fillet is centred at (xC+sL+r1, yC+sL+r1) and walked from 90° through 120° and
        ' 150° to 180° at pt9, which is (xC+10, yC+22) in the example.
        pt6 = New System.Drawing.Point(CSng(xC + sL + r1), CSng(yC + sL))
        pt7 = New System.Drawing.Point(CSng(xC + sL + r1 * (Math.Cos(2.0943951023931953) + 1)), CSng(yC + sL + r1 * (1 - Math.Sin(2.0943951023931953))))
        pt8 = New System.Drawing.Point(CSng(xC + sL + r1 * (Math.Cos(2.6179938779914944) + 1)), CSng(yC + sL + r1 * (1 - Math.Sin(2.6179938779914944))))
        pt9 = New System.Drawing.Point(CSng(xC + sL), CSng(yC + sL + r1))


        ' The toe of the vertical leg uses the same 330° and 300° offsets around centre (xC+sL-r2,
        ' yC+aL-r2).
        pt10 = New System.Drawing.Point(CSng(xC + sL), CSng(yC + aL - r2))
        pt11 = New System.Drawing.Point(CSng(xC + sL - Dia2 + r2 * (Math.Cos(5.7595865315812871) + 1)), CSng(yC + aL - Dia2 + r2 * (1 - Math.Sin(5.7595865315812871))))
        pt12 = New System.Drawing.Point(CSng(xC + sL - Dia2 + r2 * (Math.Cos(5.2359877559829888) + 1)), CSng(yC + aL - Dia2 + r2 * (1 - Math.Sin(5.2359877559829888))))
        pt13 = New System.Drawing.Point(CSng(xC), CSng(yC + aL))


        ' The points trace the boundary in sequence, so reordering them would make the polygon
        ' cross itself.
        Points = {pt1, pt2, pt3, pt4, pt5, pt6, pt7, pt8, pt9, pt10, pt11, pt12, pt13}

        ' The shape is filled first and outlined second so the Pen edge is painted over the fill.
        ' Because ev is untyped, both calls are bound at run time.
        ev.FillPolygon(Brush1, Points)
        ev.DrawPolygon(Pen, Points)

    End Sub
    ''' <summary>
    ''' This mirrors the bottom-right routine: the legs run toward negative x and negative y from
    ''' the heel, with the same 13-point layout.
    ''' </summary>
    Public Sub DrawAngleSectionTopLeft(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xC, ByVal yC, ByVal Pen, ByVal Brush, ByVal aL, ByVal sL, ByVal r1, ByVal r2, ByVal e1)

        aL = DrawScale * aL
        sL = DrawScale * sL
        r1 = DrawScale * r1
        r2 = DrawScale * r2
        e1 = DrawScale * e1

        Dim pt1 As Point
        Dim pt2 As Point
        Dim pt3 As Point
        Dim pt4 As Point
        Dim pt5 As Point
        Dim pt6 As Point
        Dim pt7 As Point
        Dim pt8 As Point
        Dim pt9 As Point
        Dim pt10 As Point
        Dim pt11 As Point
        Dim pt12 As Point
        Dim pt13 As Point

        Dim Points() As Point
        Dim Dia1 As Single = 2 * r1
        Dim Dia2 As Single = 2 * r2


        pt1 = New System.Drawing.Point(CSng(xC), CSng(yC))
        pt2 = New System.Drawing.Point(CSng(xC - aL), CSng(yC))


        ' This is the toe of the horizontal leg, centred at (xC-aL+r2, yC-sL+r2), with points at
        ' 150° and 120°, then 90° at pt5.
        pt3 = New System.Drawing.Point(CSng(xC - aL + r2 * (1 + Cos(2.6179938779914944))), CSng(yC - sL + r2 * (1 - Sin(2.6179938779914944))))
        pt4 = New System.Drawing.Point(CSng(xC - aL + r2 * (1 + Cos(2.0943951023931953))), CSng(yC - sL + r2 * (1 - Sin(2.0943951023931953))))
        pt5 = New System.Drawing.Point(CSng(xC - aL + r2), CSng(yC - sL))


        ' The root fillet is centred at (xC-sL-r1, yC-sL-r1) and runs from 270° to 360° in 30°
        ' steps.
        pt6 = New System.Drawing.Point(CSng(xC - sL - r1), CSng(yC - sL))
        pt7 = New System.Drawing.Point(CSng(xC - sL - Dia1 + r1 * (1 + Cos(5.2359877559829888))), CSng(yC - sL - Dia1 + r1 * (1 - Sin(5.2359877559829888))))
        pt8 = New System.Drawing.Point(CSng(xC - sL - Dia1 + r1 * (1 + Cos(5.7595865315812871))), CSng(yC - sL - Dia1 + r1 * (1 - Sin(5.7595865315812871))))
        pt9 = New System.Drawing.Point(CSng(xC - sL), CSng(yC - sL - r1))


        ' The toe of the vertical leg goes around centre (xC-sL+r2, yC-aL+r2) at 150° and 120°.
        pt10 = New System.Drawing.Point(CSng(xC - sL), CSng(yC - aL + r2))
        pt11 = New System.Drawing.Point(CSng(xC - sL + r2 * (1 + Cos(2.6179938779914944))), CSng(yC - aL + r2 * (1 - Sin(2.6179938779914944))))
        pt12 = New System.Drawing.Point(CSng(xC - sL + r2 * (1 + Cos(2.0943951023931953))), CSng(yC - aL + r2 * (1 - Sin(2.0943951023931953))))
        pt13 = New System.Drawing.Point(CSng(xC), CSng(yC - aL))


        Points = {pt1, pt2, pt3, pt4, pt5, pt6, pt7, pt8, pt9, pt10, pt11, pt12, pt13}

        ' The same fill-then-outline order applies here.
        ev.FillPolygon(Brush, Points)
        ev.DrawPolygon(Pen, Points)

    End Sub


#End Region

End Module
