' Draws steel angle shapes on a graphics object: a filled cross-section outline and four
' strip-like elevation views. Each routine first multiplies its dimension arguments by DrawScale,
' while the centre point xC, yC is used unscaled as a drawing coordinate. The section builds one
' polygon in which each rounded corner is approximated by two intermediate points on its arc. The
' views hand each leg to DrawPlateV.
Partial Module ModuleConnections
    'All Angles
    Public Sub DrawAngleSectionBattomLeft(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xC, ByVal yC, ByVal Pen, ByVal Brush, ByVal aL, ByVal sL, ByVal r1, ByVal r2, ByVal e1)
        ' Leg length aL, thickness sL and the radii are scaled here, so every point computed below
        ' is already in drawing units.
        aL = DrawScale * aL : sL = DrawScale * sL : r1 = DrawScale * r1
        r2 = DrawScale * r2 : e1 = DrawScale * e1

        Dim PolyPoints() As Point
        Dim Dia1 As Single = 2 * r1
        Dim Dia2 As Single = 2 * r2
        Dim P1, P2, P3, P4, P5, P6, P7, P8, P9, P10, P11, P12, P13, P14, P15 As Point
        Dim x1, x2, x3, x4, x5, x6, x7, x8, x9, x10, x11, x12, x13, x14, x15 As Single
        Dim y1, y2, y3, y4, y5, y6, y7, y8, y9, y10, y11, y12, y13, y14, y15 As Single
        ' P1 is the outer corner. One leg runs left by aL and the other runs toward larger y by
        ' aL, and both legs are sL thick.
        x1 = xC : y1 = yC : P1 = New Point(x1, y1)
        x2 = xC - aL : y2 = yC : P2 = New Point(x2, y2)
        x3 = xC - aL : y3 = yC + (sL - r2) : P3 = New Point(x3, y3)
        ' The toe arc is centred at (xC - aL + r2, yC + sL - r2). For r2 = 10, the point at 210
        ' degrees works out to about (xC - aL + 1.34, yC + sL - 5).
        x4 = xC - aL + r2 * (1 + Math.Cos(210 * Math.PI / 180)) : y4 = yC + sL - Dia2 + r2 * (1 - Math.Sin(210 * Math.PI / 180)) : P4 = New Point(x4, y4)
        x5 = xC - aL + r2 * (1 + Math.Cos(240 * Math.PI / 180)) : y5 = yC + sL - Dia2 + r2 * (1 - Math.Sin(240 * Math.PI / 180)) : P5 = New Point(x5, y5)
        x6 = xC - aL + r2 : y6 = yC + sL : P6 = New Point(x6, y6)
        x7 = xC - sL - r1 : y7 = yC + sL : P7 = New Point(x7, y7)
        ' The root fillet points lie on a circle of radius r1 centred at (xC - sL - r1, yC + sL +
        ' r1), which joins the inner face at P7 to the inner face at P10.
        x8 = xC - sL - Dia1 + r1 * (1 + Math.Cos(60 * Math.PI / 180)) : y8 = yC + sL + r1 * (1 - Math.Sin(60 * Math.PI / 180)) : P8 = New Point(x8, y8)
        x9 = xC - sL - Dia1 + r1 * (1 + Math.Cos(30 * Math.PI / 180)) : y9 = yC + sL + r1 * (1 - Math.Sin(30 * Math.PI / 180)) : P9 = New Point(x9, y9)
        x10 = xC - sL : y10 = yC + sL + r1 : P10 = New Point(x10, y10)
        x11 = xC - sL : y11 = yC + aL - r2 : P11 = New Point(x11, y11)
        x12 = xC - sL + r2 * (1 + Math.Cos(210 * Math.PI / 180)) : y12 = yC + aL - Dia2 + r2 * (1 - Math.Sin(210 * Math.PI / 180)) : P12 = New Point(x12, y12)
        x13 = xC - sL + r2 * (1 + Math.Cos(240 * Math.PI / 180)) : y13 = yC + aL - Dia2 + r2 * (1 - Math.Sin(240 * Math.PI / 180)) : P13 = New Point(x13, y13)
        x14 = xC - sL + r2 : y14 = yC + aL : P14 = New Point(x14, y14)
        x15 = xC : y15 = yC + aL : P15 = New Point(x15, y15)

        ' The points are listed in outline order so that FillPolygon and DrawPolygon trace the
        ' same closed shape, and filling first leaves the pen outline on top.
        PolyPoints = New Point() {P1, P2, P4, P5, P6, P7, P8, P9, P10, P11, P12, P13, P15}
        ev.FillPolygon(Brush, PolyPoints)
        ev.DrawPolygon(Pen, PolyPoints)
    End Sub
    'All Angles
    Public Sub DrawAngleViewTop(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xC, ByVal yC, ByVal Pen, ByVal Brush1, ByVal aL, ByVal sL, ByVal Length, ByVal ShowThickness)
        aL = DrawScale * aL : sL = DrawScale * sL : Length = DrawScale * Length
        ' Starting Length/2 left of xC centres the strip horizontally, and its origin sits aL
        ' above yC.
        y = yC - aL : x = xC - Length / 2
        DrawPlateV(ev, Pen, 1, Brush1, x, y, aL, Length)
        ' The second leg is drawn only when ShowThickness equals "Yes".
        If ShowThickness = "Yes" Then
            y = yC - sL : DrawPlateV(ev, Pen, 1, Brush1, x, y, sL, Length)
        End If
    End Sub
    'All Angles
    Public Sub DrawAngleViewBottom(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xC, ByVal yC, ByVal Pen, ByVal Brush1, ByVal aL, ByVal sL, ByVal Length, ByVal ShowThickness)
        aL = DrawScale * aL : sL = DrawScale * sL : Length = DrawScale * Length
        y = yC : x = xC - Length / 2
        DrawPlateV(ev, Pen, 1, Brush1, x, y, aL, Length)
        ' Unlike the top view, the thinner plate here reuses the same x and y as the full leg.
        If ShowThickness = "Yes" Then DrawPlateV(ev, Pen, 1, Brush1, x, y, sL, Length)
    End Sub
    'All Angles
    Public Sub DrawAngleViewLeft(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xC, ByVal yC, ByVal Pen, ByVal Brush1, ByVal aL, ByVal sL, ByVal Length, ByVal ShowThickness)
        aL = DrawScale * aL : sL = DrawScale * sL : Length = DrawScale * Length
        y = yC - Length / 2 : x = xC
        DrawPlateV(ev, Pen, 1, Brush1, x, y, Length, aL)
        If ShowThickness = "Yes" Then
            ' The thin plate is shifted right by aL - sL; with scaled aL = 50 and sL = 8, it
            ' starts at xC + 42.
            x = xC + aL - sL : DrawPlateV(ev, Pen, 1, Brush1, x, y, Length, sL)
        End If
    End Sub
    'All Angles
    Public Sub DrawAngleViewRight(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xC, ByVal yC, ByVal Pen, ByVal Brush1, ByVal aL, ByVal sL, ByVal Length, ByVal ShowThickness)
        aL = DrawScale * aL : sL = DrawScale * sL : Length = DrawScale * Length
        y = yC - Length / 2 : x = xC
        DrawPlateV(ev, Pen, 1, Brush1, x, y, Length, aL)
        ' Both plates share one origin here, as in the bottom view.
        If ShowThickness = "Yes" Then DrawPlateV(ev, Pen, 1, Brush1, x, y, Length, sL)
    End Sub

End Module
