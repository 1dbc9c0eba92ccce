Partial Module ModuleConnections

    ''' <summary>
    ''' Draws the bolt lying along yc. The right head sits at xc and extends right, the shank runs
    ''' left for Lbolt, and a second head and then a threadPoly follow past xc - Lbolt. Diameter and length
    ''' are scaled here, so callers pass model units.
    ''' </summary>
    Public Sub DrawPinBoltHRight(ev, DrawPlatForm, DrawScale, xc, yc, Pen, Brush, BoltDiameter, Lbolt, Body)
        BoltDiameter = BoltDiameter * DrawScale
        Lbolt = Lbolt * DrawScale
        ' Head height is 2.25 diameters. For example, a diameter of 20 at scale 1 gives a 45-unit
        ' head.
        BoltSize = 2.25 * BoltDiameter

        ' originally added for S02A-2010 bolted moment connection
        ' adapted from left version to draw right connection

        Dim xcn As Single = xc ' xc = column flange face


        ' ycn is the top of the head, so the head is centred on yc.
        Dim ycn As Single = yc - BoltSize / 2

        Dim x1, y1, x2, y2, x3, y3 As Single   ' used to store values temporarily

        x1 = xcn
        y1 = ycn + BoltSize / 4
        x2 = x1 + 0.25 * BoltSize
        y2 = y1
        x3 = x2 + 0.05 * BoltSize
        y3 = y2 - 0.1 * BoltSize
        Dim x3a As Single = x3
        Dim y3a As Single = ycn + 0.1 * BoltSize

        Dim x2a As Single = x2
        Dim y2a As Single = ycn



        Dim x1b As Single = xcn
        Dim y1b As Single = y1 + BoltSize / 2

        Dim x2b As Single = x2
        Dim y2b As Single = y1b

        Dim x3b As Single = x3

        Dim y3b As Single = y2b - 0.15 * BoltSize

        Dim x3c As Single = x3

        Dim y3c As Single = y2 + 0.15 * BoltSize


        Dim x1pt3 As Single = xcn
        Dim y1pt3 As Single = ycn + BoltSize

        Dim x2pt3 As Single = x2
        Dim y2pt3 As Single = y1pt3

        Dim x3pt3 As Single = x3
        Dim y3pt3 As Single = y2pt3 - 0.1 * BoltSize

        Dim x2c As Single = x3
        Dim y2c As Single = y2b + 0.1 * BoltSize

        Dim p1r, p2r, p3r, p4r, p5r, p6r, p7r, p8r, p9r, p10r, p11r, p12r, p13r, p14r As Point

        p1r = New Point(xcn, ycn)
        p2r = New Point(x1, y1)
        p3r = New Point(x2, y2)
        p4r = New Point(x3, y3)
        p5r = New Point(x3a, y3a)
        p6r = New Point(x2a, y2a)
        p7r = New Point(x1b, y1b)
        p8r = New Point(x2b, y2b)
        p9r = New Point(x3b, y3b)
        p10r = New Point(x3c, y3c)
        p11r = New Point(x1pt3, y1pt3)
        p12r = New Point(x2pt3, y2pt3)
        p13r = New Point(x3pt3, y3pt3)
        p14r = New Point(x2c, y2c)


        '' Start the polygon after determining the required points.
        Dim Head() As Point = {p1r, p11r, p12r, p13r, p5r, p6r}
        ' The outline is 0.3 * BoltSize wide, with its outer corners chamfered 0.05 * BoltSize
        ' across by 0.1 * BoltSize down. Points convert to whole pixels here, while the lines
        ' below keep fractional coordinates.
        ev.FillPolygon(Brush, Head)
        ev.DrawPolygon(Pen, Head)

        ' These lines mark the head at one quarter and three quarters of its height, with short
        ' slants toward the outer face.
        ev.DrawLine(Pen, x1, y1, x2, y2)
        ev.DrawLine(Pen, x2, y2, x3, y3)
        ev.DrawLine(Pen, x2, y2, x3c, y3c)
        ev.DrawLine(Pen, x1b, y1b, x2b, y2b)
        ev.DrawLine(Pen, x2b, y2b, x3b, y3b)
        ev.DrawLine(Pen, x2b, y2b, x2c, y2c)

        Dim xx1, xx2, xx3, xx4, yy1, yy2, yy3, yy4 As Single

        ' Only Body = "Yes" draws the shank. Any other value leaves a gap between the heads.
        If Body = "Yes" Then

            xx1 = xcn
            ' This works out to yc + BoltDiameter / 2, so the shank is one diameter tall and
            ' centred on yc.
            yy1 = ycn + (BoltSize + BoltDiameter) / 2
            xx2 = xcn
            yy2 = yy1 - BoltDiameter
            xx3 = xx2 - Lbolt
            yy3 = yy2
            xx4 = xx1 - Lbolt
            yy4 = yy1

            Dim pZ, pA, pB, pC As Point

            pZ = New Point(xx1, yy1)
            pA = New Point(xx2, yy2)
            pB = New Point(xx3, yy3)
            pC = New Point(xx4, yy4)

            Dim cylinder() As Point = {pZ, pA, pB, pC}


            ev.FillPolygon(Brush, cylinder)
            ev.DrawPolygon(Pen, cylinder)


        End If

        ' The threadPoly starts 0.3 * BoltSize past xc - Lbolt, beyond the left head, and is another 0.3
        ' * BoltSize wide.
        xx1 = xcn - Lbolt - 0.3 * BoltSize ' xc - Lbolt =  centerline of bolt, 0.3 * BoltSize 
        yy1 = ycn + (BoltSize + BoltDiameter) / 2
        xx2 = xx1
        yy2 = yy1 - BoltDiameter
        xx3 = xx2 - 0.3 * BoltSize
        yy3 = yy2
        xx4 = xx1 - 0.3 * BoltSize
        yy4 = yy1

        Dim p1, p2, p3, p4 As Point

        p1 = New Point(xx1, yy1)
        p2 = New Point(xx2, yy2)
        p3 = New Point(xx3, yy3)
        p4 = New Point(xx4, yy4)

        Dim threadPoly() As Point = {p1, p2, p3, p4}
        ev.FillPolygon(Brush, threadPoly)
        ev.DrawPolygon(Pen, threadPoly)

        Dim y4, y5, x5, x6, x7, x8, x9, x5a, x6a, x7a, x8a As Single

        y4 = yy3
        ' Five steps of 0.06 make 0.3, so the last hatch line ends exactly at the threadPoly's right
        ' edge.
        x5 = xx3 + 0.06 * BoltSize
        x6 = x5 + 0.06 * BoltSize
        x7 = x6 + 0.06 * BoltSize
        x8 = x7 + 0.06 * BoltSize
        x9 = x8 + 0.06 * BoltSize
        y5 = yy4
        x5a = x5
        x6a = x6
        x7a = x7
        x8a = x8

        ev.DrawLine(Pen, xx4, y4, x5, y5)
        ev.DrawLine(Pen, x5a, y4, x6, y5)
        ev.DrawLine(Pen, x6a, y4, x7, y5)
        ev.DrawLine(Pen, x7a, y4, x8, y5)
        ev.DrawLine(Pen, x8a, y4, x9, y5)


        ' The head variables are reused for the left head, with x offsets subtracted to mirror it.
        ' The right head must already be drawn before this point.
        xcn = xc - Lbolt

        ycn = yc - BoltSize / 2


        x1 = xcn
        y1 = ycn + BoltSize / 4
        x2 = x1 - 0.25 * BoltSize
        y2 = y1
        x3 = x2 - 0.05 * BoltSize
        y3 = y2 - 0.1 * BoltSize
        x3a = x3
        y3a = ycn + 0.1 * BoltSize

        x2a = x2
        y2a = ycn



        x1b = xcn
        y1b = y1 + BoltSize / 2

        x2b = x2
        y2b = y1b

        x3b = x3

        y3b = y2b - 0.15 * BoltSize

        x3c = x3

        y3c = y2 + 0.15 * BoltSize


        x1pt3 = xcn
        y1pt3 = ycn + BoltSize

        x2pt3 = x2
        y2pt3 = y1pt3

        x3pt3 = x3
        y3pt3 = y2pt3 - 0.1 * BoltSize

        x2c = x3
        y2c = y2b + 0.1 * BoltSize

        Dim p1L, p2L, p3L, p4L, p5L, p6L, p7L, p8L, p9L, p10L, p11L, p12L, p13L, p14L As Point

        p1L = New Point(xcn, ycn)
        p2L = New Point(x1, y1)
        p3L = New Point(x2, y2)
        p4L = New Point(x3, y3)
        p5L = New Point(x3a, y3a)
        p6L = New Point(x2a, y2a)
        p7L = New Point(x1b, y1b)
        p8L = New Point(x2b, y2b)
        p9L = New Point(x3b, y3b)
        p10L = New Point(x3c, y3c)
        p11L = New Point(x1pt3, y1pt3)
        p12L = New Point(x2pt3, y2pt3)
        p13L = New Point(x3pt3, y3pt3)
        p14L = New Point(x2c, y2c)
        '' Start the polygon after determining the required points.
        Dim nutPoly() As Point = {p1L, p11L, p12L, p13L, p5L, p6L}
        ev.FillPolygon(Brush, nutPoly)
        ev.DrawPolygon(Pen, nutPoly)

        ev.DrawLine(Pen, x1, y1, x2, y2)
        ev.DrawLine(Pen, x2, y2, x3, y3)
        ev.DrawLine(Pen, x2, y2, x3c, y3c)
        ev.DrawLine(Pen, x1b, y1b, x2b, y2b)
        ev.DrawLine(Pen, x2b, y2b, x3b, y3b)
        ev.DrawLine(Pen, x2b, y2b, x2c, y2c)


    End Sub
End Module
