' Draws a side view of a horizontal pin bolt onto a graphics surface: a chamfered head on the
' left, an optional shank, a nut on the right and a short hatched thread end beyond the nut. Every
' size comes from the scaled bolt diameter and length, and all parts are centred vertically on yc.
Partial Module ModuleConnections
    ''' <summary>
    ''' Head and nut share one profile routine, run twice with the sign of the horizontal offsets
    ''' flipped. Each closed shape is filled and then outlined, so the pen line stays on top of the
    ''' fill.
    ''' </summary>
    Public Sub DrawPinBoltHLeft(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, ByVal xc, ByVal yc, ByVal BoltDiameter, ByVal Lbolt, ByVal DrawScale, ByVal Body)
        ' Both sizes are scaled before anything else, so every offset below is in drawing units.
        ' For example, diameter 10 at scale 2 becomes 20.
        BoltDiameter = BoltDiameter * DrawScale
        Lbolt = Lbolt * DrawScale

        ' Height of the head and the nut. With a scaled diameter of 20 this is 45, which is also
        ' the unit for all fractional offsets below.
        BoltSize = 2.25 * BoltDiameter

        Dim Head() As Point
        Dim threadPoly() As Point
        Dim nutPoly() As Point
        Dim cylinder() As Point

        Dim H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13, H14 As Point
        Dim N1, N2, N3, N4, N5, N6, N7, N8, N9, N10, N11, N12, N13, N14 As Point
        Dim Thread1, Thread2, Thread3, Thread4 As Point
        Dim Body1, Body2, Body3, Body4 As Point

        Dim StartX As Single = xc
        ' Top edge of the head, so the head spans from yc minus BoltSize/2 to yc plus BoltSize/2.
        ' With BoltSize 45 that is yc-22.5 to yc+22.5.
        Dim StartY As Single = yc - BoltSize / 2

        Dim X1, X2, X3, X4, X5, X6, X7, X8, X9, X10, X11, X12, X13 As Single
        Dim Y1, Y2, Y3, Y4, Y5, Y6, Y7, Y8, Y9, Y10, Y11, Y12, Y13 As Single

        Dim PtsX1, PtsX2, PtsX3, PtsX4 As Single
        Dim PtsY1, PtsY2, PtsY3, PtsY4 As Single

        Dim ThreadX1, ThreadX2, ThreadX3, ThreadX4, ThreadX5 As Single
        Dim ThreadY1, ThreadY2 As Single
        Dim LineX1, LineX2, LineX3, LineX4 As Single

        X1 = StartX
        Y1 = StartY + BoltSize / 4
        ' Head points run leftwards from xc: X2 is a quarter of BoltSize out and X3 a further 0.05
        ' out. With BoltSize 45, X2 is xc-11.25 and X3 is xc-13.5, where the chamfered corners are
        ' cut back 0.1 BoltSize vertically.
        X2 = X1 - 0.25 * BoltSize
        Y2 = Y1
        X3 = X2 - 0.05 * BoltSize
        Y3 = Y2 - 0.1 * BoltSize
        X4 = X3
        Y4 = StartY + 0.1 * BoltSize
        X5 = X2
        Y5 = StartY
        X6 = StartX
        Y6 = Y1 + BoltSize / 2
        X7 = X2
        Y7 = Y6
        X8 = X3
        Y8 = Y7 - 0.15 * BoltSize
        X9 = X3
        Y9 = Y2 + 0.15 * BoltSize
        X10 = StartX
        Y10 = StartY + BoltSize
        X11 = X2
        Y11 = Y10
        X12 = X3
        Y12 = Y11 - 0.1 * BoltSize
        X13 = X3
        Y13 = Y7 + 0.1 * BoltSize

        H1 = New Point(CInt(StartX), CInt(StartY))
        H2 = New Point(CInt(X1), CInt(Y1))
        H3 = New Point(CInt(X2), CInt(Y2))
        H4 = New Point(CInt(X3), CInt(Y3))
        H5 = New Point(CInt(X4), CInt(Y4))
        H6 = New Point(CInt(X5), CInt(Y5))
        H7 = New Point(CInt(X6), CInt(Y6))
        H8 = New Point(CInt(X7), CInt(Y7))
        H9 = New Point(CInt(X8), CInt(Y8))
        H10 = New Point(CInt(X9), CInt(Y9))
        H11 = New Point(CInt(X10), CInt(Y10))
        H12 = New Point(CInt(X11), CInt(Y11))
        H13 = New Point(CInt(X12), CInt(Y12))
        H14 = New Point(CInt(X13), CInt(Y13))

        ' The six-point outline traces the chamfered head. Coordinates are rounded by CInt, while
        ' the detail lines below use the unrounded Singles.
        Head = New Point() {H1, H11, H12, H13, H5, H6}
        ev.FillPolygon(Brush, Head)
        ev.DrawPolygon(Pen, Head)
        ' Horizontal lines at a quarter and three quarters of the height mark the flats, and the
        ' short slanted pairs suggest the chamfer curves.
        ev.DrawLine(Pen, X1, Y1, X2, Y2)
        ev.DrawLine(Pen, X2, Y2, X3, Y3)
        ev.DrawLine(Pen, X2, Y2, X9, Y9)
        ev.DrawLine(Pen, X6, Y6, X7, Y7)
        ev.DrawLine(Pen, X7, Y7, X8, Y8)
        ev.DrawLine(Pen, X7, Y7, X13, Y13)

        ' The shank is drawn only when Body is exactly the string "Yes". Any other value leaves
        ' only the head, nut and thread.
        If Body = "Yes" Then
            PtsX1 = StartX
            ' The shank is BoltDiameter tall and centred on yc, since StartY +
            ' (BoltSize+BoltDiameter)/2 simplifies to yc + BoltDiameter/2. It runs from xc to
            ' xc+Lbolt, where the nut begins.
            PtsY1 = StartY + (BoltSize + BoltDiameter) / 2
            PtsX2 = StartX
            PtsY2 = PtsY1 - BoltDiameter
            PtsX3 = PtsX2 + Lbolt
            PtsY3 = PtsY2
            PtsX4 = PtsX1 + Lbolt
            PtsY4 = PtsY1
            Body1 = New Point(CInt(PtsX1), CInt(PtsY1))
            Body2 = New Point(CInt(PtsX2), CInt(PtsY2))
            Body3 = New Point(CInt(PtsX3), CInt(PtsY3))
            Body4 = New Point(CInt(PtsX4), CInt(PtsY4))
            cylinder = New Point() {Body1, Body2, Body3, Body4}
            ev.FillPolygon(Brush, cylinder)
            ev.DrawPolygon(Pen, cylinder)
        End If

        ' The thread stub starts at the nut's outer face, xc+Lbolt+0.3·BoltSize, and is
        ' 0.3·BoltSize wide.
        PtsX1 = StartX + Lbolt + 0.3 * BoltSize
        PtsY1 = StartY + (BoltSize + BoltDiameter) / 2
        PtsX2 = PtsX1
        PtsY2 = PtsY1 - BoltDiameter
        PtsX3 = PtsX2 + 0.3 * BoltSize
        PtsY3 = PtsY2
        PtsX4 = PtsX1 + 0.3 * BoltSize
        PtsY4 = PtsY1
        Thread1 = New Point(CInt(PtsX1), CInt(PtsY1))
        Thread2 = New Point(CInt(PtsX2), CInt(PtsY2))
        Thread3 = New Point(CInt(PtsX3), CInt(PtsY3))
        Thread4 = New Point(CInt(PtsX4), CInt(PtsY4))
        threadPoly = New Point() {Thread1, Thread2, Thread3, Thread4}
        ev.FillPolygon(Brush, threadPoly)
        ev.DrawPolygon(Pen, threadPoly)

        ' Five steps of 0.06·BoltSize add up to 0.3·BoltSize, so ThreadX5 lands on the stub's left
        ' edge. The hatching therefore fills the stub exactly.
        ThreadY1 = PtsY3
        ThreadX1 = PtsX3 - 0.06 * BoltSize
        ThreadX2 = ThreadX1 - 0.06 * BoltSize
        ThreadX3 = ThreadX2 - 0.06 * BoltSize
        ThreadX4 = ThreadX3 - 0.06 * BoltSize
        ThreadX5 = ThreadX4 - 0.06 * BoltSize
        ThreadY2 = PtsY4
        LineX1 = ThreadX1
        LineX2 = ThreadX2
        LineX3 = ThreadX3
        LineX4 = ThreadX4
        ' Each hatch line runs from the top edge down to the bottom edge shifted 0.06·BoltSize to
        ' the left. The lines start at the stub's right end and step leftwards.
        ev.DrawLine(Pen, PtsX4, ThreadY1, ThreadX1, ThreadY2)
        ev.DrawLine(Pen, LineX1, ThreadY1, ThreadX2, ThreadY2)
        ev.DrawLine(Pen, LineX2, ThreadY1, ThreadX3, ThreadY2)
        ev.DrawLine(Pen, LineX3, ThreadY1, ThreadX4, ThreadY2)
        ev.DrawLine(Pen, LineX4, ThreadY1, ThreadX5, ThreadY2)

        ' The nut repeats the head profile at xc+Lbolt with the horizontal offsets added instead
        ' of subtracted, so it faces right. StartY is reset to the same value as before.
        StartX = xc + Lbolt
        StartY = yc - BoltSize / 2
        X1 = StartX
        Y1 = StartY + BoltSize / 4
        X2 = X1 + 0.25 * BoltSize
        Y2 = Y1
        X3 = X2 + 0.05 * BoltSize
        Y3 = Y2 - 0.1 * BoltSize
        X4 = X3
        Y4 = StartY + 0.1 * BoltSize
        X5 = X2
        Y5 = StartY
        X6 = StartX
        Y6 = Y1 + BoltSize / 2
        X7 = X2
        Y7 = Y6
        X8 = X3
        Y8 = Y7 - 0.15 * BoltSize
        X9 = X3
        Y9 = Y2 + 0.15 * BoltSize
        X10 = StartX
        Y10 = StartY + BoltSize
        X11 = X2
        Y11 = Y10
        X12 = X3
        Y12 = Y11 - 0.1 * BoltSize
        X13 = X3
        Y13 = Y7 + 0.1 * BoltSize

        N1 = New Point(CInt(StartX), CInt(StartY))
        N2 = New Point(CInt(X1), CInt(Y1))
        N3 = New Point(CInt(X2), CInt(Y2))
        N4 = New Point(CInt(X3), CInt(Y3))
        N5 = New Point(CInt(X4), CInt(Y4))
        N6 = New Point(CInt(X5), CInt(Y5))
        N7 = New Point(CInt(X6), CInt(Y6))
        N8 = New Point(CInt(X7), CInt(Y7))
        N9 = New Point(CInt(X8), CInt(Y8))
        N10 = New Point(CInt(X9), CInt(Y9))
        N11 = New Point(CInt(X10), CInt(Y10))
        N12 = New Point(CInt(X11), CInt(Y11))
        N13 = New Point(CInt(X12), CInt(Y12))
        N14 = New Point(CInt(X13), CInt(Y13))

        ' Same point order as the head polygon, which mirrors the outline and detail lines about
        ' the nut's inner face.
        nutPoly = New Point() {N1, N11, N12, N13, N5, N6}
        ev.FillPolygon(Brush, nutPoly)
        ev.DrawPolygon(Pen, nutPoly)
        ev.DrawLine(Pen, X1, Y1, X2, Y2)
        ev.DrawLine(Pen, X2, Y2, X3, Y3)
        ev.DrawLine(Pen, X2, Y2, X9, Y9)
        ev.DrawLine(Pen, X6, Y6, X7, Y7)
        ev.DrawLine(Pen, X7, Y7, X8, Y8)
        ev.DrawLine(Pen, X7, Y7, X13, Y13)
    End Sub

End Module
