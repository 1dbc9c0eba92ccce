' Builds filled, outlined polygons for two steel drawing shapes. The first is a beam elevation
' with zigzag break marks at its ends. The second is an L angle cross-section with rounded toes
' and a root fillet. Each routine scales model dimensions by DrawScale around a reference point
' and lists the vertices in outline order. It fills with the brush before drawing the pen outline,
' so the edge stays on top. Screen y grows downward, so subtracting from the reference point moves
' a vertex up.
Option Strict Off
Option Explicit On

Imports System.Math
Imports SteelConnections2012.ModuleBasePlate
Imports SteelConnections2012.Forces
Imports SteelConnections2012.Shapes
Imports SteelConnections2012.Materials
Imports SteelConnections2012.StrCalc
Imports SteelConnections2012.MainModule
Imports SteelConnections2012.ModuleBolts
Imports SteelConnections2012.ModuleWelds
Imports SteelConnections2012.ModuleBracings
Imports System
Partial Module ModuleConnections
    'The code in this macro is used to draw the connections

    '============================================================================

    Public Sub DrawBeam4030(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal Scale, ByVal xc, ByVal yc, ByVal pen, ByVal Brush, ByVal hP, ByVal tP, ByVal Length, ByVal Mode)
        ' Nothing is drawn unless depth and thickness are both positive; tP is used only by this
        ' check.
        If hP > 0 And tP > 0 Then
            Dim p1, p2, p3, p4, p5, p6, p7, p8, p9, p10 As Point
            Dim p11, p12, p13, p14, p15, p16, p17, p18, p19, p20 As Point
            Dim cutLeft, cutRight As Single
            Dim Points() As Point
            ' Mode chooses which ends get a break mark of size Cut. Any other Mode string leaves
            ' both cuts at zero, which flattens each zigzag onto the centre line yc.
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

            ' Vertices run from the top edge at xc to the right end, down the right break, back
            ' along the bottom and up the left break. Repeated coordinates only add zero-length
            ' edges.
            x1 = xc : y1 = yc - DrawScale * (hP / 2)
            p1 = New Point(x1, y1)

            x2 = xc : y2 = yc - DrawScale * (hP / 2)
            p2 = New Point(x2, y2)

            x3 = xc : y3 = yc - (DrawScale * hP) / 2
            p3 = New Point(x3, y3)

            x4 = xc + DrawScale * Length : y4 = yc - (DrawScale * hP) / 2
            p4 = New Point(x4, y4)

            x5 = xc + DrawScale * Length : y5 = yc - DrawScale * (hP / 2)
            p5 = New Point(x5, y5)

            x6 = xc + DrawScale * Length : y6 = yc - DrawScale * (hP / 2)
            p6 = New Point(x6, y6)

            ' Right break zigzag: with DrawScale 2, xc 100, yc 200, Length 300 and cutRight 5, the
            ' vertices are (700,180), (710,190), (690,210), (700,220).
            x7 = xc + DrawScale * Length : y7 = yc - 2 * DrawScale * cutRight
            p7 = New Point(x7, y7)

            x8 = xc + DrawScale * (Length + cutRight) : y8 = yc - DrawScale * cutRight
            p8 = New Point(x8, y8)

            x9 = xc + DrawScale * (Length - cutRight) : y9 = yc + DrawScale * cutRight
            p9 = New Point(x9, y9)

            x10 = xc + DrawScale * Length : y10 = yc + 2 * DrawScale * cutRight
            p10 = New Point(x10, y10)

            x11 = xc + DrawScale * Length : y11 = yc + DrawScale * (hP / 2)
            p11 = New Point(x11, y11)

            ' This vertex lies on the same right vertical edge, offset by h3 from the bottom
            ' corner.
            x12 = xc + DrawScale * Length : y12 = yc + DrawScale * (hP / 2 - h3)
            p12 = New Point(x12, y12)

            x13 = xc + DrawScale * Length : y13 = yc + DrawScale * hP / 2
            p13 = New Point(x13, y13)

            x14 = xc : y14 = yc + DrawScale * hP / 2
            p14 = New Point(x14, y14)

            x15 = xc : y15 = yc + DrawScale * (hP / 2)
            p15 = New Point(x15, y15)

            x16 = xc : y16 = yc + DrawScale * (hP / 2)
            p16 = New Point(x16, y16)

            ' The left break mirrors the right one, with its outward point at xc -
            ' DrawScale*cutLeft.
            x17 = xc : y17 = yc + 2 * DrawScale * cutLeft
            p17 = New Point(x17, y17)

            x18 = xc - DrawScale * cutLeft : y18 = yc + DrawScale * cutLeft
            p18 = New Point(x18, y18)

            x19 = xc + DrawScale * cutLeft : y19 = yc - DrawScale * cutLeft
            p19 = New Point(x19, y19)

            x20 = xc : y20 = yc - 2 * DrawScale * cutLeft
            p20 = New Point(x20, y20)


            Points = {p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19, p20}
            ev.FillPolygon(Brush, Points)
            ev.DrawPolygon(pen, Points)
        End If

    End Sub
    Public Sub DrawAngleSectionTopRight(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xC, ByVal yC, ByVal Pen, ByVal Brush1, ByVal aL, ByVal sL, ByVal r1, ByVal r2, ByVal e1)
        Dim Dia1, Dia2 As Single
        ' Dimensions are rescaled in place; ByVal keeps the caller's values unchanged.
        aL = DrawScale * aL
        sL = DrawScale * sL
        r1 = DrawScale * r1
        r2 = DrawScale * r2
        e1 = DrawScale * e1


        Dia1 = 2 * r1
        Dia2 = 2 * r2
        Dim x1, x2, x3, x4, x5, x6, x7, x8, x9, x10, x11, x12, x13 As Single
        Dim y1, y2, y3, y4, y5, y6, y7, y8, y9, y10, y11, y12, y13 As Single
        x1 = xC : y1 = yC
        Dim p1 As Point = New Point(x1, y1)

        x6 = xC + aL : y6 = yC
        Dim p6 As Point = New Point(x6, y6)

        ' The horizontal leg's toe is rounded with radius r2 about (xC+aL-r2, yC-sL+r2). p5, p4
        ' and p3 are the 30, 60 and 90 degree points on that arc.
        x5 = xC + aL - Dia2 + r2 * (1 + Cos(30 * PI / 180)) : y5 = yC - sL + r2 * (1 - Sin(30 * PI / 180))
        Dim p5 As Point = New Point(x5, y5)

        x4 = xC + aL - Dia2 + r2 * (1 + Cos(60 * PI / 180)) : y4 = yC - sL + r2 * (1 - Sin(60 * PI / 180))
        Dim p4 As Point = New Point(x4, y4)

        x3 = xC + aL - r2 : y3 = yC - sL
        Dim p3 As Point = New Point(x3, y3)

        x2 = xC + sL + r1 : y2 = yC - sL
        Dim p2 As Point = New Point(x2, y2)

        ' The root fillet of radius r1 is centred at (xC+sL+r1, yC-sL-r1) and runs from p2 at 270
        ' degrees through 240 and 210 to p9 at 180. For example, xC=yC=0, DrawScale 1, sL 10 and
        ' r1 12 give p2 (22,-10) and p9 (10,-22).
        x7 = xC + sL + r1 * (1 + Cos(240 * PI / 180)) : y7 = yC - sL - Dia1 + r1 * (1 - Sin(240 * PI / 180))
        Dim p7 As Point = New Point(x7, y7)

        x8 = xC + sL + r1 * (1 + Cos(210 * PI / 180)) : y8 = yC - sL - Dia1 + r1 * (1 - Sin(210 * PI / 180))
        Dim p8 As Point = New Point(x8, y8)

        x9 = xC + sL : y9 = yC - sL - r1
        Dim p9 As Point = New Point(x9, y9)

        x10 = xC + sL : y10 = yC - aL + r2
        Dim p10 As Point = New Point(x10, y10)

        ' The vertical leg's toe uses the same r2 construction about (xC+sL-r2, yC-aL+r2),
        ' starting at p10 at 0 degrees.
        x11 = xC + sL - Dia2 + r2 * (1 + Cos(30 * PI / 180)) : y11 = yC - aL + r2 * (1 - Sin(30 * PI / 180))
        Dim p11 As Point = New Point(x11, y11)

        x12 = xC + sL - Dia2 + r2 * (1 + Cos(60 * PI / 180)) : y12 = yC - aL + r2 * (1 - Sin(60 * PI / 180))
        Dim p12 As Point = New Point(x12, y12)

        x13 = xC : y13 = yC - aL
        Dim p13 As Point = New Point(x13, y13)

        ' The outline goes from the heel (xC,yC) along the horizontal leg, round the fillet, up
        ' the vertical leg and back across its outer end.
        Dim Points() As Point = {p1, p6, p5, p4, p3, p2, p7, p8, p9, p10, p11, p12, p13}
        ev.FillPolygon(Brush1, Points)
        ev.DrawPolygon(Pen, Points)

    End Sub

End Module
