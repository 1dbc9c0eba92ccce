' Draws a horizontal bar onto the graphics object ev, of length Length and height hP (both times
' DrawScale), starting at xc and centred vertically on yc. The outline is one 20-vertex polygon,
' filled with Brush and then stroked with pen. Its ends become zigzags sized by Cut, according to
' Mode. Four lines are then drawn inward from the top edge and four from the bottom edge, spanning
' the full length at offsets derived from tP.
Partial Module ModuleConnections


    Sub DrawIPB12h(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal DrawScale As Object, ByVal Scale As Object, ByVal xc As Object, ByVal yc As Object, ByVal pen As Object, ByVal Brush As Object, ByVal hP As Object, ByVal tP As Object, ByVal Length As Object, ByVal Mode As Object)
        ' cutLeft is the break size at the left end and cutRight at the right. A Mode matching none of the
        ' cases leaves both at 0, so both ends are square.
        Dim cutLeft, cutRight As Single

        If Mode = "Right" Then
            cutLeft = 0
            cutRight = Cut
        End If

        If Mode = "Left" Then
            cutLeft = Cut
            cutRight = 0
        End If

        If Mode = "LeftRight" Then
            cutLeft = Cut
            cutRight = Cut
        End If

        If Mode = "None" Then
            cutLeft = Cut
            cutRight = Cut

        End If

        ' Each top corner is emitted as three coincident vertices (p0 to p2 here, p3 to p5 at the
        ' right), so the top edge is one straight run from xc to xc + DrawScale * Length.
        x1 = xc
        y1 = yc - DrawScale * (hP / 2)

        Dim p0 As New Point(x1, y1)

        x2 = xc
        y2 = yc - DrawScale * (hP / 2)

        Dim p1 As New Point(x2, y2)

        x3 = xc
        y3 = yc - DrawScale * (hP / 2)

        Dim p2 As New Point(x3, y3)

        x4 = xc + DrawScale * (Length)
        y4 = yc - DrawScale * (hP / 2)

        Dim p3 As New Point(x4, y4)

        x5 = xc + DrawScale * (Length)
        y5 = yc - DrawScale * (hP / 2)

        Dim p4 As New Point(x5, y5)

        x6 = xc + DrawScale * (Length)
        y6 = yc - DrawScale * (hP / 2)

        Dim p5 As New Point(x6, y6)

        ' Right break zigzag. With cutRight = 10 and DrawScale = 1, the points relative to (xc +
        ' Length, yc) are (0,-20), (10,-10), (-10,10), (0,20). With cutRight = 0 they collapse onto the
        ' centreline, giving a straight end.
        x7 = xc + DrawScale * (Length)
        y7 = yc - 2 * DrawScale * cutRight

        Dim p6 As New Point(x7, y7)

        x8 = xc + DrawScale * (Length + cutRight)
        y8 = yc - DrawScale * (cutRight)

        Dim p7 As New Point(x8, y8)

        x9 = xc + DrawScale * (Length - cutRight)
        y9 = yc + DrawScale * (cutRight)

        Dim p8 As New Point(x9, y9)


        x10 = xc + DrawScale * (Length)
        y10 = yc + 2 * DrawScale * cutRight

        Dim p9 As New Point(x10, y10)

        x11 = xc + DrawScale * (Length)
        y11 = yc + DrawScale * (hP / 2)

        Dim p10 As New Point(x11, y11)

        x12 = xc + DrawScale * (Length)
        y12 = yc + DrawScale * (hP / 2)

        Dim p11 As New Point(x12, y12)

        x13 = xc + DrawScale * (Length)
        y13 = yc + DrawScale * (hP / 2)

        Dim p12 As New Point(x13, y13)

        x14 = xc
        y14 = yc + DrawScale * (hP / 2)

        Dim p13 As New Point(x14, y14)

        x15 = xc
        y15 = yc + DrawScale * (hP / 2)

        Dim p14 As New Point(x15, y15)

        x16 = xc
        y16 = yc + DrawScale * (hP / 2)

        Dim p15 As New Point(x16, y16)

        ' This mirrors the right end using cutLeft, so the zigzag runs the other way.
        x17 = xc
        y17 = yc + 2 * DrawScale * cutLeft

        Dim p16 As New Point(x17, y17)

        x18 = xc - DrawScale * cutLeft
        y18 = yc + DrawScale * cutLeft


        Dim p17 As New Point(x18, y18)


        x19 = xc + DrawScale * cutLeft
        y19 = yc - DrawScale * cutLeft


        Dim p18 As New Point(x19, y19)

        x20 = xc
        y20 = yc - 2 * DrawScale * cutLeft


        Dim p19 As New Point(x20, y20)

        ' The vertex order traces the outline: top edge left to right, down the right break,
        ' bottom edge right to left, then up the left break, closing back to p0.
        Dim MyPoints As Point() = _
          New Point() {p0, p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19}
        ' Filling before drawing keeps the outline visible on top of the fill.
        ev.FillPolygon(Brush, MyPoints)
        ev.DrawPolygon(pen, MyPoints)

        ' Lines sit tP, tP + 3, tP + 9 and tP + 16 below the top edge, scaled by DrawScale. With
        ' hP = 200, tP = 10, DrawScale = 1 and yc = 0, the edge is at y = -100 and the lines fall
        ' at -90, -87, -81 and -74. They run from xc to the truncated right end and ignore the
        ' break cuts.
        xi = x3
        xj = Int(x4)
        yi = yc - DrawScale * ((hP / 2) - tP)

        ev.DrawLine(pen, xi, yi, xj, yi)
        yi = yc - DrawScale * (hP / 2 - tP - 3)
        ev.DrawLine(pen, xi, yi, xj, yi)
        yi = yc - DrawScale * (hP / 2 - tP - 9)
        ev.DrawLine(pen, xi, yi, xj, yi)
        yi = yc - DrawScale * (hP / 2 - tP - 16)
        ev.DrawLine(pen, xi, yi, xj, yi)

        '*********************************************************************


        xi = x14
        ' The same four offsets are mirrored above the bottom edge, so with the numbers above the
        ' lines fall at 90, 87, 81 and 74.
        xj = Int(x13)
        yi = yc + DrawScale * ((hP / 2) - tP)

        ev.DrawLine(pen, xi, yi, xj, yi)
        yi = yc + DrawScale * (hP / 2 - tP - 3)
        ev.DrawLine(pen, xi, yi, xj, yi)
        yi = yc + DrawScale * (hP / 2 - tP - 9)
        ev.DrawLine(pen, xi, yi, xj, yi)
        yi = yc + DrawScale * (hP / 2 - tP - 16)
        ev.DrawLine(pen, xi, yi, xj, yi)

    End Sub
End Module
