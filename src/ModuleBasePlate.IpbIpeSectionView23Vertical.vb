Partial Module ModuleBasePlate

    '===============================================================================================
    '   2.3  End Plate 
    '       isI or isH Column 
    '===============================================================================================
    Public Sub DrawIPBIPE23V(ev, Brush, Pen, xC, yC, bP, hP, tP, sP, rP, DrawScale, nWeld)

        ' Only section sizes are scaled; xC and yC are taken as already in drawing units. Example:
        ' DrawScale 2 turns tP 10, sP 6, rP 12 into 20, 12, 24.
        bP = DrawScale * bP
        hP = DrawScale * hP
        tP = DrawScale * tP

        sP = DrawScale * sP
        rP = DrawScale * rP

        ' Vertices run around the outline starting at the corner on the face at yC + hP/2. Point
        ' holds Integers, so fill vertices are rounded while the lines below use the Single
        ' values.
        Dim x1 As Single = xC - bP / 2
        Dim y1 As Single = yC + hP / 2
        Dim BPwp1 As New Point(x1, y1) ' Base Plate
        Dim x2 As Single = xC + bP / 2
        Dim y2 As Single = yC + hP / 2
        Dim BPwp2 As New Point(x2, y2)
        Dim x3 As Single = xC + bP / 2
        Dim y3 As Single = yC + hP / 2 - tP
        Dim BPwp3 As New Point(x3, y3)
        ' Fillet centre is (xC + sP/2 + rP, yC + hP/2 - tP - rP); points 4 to 7 lie on its circle
        ' at 0, 30, 60 and 90 degrees from the flange, with sine subtracted because screen y grows
        ' downward. With the example sizes and xC = yC = 0, point 4 is (30, -rP offset) i.e. (30,
        ' hP/2 - 20).
        Dim x4 As Single = xC + sP / 2 + rP
        Dim y4 As Single = yC + hP / 2 - tP
        Dim BPwp4 As New Point(x4, y4)
        Dim x5 As Single = xC + sP / 2 + rP * (1 + System.Math.Cos(4 * Math.PI / 3))
        Dim y5 As Single = yC + hP / 2 - tP - 2 * rP + rP * (1 - System.Math.Sin(4 * Math.PI / 3))
        Dim BPwp5 As New Point(x5, y5)
        Dim x6 As Single = xC + sP / 2 + rP * (1 + System.Math.Cos(7 * Math.PI / 6))
        Dim y6 As Single = yC + hP / 2 - tP - 2 * rP + rP * (1 - System.Math.Sin(7 * Math.PI / 6))
        Dim BPwp6 As New Point(x6, y6)
        Dim x7 As Single = xC + sP / 2
        Dim y7 As Single = yC + (hP / 2 - tP - rP)
        Dim BPwp7 As New Point(x7, y7)
        Dim x8 As Single = xC + sP / 2
        Dim y8 As Single = yC - (hP / 2 - tP - rP)
        Dim BPwp8 As New Point(x8, y8)
        Dim x9 As Single = xC + sP / 2 + rP * (1 + System.Math.Cos(5 * Math.PI / 6))
        Dim y9 As Single = yC - hP / 2 + tP + rP * (1 - System.Math.Sin(5 * Math.PI / 6))
        Dim BPwp9 As New Point(x9, y9)
        Dim x10 As Single = xC + sP / 2 + rP * (1 + System.Math.Cos(2 * Math.PI / 3))
        Dim y10 As Single = yC - hP / 2 + tP + rP * (1 - System.Math.Sin(2 * Math.PI / 3))
        Dim BPwp10 As New Point(x10, y10)
        Dim x11 As Single = xC + sP / 2 + rP
        Dim y11 As Single = yC - hP / 2 + tP
        Dim BPwp11 As New Point(x11, y11)
        Dim x12 As Single = xC + bP / 2
        Dim y12 As Single = yC - hP / 2 + tP
        Dim BPwp12 As New Point(x12, y12)
        Dim x13 As Single = xC + bP / 2
        Dim y13 As Single = yC - hP / 2
        Dim BPwp13 As New Point(x13, y13)
        Dim x14 As Single = xC - bP / 2
        Dim y14 As Single = yC - hP / 2
        Dim BPwp14 As New Point(x14, y14)
        Dim x15 As Single = xC - bP / 2
        Dim y15 As Single = yC - hP / 2 + tP
        Dim BPwp15 As New Point(x15, y15)
        Dim x16 As Single = xC - sP / 2 - rP
        Dim y16 As Single = yC - hP / 2 + tP
        Dim BPwp16 As New Point(x16, y16)
        ' Left fillets mirror the right ones about xC; -2*rP + rP*(1 + cos) puts the centre at xC
        ' - sP/2 - rP.
        Dim x17 As Single = xC - sP / 2 - 2 * rP + rP * (1 + System.Math.Cos(Math.PI / 3))
        Dim y17 As Single = yC - hP / 2 + tP + rP * (1 - System.Math.Sin(Math.PI / 3))
        Dim BPwp17 As New Point(x17, y17)
        Dim x18 As Single = xC - sP / 2 - 2 * rP + rP * (1 + System.Math.Cos(Math.PI / 6))
        Dim y18 As Single = yC - hP / 2 + tP + rP * (1 - System.Math.Sin(Math.PI / 6))
        Dim BPwp18 As New Point(x18, y18)
        Dim x19 As Single = xC - sP / 2
        Dim y19 As Single = yC - (hP / 2 - tP - rP)
        Dim BPwp19 As New Point(x19, y19)
        Dim x20 As Single = xC - sP / 2
        Dim y20 As Single = yC + (hP / 2 - tP - rP)
        Dim BPwp20 As New Point(x20, y20)
        Dim x21 As Single = xC - sP / 2 - 2 * rP + rP * (1 + System.Math.Cos(11 * Math.PI / 6))
        Dim y21 As Single = yC + hP / 2 - tP - 2 * rP + rP * (1 - System.Math.Sin(11 * Math.PI / 6))
        Dim BPwp21 As New Point(x21, y21)
        Dim x22 As Single = xC - sP / 2 - 2 * rP + rP * (1 + System.Math.Cos(5 * Math.PI / 3))
        Dim y22 As Single = yC + hP / 2 - tP - 2 * rP + rP * (1 - System.Math.Sin(5 * Math.PI / 3))
        Dim BPwp22 As New Point(x22, y22)
        Dim x23 As Single = xC - sP / 2 - rP
        Dim y23 As Single = yC + hP / 2 - tP
        Dim BPwp23 As New Point(x23, y23)
        Dim x24 As Single = xC - bP / 2
        Dim y24 As Single = yC + hP / 2 - tP
        Dim BPwp24 As New Point(x24, y24)

        Dim BPwp As Point() = {BPwp1, BPwp2, BPwp3, BPwp4, _
                    BPwp5, BPwp6, BPwp7, BPwp8, BPwp9, BPwp10, BPwp11, BPwp12, BPwp13, BPwp14, BPwp15, BPwp16, _
                    BPwp17, BPwp18, BPwp19, BPwp20, BPwp21, BPwp22, BPwp23, BPwp24}

        ev.FillPolygon(Brush, BPwp)

        ' Gaps 4-7, 8-11, 16-19 and 20-23 are left for the arcs below.
        ev.DrawLine(Pen, x1, y1, x2, y2)
        ev.DrawLine(Pen, x2, y2, x3, y3)
        ev.DrawLine(Pen, x3, y3, x4, y4)

        ev.DrawLine(Pen, x7, y7, x8, y8)

        ev.DrawLine(Pen, x11, y11, x12, y12)
        ev.DrawLine(Pen, x12, y12, x13, y13)
        ev.DrawLine(Pen, x13, y13, x14, y14)
        ev.DrawLine(Pen, x14, y14, x15, y15)
        ev.DrawLine(Pen, x15, y15, x16, y16)

        ev.DrawLine(Pen, x19, y19, x20, y20)

        ev.DrawLine(Pen, x23, y23, x24, y24)
        ev.DrawLine(Pen, x24, y24, x1, y1)

        ' DrawArc takes each fillet circle's bounding square and clockwise angles from the
        ' positive x axis, so each 90-degree sweep is the quarter facing the section corner; this
        ' one runs from point 4 to point 7.
        Dim diameter As Single = 2 * rP
        Dim cornerx As Single = xC + sP / 2
        Dim cornery As Single = yC + (hP / 2 - tP - diameter)
        '-----------------------------------------------------------------------------------------------
        ev.DrawArc(Pen, cornerx, cornery, diameter, diameter, 90, 90)
        ' Box moves to the other flange; 180 to 270 runs from point 8 to point 11.
        cornery = yC - (hP / 2 - tP)
        ev.DrawArc(Pen, cornerx, cornery, diameter, diameter, 180, 90)
        ' Shifting left by sP + 2*rP gives the left fillets: 270-360 joins 16 to 19, 0-90 joins 20
        ' to 23.
        cornerx = xC - (sP / 2 + diameter)
        cornery = yC - (hP / 2 - tP)
        ev.DrawArc(Pen, cornerx, cornery, diameter, diameter, 270, 90)
        cornery = yC + (hP / 2 - tP - diameter)
        ev.DrawArc(Pen, cornerx, cornery, diameter, diameter, 0, 90)
        '-----------------------------------------------------------------------------------------------

        Dim weldLength As Single = tP / 2
        ' Weld marks follow flange thickness: scaled tP 20 gives length 10 and size about 3.33.
        Dim weldSize As Single = tP / 6


        ' Welds use the module-level Pen16, not the Pen argument; the second call starts
        ' weldLength before corner x14, y14 in y.
        Call Welding_2(ev, Pen16, weldSize, x1, y1, bP, weldLength, nWeld, 45)
        Call Welding_2(ev, Pen16, weldSize, x14, y14 - weldLength, bP, weldLength, nWeld, 45)

    End Sub

End Module
