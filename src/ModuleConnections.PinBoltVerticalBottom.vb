' Draws a vertical bolt-and-pin connection symbol onto the surface passed in as ev, centred
' horizontally on xc. All sizes come from the bolt diameter and length after scaling, and every
' shape is proportioned from a derived BoltSize. A filled piece hangs below yc, and an optional
' shank rises from yc by the bolt length. A hatched band sits near the top of the shank, with a
' mirrored piece below it that faces upward. Each shape is filled, then outlined, and its detail
' strokes are drawn afterwards so the fill does not cover them.
Partial Module ModuleConnections
    ''' <summary>
    ''' Parameters have no declared types, so calls on ev are late bound. Body must equal the string
    ''' "Yes" for the shank to be drawn. Smaller y is treated as higher, so the shank runs from yc
    ''' up to yc - Lbolt.
    ''' </summary>
    Sub DrawPinBoltVBot(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, ByVal xc, ByVal yc, ByVal BoltDiameter, ByVal Lbolt, ByVal DrawScale, ByVal Body)

        ' Scaling overwrites only the ByVal copies, so the caller's values are unchanged, and
        ' every later offset is in scaled units.
        BoltDiameter = BoltDiameter * DrawScale
        Lbolt = Lbolt * DrawScale
        'vertical shapes

        BoltSize = 2.25 * BoltDiameter
        Dim P(), nutPoly(), threadPoly(), cylinder() As Point
        Dim Pa0, Pa1, Pa2, Pa3, Pa4, Pa5, Pa6, Pa7, Pa8, Pa9, Pa10, Pa11, Pa12, Pa13,
            Pb0, Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10, Pb11, Pb12, Pb13,
            Ph1, Ph2, Ph3, Ph4, Pn1, Pn2, Pn3, Pn4 As Point
        Dim xb, yb As Single
        ' xb is the left edge of a BoltSize-wide box centred on xc; for example, diameter 20 at
        ' scale 1 gives BoltSize 45 and xb = xc - 22.5.
        xb = xc - (BoltSize / 2)
        yb = yc

        'start with pin //
        Dim C1x, C1y, C2x, C2y, C3x, C3y, C4x, C4y, C5x, C5y, C6x, C6y, C7x, C7y,
            C8x, C8y, C9x, C9y, C10x, C10y, C11x, C11y, C12x, C12y, C13x, C13y,
            Ha1x, Ha1y, Ha2x, Ha2y, Ha3x, Ha3y, Ha4x, Ha4y,
            Hbx, Hb1y, Hb2y, Hb3y, Hb4y, Hb5y,
            Hcx, Hc1y, Hc2y, Hc3y, Hc4y As Single

        ' The first piece spans from yb down to yb + 0.3*BoltSize. C1 and C6 sit at a quarter and
        ' three quarters of the width, and the C3, C9, C8 and C13 points give short slanted
        ' strokes off their lower ends.
        C1x = xb + 10 * BoltSize / 40
        C1y = yb
        C2x = C1x
        C2y = yb + 0.25 * BoltSize
        C3x = C2x - 0.1 * BoltSize
        C3y = C2y + 0.05 * BoltSize
        C4x = xb + 0.1 * BoltSize
        C4y = C3y
        C5x = xb
        C5y = C2y
        C6x = C1x + BoltSize / 2
        C6y = yb
        C7x = C6x
        C7y = C2y
        C8x = C6x - 0.15 * BoltSize
        C8y = C3y
        C9x = C1x + 0.15 * BoltSize
        C9y = C3y

        C10x = xb + BoltSize
        C10y = yb
        C11x = C10x
        C11y = C7y
        C12x = C11x - 0.1 * BoltSize
        C12y = C3y

        C13x = C7x + 0.1 * BoltSize
        C13y = C12y

        ' Single coordinates are narrowed to whole numbers when each Point is built.
        Pa0 = New Point(xb, yb)
        Pa1 = New Point(C1x, C1y)
        Pa2 = New Point(C2x, C2y)
        Pa3 = New Point(C3x, C3y)
        Pa4 = New Point(C4x, C4y)
        Pa5 = New Point(C5x, C5y)
        Pa6 = New Point(C6x, C6y)
        Pa7 = New Point(C7x, C7y)
        Pa8 = New Point(C8x, C8y)
        Pa9 = New Point(C9x, C9y)
        Pa10 = New Point(C10x, C10y)
        Pa11 = New Point(C11x, C11y)
        Pa12 = New Point(C12x, C12y)
        Pa13 = New Point(C13x, C13y)

        ' The six-point outline has a full-width top edge and straight sides 0.25*BoltSize deep,
        ' then corners cut in by 0.1*BoltSize to a bottom edge at 0.3*BoltSize.
        P = New Point() {Pa0, Pa10, Pa11, Pa12, Pa4, Pa5}

        ev.FillPolygon(Brush, P)
        ev.DrawPolygon(Pen, P)

        'end pin
        ev.DrawLine(Pen, C1x, C1y, C2x, C2y)   ' start arrowhead
        ' These strokes are drawn after the fill so they stay visible on top of it.
        ev.DrawLine(Pen, C2x, C2y, C3x, C3y)
        ev.DrawLine(Pen, C2x, C2y, C9x, C9y)
        ev.DrawLine(Pen, C6x, C6y, C7x, C7y)   ' tail
        ev.DrawLine(Pen, C7x, C7y, C8x, C8y)
        ev.DrawLine(Pen, C7x, C7y, C13x, C13y)

        ' draw central hole
        If Body = "Yes" Then
            ' The shank is BoltDiameter wide, centred in the BoltSize box, and rises Lbolt from
            ' yc. When Body is anything other than "Yes", only the end pieces and the band are
            ' drawn.
            Ha1x = xb + (BoltSize - BoltDiameter) / 2
            Ha1y = yb
            Ha2x = Ha1x + BoltDiameter
            Ha2y = Ha1y
            Ha3x = Ha2x
            Ha3y = Ha2y - Lbolt
            Ha4x = Ha1x
            Ha4y = Ha1y - Lbolt

            Ph1 = New Point(Ha1x, Ha1y)
            Ph2 = New Point(Ha2x, Ha2y)
            Ph3 = New Point(Ha3x, Ha3y)
            Ph4 = New Point(Ha4x, Ha4y)

            cylinder = New Point() {Ph1, Ph2, Ph3, Ph4}

            ev.FillPolygon(Brush, cylinder)
            ev.DrawPolygon(Pen, cylinder)
        End If


        ' The threaded band is as wide as the shank and runs from 0.6*BoltSize to 0.3*BoltSize
        ' above the shank top, so its lower edge meets the top of the second piece.
        Ha1x = xb + (BoltSize - BoltDiameter) / 2
        Ha1y = yb - (Lbolt + 0.6 * BoltSize)
        Ha2x = Ha1x + BoltDiameter
        Ha2y = Ha1y
        Ha3x = Ha2x
        Ha3y = Ha2y + 0.3 * BoltSize
        Ha4x = Ha1x
        Ha4y = Ha1y + 0.3 * BoltSize

        Pn1 = New Point(Ha1x, Ha1y)
        Pn2 = New Point(Ha2x, Ha2y)
        Pn3 = New Point(Ha3x, Ha3y)
        Pn4 = New Point(Ha4x, Ha4y)

        threadPoly = New Point() {Pn1, Pn2, Pn3, Pn4}

        ev.FillPolygon(Brush, threadPoly)
        ev.DrawPolygon(Pen, threadPoly)


        ' Five hatch lines run from the band's left edge to its right edge, each rising
        ' 0.06*BoltSize, so the fifth ends at the band's top. With BoltSize 45 the step is 2.7 and
        ' the band is 13.5 tall.
        Hbx = Ha3x
        Hb1y = Ha3y - 0.06 * BoltSize
        Hb2y = Hb1y - 0.06 * BoltSize
        Hb3y = Hb2y - 0.06 * BoltSize
        Hb4y = Hb3y - 0.06 * BoltSize
        Hb5y = Hb4y - 0.06 * BoltSize
        Hcx = Ha4x
        Hc1y = Hb1y
        Hc2y = Hb2y
        Hc3y = Hb3y
        Hc4y = Hb4y

        ev.DrawLine(Pen, Hcx, Ha4y, Hbx, Hb1y)   ' 10
        ev.DrawLine(Pen, Hcx, Hc1y, Hbx, Hb2y)   ' 9
        ev.DrawLine(Pen, Hcx, Hc2y, Hbx, Hb3y)   ' 8
        ev.DrawLine(Pen, Hcx, Hc3y, Hbx, Hb4y)   ' 7
        ev.DrawLine(Pen, Hcx, Hc4y, Hbx, Hb5y)   ' 6


        '--------------------------------------------
        'pin 2 /////------------------------
        '---------------------------------------------

        xb = xc - (BoltSize / 2)
        ' The second piece mirrors the first about yb = yc - Lbolt. Every vertical offset is
        ' negated, so it reaches up to 0.3*BoltSize above the shank top.
        yb = yc - Lbolt

        C1x = xb + 10 * BoltSize / 40
        C1y = yb

        C2x = C1x
        C2y = yb - 0.25 * BoltSize
        C3x = C2x - 0.1 * BoltSize
        C3y = C2y - 0.05 * BoltSize
        C4x = xb + 0.1 * BoltSize
        C4y = C3y
        C5x = xb
        C5y = C2y
        C6x = C1x + BoltSize / 2
        C6y = yb
        C7x = C6x
        C7y = C2y
        C8x = C6x - 0.15 * BoltSize
        C8y = C3y
        C9x = C1x + 0.15 * BoltSize
        C9y = C3y

        C10x = xb + BoltSize
        C10y = yb
        C11x = C10x
        C11y = C7y
        C12x = C11x - 0.1 * BoltSize
        C12y = C3y

        C13x = C7x + 0.1 * BoltSize
        C13y = C12y

        Pb0 = New Point(xb, yb)
        Pb1 = New Point(C1x, C1y)
        Pb2 = New Point(C2x, C2y)
        Pb3 = New Point(C3x, C3y)
        Pb4 = New Point(C4x, C4y)
        Pb5 = New Point(C5x, C5y)
        Pb6 = New Point(C6x, C6y)
        Pb7 = New Point(C7x, C7y)
        Pb8 = New Point(C8x, C8y)
        Pb9 = New Point(C9x, C9y)
        Pb10 = New Point(C10x, C10y)
        Pb11 = New Point(C11x, C11y)
        Pb12 = New Point(C12x, C12y)
        Pb13 = New Point(C13x, C13y)

        nutPoly = New Point() {Pb0, Pb10, Pb11, Pb12, Pb4, Pb5}  ' tail total 6 pts

        ev.FillPolygon(Brush, nutPoly)
        ev.DrawPolygon(Pen, nutPoly)

        'end pin
        ev.DrawLine(Pen, C1x, C1y, C2x, C2y)   ' start arrowhead
        ' These are the same arrowhead and tail strokes as before, now pointing upward.
        ev.DrawLine(Pen, C2x, C2y, C3x, C3y)
        ev.DrawLine(Pen, C2x, C2y, C9x, C9y)
        ev.DrawLine(Pen, C6x, C6y, C7x, C7y)   ' tail
        ev.DrawLine(Pen, C7x, C7y, C8x, C8y)
        ev.DrawLine(Pen, C7x, C7y, C13x, C13y)

    End Sub

End Module
