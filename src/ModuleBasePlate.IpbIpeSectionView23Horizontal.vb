' Draws a steel I-shaped section onto a graphics target. The section is scaled and centred on a
' given point, with its flanges running along y and its web along x. The 24 outline points are
' computed once and used twice. They are first filled as one polygon, which approximates each root
' fillet with straight chords. The same points then anchor the straight outline edges, while true
' arcs redraw the four fillets. Finally, a weld symbol is requested beside the outer face of each
' flange.
Partial Module ModuleBasePlate

    ''' <summary>
    ''' The parameters are untyped and so late-bound, which means ev only has to offer FillPolygon,
    ''' DrawLine and DrawArc. xC and yC give the section centre in drawing units, and the section
    ''' lengths are given unscaled. nWeld is only forwarded to Welding_2.
    ''' </summary>
    Public Sub DrawIPBIPE23H(ByVal ev, ByVal Brush, ByVal Pen, ByVal xC, ByVal yC, ByVal bP, ByVal hP, ByVal tP, ByVal sP, ByVal rP, ByVal DrawScale, ByVal nWeld)

        '''''
        'DRAW IPB,IPE SECTION FOR BASE PLATE - UNDER COLUMN '' H ' % ' V7
        '''''

        'v7 34.0    v8.3.2.8    5/12/2011   Modified The welding drawing
        '''''
        bP = DrawScale * bP 'Height of base plate
        ' Each section length is multiplied by DrawScale before any coordinate is built, so all
        ' points below are in drawing units. Because the arguments are ByVal, the caller's values
        ' are unchanged.
        hP = DrawScale * hP 'Height of Section
        tP = DrawScale * tP 'flange thickness
        sP = DrawScale * sP 'web thickness
        rP = DrawScale * rP 'Radius of connection
        '''''

        Dim weldLength As Single 'weld throat (a)
        ' rr is reused: first as the fillet arc diameter 2*rP, then as tP/6 for the weld call.
        Dim rr As Single 'radius of drawing (b)
        Dim cornerx As Single
        Dim cornery As Single

        Dim PtBP1 As Point
        Dim PtBP2 As Point
        Dim PtBP3 As Point
        Dim PtBP4 As Point
        Dim PtBP5 As Point
        Dim PtBP6 As Point
        Dim PtBP7 As Point
        Dim PtBP8 As Point
        Dim PtBP9 As Point
        Dim PtBP10 As Point
        Dim PtBP11 As Point
        Dim PtBP12 As Point
        Dim PtBP13 As Point
        Dim PtBP14 As Point
        Dim PtBP15 As Point
        Dim PtBP16 As Point
        Dim PtBP17 As Point
        Dim PtBP18 As Point
        Dim PtBP19 As Point
        Dim PtBP20 As Point
        Dim PtBP21 As Point
        Dim PtBP22 As Point
        Dim PtBP23 As Point
        Dim PtBP24 As Point

        Dim VV1, VV2 As Single
        Dim VV3, VV4 As Single
        Dim VV5, VV6 As Single
        Dim VV7, VV8 As Single
        Dim VV9, VV10 As Single
        Dim VV11, VV12 As Single
        Dim VV13, VV14 As Single
        Dim VV15, VV16 As Single
        Dim VV17, VV18 As Single
        Dim VV19, VV20 As Single
        Dim VV21, VV22 As Single
        Dim VV23, VV24 As Single
        Dim VV25, VV26 As Single
        Dim VV27, VV28 As Single
        Dim VV29, VV30 As Single
        Dim VV31, VV32 As Single
        Dim VV33, VV34 As Single
        Dim VV35, VV36 As Single
        Dim VV37, VV38 As Single
        Dim VV39, VV40 As Single
        Dim VV41, VV42 As Single
        Dim VV43, VV44 As Single
        Dim VV45, VV46 As Single
        Dim VV47, VV48 As Single


        ' The outline begins at the outer corner (xC - hP/2, yC + bP/2). It runs across the left
        ' flange end and down its inner face, then through the fillet and along the web face. It
        ' continues around the right flange and back along the other web face. The points are
        ' listed in the exact order the polygon needs.
        VV1 = xC - hP / 2
        VV2 = yC + bP / 2
        PtBP1 = New Point(VV1, VV2)

        '''''

        VV3 = xC - hP / 2 + tP
        VV4 = yC + bP / 2
        PtBP2 = New Point(VV3, VV4)

        VV5 = xC - hP / 2 + tP
        VV6 = yC + sP / 2 + rP
        PtBP3 = New Point(VV5, VV6)

        '''''

        VV7 = xC - hP / 2 + tP + rP * (1 + Math.Cos((150 / 180) * Math.PI))
        VV8 = yC + sP / 2 + rP * (1 - Math.Sin((150 / 180) * Math.PI))
        PtBP4 = New Point(VV7, VV8)

        VV9 = xC - hP / 2 + tP + rP * (1 + Math.Cos((120 / 180) * Math.PI))
        VV10 = yC + sP / 2 + rP * (1 - Math.Sin((120 / 180) * Math.PI))
        PtBP5 = New Point(VV9, VV10)

        VV11 = xC - hP / 2 + tP + rP
        VV12 = yC + sP / 2
        PtBP6 = New Point(VV11, VV12)

        '''''

        VV13 = xC + hP / 2 - tP - rP
        VV14 = yC + sP / 2
        PtBP7 = New Point(VV13, VV14)

        ' This mirrors the left fillet about xC, so the points step from the web face at 60° and
        ' 30° toward the right flange's inner face.
        VV15 = xC + hP / 2 - tP - rP * (1 - Math.Cos((60 / 180) * Math.PI))
        VV16 = yC + sP / 2 + rP * (1 - Math.Sin((60 / 180) * Math.PI))
        PtBP8 = New Point(VV15, VV16)

        VV17 = xC + hP / 2 - tP - rP * (1 - Math.Cos((30 / 180) * Math.PI))
        VV18 = yC + sP / 2 + rP * (1 - Math.Sin((30 / 180) * Math.PI))
        PtBP9 = New Point(VV17, VV18)

        VV19 = xC + hP / 2 - tP
        VV20 = yC + sP / 2 + rP
        PtBP10 = New Point(VV19, VV20)


        '''''

        VV21 = xC + hP / 2 - tP
        VV22 = yC + bP / 2
        PtBP11 = New Point(VV21, VV22)

        VV23 = xC + hP / 2
        VV24 = yC + bP / 2
        PtBP12 = New Point(VV23, VV24)

        VV25 = xC + hP / 2
        VV26 = yC - bP / 2
        PtBP13 = New Point(VV25, VV26)

        VV27 = xC + hP / 2 - tP
        VV28 = yC - bP / 2
        PtBP14 = New Point(VV27, VV28)

        VV29 = xC + hP / 2 - tP
        VV30 = yC - sP / 2 - rP
        PtBP15 = New Point(VV29, VV30)


        '''''

        VV31 = xC + hP / 2 - tP - rP * (1 - Math.Cos((30 / 180) * Math.PI))
        VV32 = yC - sP / 2 - rP * (1 - Math.Sin((30 / 180) * Math.PI))
        PtBP16 = New Point(VV31, VV32)

        VV33 = xC + hP / 2 - tP - rP * (1 - Math.Cos((60 / 180) * Math.PI))
        VV34 = yC - sP / 2 - rP * (1 - Math.Sin((60 / 180) * Math.PI))
        PtBP17 = New Point(VV33, VV34)

        VV35 = xC + hP / 2 - tP - rP
        VV36 = yC - sP / 2
        PtBP18 = New Point(VV35, VV36)


        '''''

        VV37 = xC - hP / 2 + tP + rP
        VV38 = yC - sP / 2
        PtBP19 = New Point(VV37, VV38)

        VV39 = xC - hP / 2 + tP + rP * (1 + Math.Cos((120 / 180) * Math.PI))
        VV40 = yC - sP / 2 - rP * (1 - Math.Sin((120 / 180) * Math.PI))
        PtBP20 = New Point(VV39, VV40)

        VV41 = xC - hP / 2 + tP + rP * (1 + Math.Cos((150 / 180) * Math.PI))
        VV42 = yC - sP / 2 - rP * (1 - Math.Sin((150 / 180) * Math.PI))
        PtBP21 = New Point(VV41, VV42)

        VV43 = xC - hP / 2 + tP
        VV44 = yC - sP / 2 - rP
        PtBP22 = New Point(VV43, VV44)

        VV45 = xC - hP / 2 + tP
        VV46 = yC - bP / 2
        PtBP23 = New Point(VV45, VV46)


        '''''

        VV47 = xC - hP / 2
        VV48 = yC - bP / 2
        PtBP24 = New Point(VV47, VV48)
        '''''
        '''''
        Dim BPwp(23) As Point
        BPwp(0) = PtBP1
        BPwp(1) = PtBP2
        BPwp(2) = PtBP3
        BPwp(3) = PtBP4
        BPwp(4) = PtBP5
        BPwp(5) = PtBP6
        BPwp(6) = PtBP7
        BPwp(7) = PtBP8
        BPwp(8) = PtBP9
        BPwp(9) = PtBP10
        BPwp(10) = PtBP11
        BPwp(11) = PtBP12
        BPwp(12) = PtBP13
        BPwp(13) = PtBP14
        BPwp(14) = PtBP15
        BPwp(15) = PtBP16
        BPwp(16) = PtBP17
        BPwp(17) = PtBP18
        BPwp(18) = PtBP19
        BPwp(19) = PtBP20
        BPwp(20) = PtBP21
        BPwp(21) = PtBP22
        BPwp(22) = PtBP23
        BPwp(23) = PtBP24

        ' The fill is drawn first so that the outline lines and arcs are painted on top of it.
        ev.FillPolygon(Brush, BPwp)
        '''''
        ev.DrawLine(Pen, VV1, VV2, VV3, VV4)
        ev.DrawLine(Pen, VV3, VV4, VV5, VV6)
        ev.DrawLine(Pen, VV11, VV12, VV13, VV14)
        ev.DrawLine(Pen, VV19, VV20, VV21, VV22)
        ev.DrawLine(Pen, VV21, VV22, VV23, VV24)
        ev.DrawLine(Pen, VV23, VV24, VV25, VV26)
        ev.DrawLine(Pen, VV25, VV26, VV27, VV28)
        ev.DrawLine(Pen, VV27, VV28, VV29, VV30)

        ev.DrawLine(Pen, VV35, VV36, VV37, VV38)

        ev.DrawLine(Pen, VV43, VV44, VV45, VV46)
        ev.DrawLine(Pen, VV45, VV46, VV47, VV48)
        ev.DrawLine(Pen, VV47, VV48, VV1, VV2)
        '''''
        '''''

        rr = 2 * rP
        cornerx = xC - (hP / 2 - tP)
        cornery = yC + sP / 2
        ev.DrawArc(Pen, cornerx, cornery, rr, rr, 180, 90)

        cornerx = xC + (hP / 2 - tP - rr)
        cornery = yC + sP / 2
        ev.DrawArc(Pen, cornerx, cornery, rr, rr, 270, 90)

        cornerx = xC - (hP / 2 - tP)
        cornery = yC - sP / 2 - rr
        ev.DrawArc(Pen, cornerx, cornery, rr, rr, 90, 90)

        cornerx = xC + (hP / 2 - tP - rr)
        cornery = yC - sP / 2 - rr
        ev.DrawArc(Pen, cornerx, cornery, rr, rr, 0, 90)
        '''''
        weldLength = tP / 2 'throat of weld (a)
        rr = tP / 6 'half length of circle (b)

        'Beside Left Flange
        Call Welding_2(ev, Pen16, rr, VV1 - weldLength, VV28, weldLength, bP, nWeld, 45)

        'Beside Right Flange
        Call Welding_2(ev, Pen16, rr, VV25, VV26, weldLength, bP, nWeld, 45)

    End Sub

End Module
