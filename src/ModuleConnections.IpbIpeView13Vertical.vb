' Draws a vertical member onto the graphics object ev, with width hP and height Length scaled by
' DrawScale, centred on xc and running down from yc. A 20-point outline is filled with Brush and
' then stroked with pen. The points at each side edge coincide at the corners. Four points in the
' middle of each end form a notch whose depth comes from Cut according to Mode. Corner coordinates
' are left in ModuleBasePlate.x1 and y1 and in the shared x2..x20 and y2..y20, and the routine
' reads some of them back to place four vertical lines just inside each side edge.
Partial Module ModuleConnections

    Public Sub DrawIPBIPE13Vertical(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal DrawScale As Object, ByVal Scale As Object, ByVal xc As Object, ByVal yc As Object, ByVal pen As Object, ByVal Brush As Object, ByVal hP As Object, ByVal tP As Object, ByVal Length As Object, ByVal Mode As Object)
        Dim myPoints(19) As Point
        Dim TfitT As Single
        Dim TfitB As Single
        ' TfitT sets the notch at the yc end and TfitB the notch at the yc + Length end. Any other
        ' Mode leaves both at 0, which gives straight ends.
        If Mode = "Right" Then
            TfitT = 0
            TfitB = Cut
        End If

        If Mode = "Left" Then
            TfitT = Cut
            TfitB = 0
        End If

        If Mode = "LeftRight" Then
            TfitT = Cut
            TfitB = Cut
        End If

        If Mode = "None" Then
            TfitT = Cut
            TfitB = Cut
        End If

        ' The top-left corner is written into ModuleBasePlate rather than a local, so it stays
        ' readable by other code after this call returns.
        ModuleBasePlate.y1 = yc
        ModuleBasePlate.x1 = xc - DrawScale * (hP / 2)
        Dim p1 As Point
        p1 = New Point(ModuleBasePlate.x1, ModuleBasePlate.y1)

        y2 = yc
        x2 = xc - DrawScale * (hP / 2)
        Dim p2 As Point
        p2 = New Point(X2, Y2)

        y3 = yc
        x3 = xc - DrawScale * (hP / 2)
        Dim p3 As Point
        p3 = New Point(X3, Y3)

        y4 = yc + DrawScale * Length
        x4 = xc - DrawScale * (hP / 2)
        Dim p4 As Point
        p4 = New Point(X4, Y4)

        y5 = yc + DrawScale * Length
        x5 = xc - DrawScale * (hP / 2)
        Dim p5 As Point
        p5 = New Point(X5, Y5)

        y6 = yc + DrawScale * Length
        x6 = xc - DrawScale * (hP / 2)
        Dim p6 As Point
        p6 = New Point(X6, Y6)

        ' p7 to p10 form the bottom notch. For xc=100, yc=50, DrawScale=2, Length=30 and TfitB=3
        ' they run (88,110), (94,116), (106,104), (112,110), putting one tip below the end and one
        ' above it. With TfitB=0 all four collapse onto (100,110) and the edge stays straight.
        y7 = yc + DrawScale * Length
        x7 = xc - 2 * DrawScale * TfitB
        Dim p7 As Point
        p7 = New Point(X7, Y7)

        y8 = yc + DrawScale * (Length + TfitB)
        x8 = xc - DrawScale * TfitB
        Dim p8 As Point
        p8 = New Point(X8, Y8)

        y9 = yc + DrawScale * (Length - TfitB)
        x9 = xc + DrawScale * TfitB
        Dim p9 As Point
        p9 = New Point(X9, Y9)

        y10 = yc + DrawScale * Length
        x10 = xc + 2 * DrawScale * TfitB
        Dim p10 As Point
        p10 = New Point(X10, Y10)

        y11 = yc + DrawScale * Length
        x11 = xc + DrawScale * (hP / 2)
        Dim p11 As Point
        p11 = New Point(X11, Y11)

        y12 = yc + DrawScale * Length
        x12 = xc + DrawScale * (hP / 2)
        Dim p12 As Point
        p12 = New Point(X12, Y12)

        y13 = yc + DrawScale * Length
        x13 = xc + DrawScale * (hP / 2)
        Dim p13 As Point
        p13 = New Point(X13, Y13)

        y14 = yc
        x14 = xc + DrawScale * (hP / 2)
        Dim p14 As Point
        p14 = New Point(X14, Y14)

        y15 = yc
        x15 = xc + DrawScale * (hP / 2)
        Dim p15 As Point
        p15 = New Point(X15, Y15)

        y16 = yc
        x16 = xc + DrawScale * (hP / 2)
        Dim p16 As Point
        p16 = New Point(X16, Y16)

        ' p17 to p20 mirror the bottom notch at the top end, traversed right to left, with p18
        ' above yc and p19 below it.
        y17 = yc
        x17 = xc + 2 * DrawScale * TfitT
        Dim p17 As Point
        p17 = New Point(X17, Y17)

        y18 = yc - DrawScale * TfitT
        x18 = xc + DrawScale * TfitT
        Dim p18 As Point
        p18 = New Point(X18, Y18)

        y19 = yc + DrawScale * TfitT
        x19 = xc - DrawScale * TfitT
        Dim p19 As Point
        p19 = New Point(X19, Y19)

        y20 = yc
        x20 = xc - 2 * DrawScale * TfitT
        Dim p20 As Point
        p20 = New Point(X20, Y20)

        myPoints(0) = p1
        myPoints(1) = p2
        myPoints(2) = p3
        myPoints(3) = p4
        myPoints(4) = p5
        myPoints(5) = p6
        myPoints(6) = p7
        myPoints(7) = p8
        myPoints(8) = p9
        myPoints(9) = p10
        myPoints(10) = p11
        myPoints(11) = p12
        myPoints(12) = p13
        myPoints(13) = p14
        myPoints(14) = p15
        myPoints(15) = p16
        myPoints(16) = p17
        myPoints(17) = p18
        myPoints(18) = p19
        myPoints(19) = p20

        ' Filling before stroking keeps the brush from painting over the outline.
        ev.FillPolygon(Brush, myPoints)
        ev.DrawPolygon(pen, myPoints)

        'web
        yi = y3
        ' These lines read y3 and y4 back from the shared fields set above, so they must run after
        ' the outline points are computed. Int floors the bottom y.
        yj = Int(y4)
        ' Inward offsets of tP, tP+3, tP+9 and tP+16 from the left edge are scaled by DrawScale.
        ' With hP=20, tP=1, DrawScale=2 and xc=100 the lines fall at x=82, 88, 100 and 114, so the
        ' last one lies past xc whenever hP/2 is under tP+16.
        xi = xc - DrawScale * ((hP / 2) - tP)
        ev.DrawLine(pen, xi, yi, xi, yj)

        xi = xc - DrawScale * ((hP / 2) - tP - 3)
        ev.DrawLine(pen, xi, yi, xi, yj)

        xi = xc - DrawScale * ((hP / 2) - tP - 9)
        ev.DrawLine(pen, xi, yi, xi, yj)

        xi = xc - DrawScale * ((hP / 2) - tP - 16)
        ev.DrawLine(pen, xi, yi, xi, yj)

        ' The right side repeats the same offsets mirrored about xc, running from y14 down to the
        ' floored y13.
        yi = y14
        yj = Int(y13)
        xi = xc + DrawScale * ((hP / 2) - tP)
        ev.DrawLine(pen, xi, yi, xi, yj)

        xi = xc + DrawScale * ((hP / 2) - tP - 3)
        ev.DrawLine(pen, xi, yi, xi, yj)

        xi = xc + DrawScale * ((hP / 2) - tP - 9)
        ev.DrawLine(pen, xi, yi, xi, yj)

        xi = xc + DrawScale * ((hP / 2) - tP - 16)
        ev.DrawLine(pen, xi, yi, xi, yj)
    End Sub
End Module
