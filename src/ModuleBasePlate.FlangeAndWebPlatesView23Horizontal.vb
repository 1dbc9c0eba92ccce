' Draws plan views of a base plate's flange and web plates as filled, outlined rectangles, scaled
' from plate dimensions around a centre point (xc, yc). Each plate first gets a weld outline from
' Welding_2 using the module's Pen16; the plate fill is painted afterwards, so it covers any
' overlap. Flange plates also get corner weld marks from Welding_1. Both routines draw nothing
' unless both plate dimensions are positive.
Partial Module ModuleBasePlate


    ''' <summary>
    ''' Draws two flange plates, tF wide and bF tall, mirrored about xc with a gap of hP between
    ''' them and centred vertically on yc.
    ''' </summary>
    Sub DrawFPlateH(ev, Pen, Br, xc, yc, bF, tF, hP, DrawScale, Weld)
        If bF > 0 And tF > 0 Then
            Dim xd, yd, weldLength, weldSize As Single
            xd = xc - DrawScale * (hP / 2 + tF)
            yd = yc - DrawScale * (bF / 2)
            ' Weld size scales with thickness: tF = 12 gives weldLength 6 and weldSize 2.
            weldLength = tF / 2
            weldSize = tF / 6
            Welding_2(ev, Pen16, DrawScale * weldSize, xd - DrawScale * weldLength, yd - DrawScale * weldLength, DrawScale * (bF + 2 * weldLength), DrawScale * (weldLength + tF), Weld, 45)
            ev.fillRectangle(Br, xd, yd, DrawScale * tF, DrawScale * bF)
            ev.DrawRectangle(Pen, xd, yd, DrawScale * tF, DrawScale * bF)
            Welding_1(ev, Pen, xd, yd + DrawScale * tF, tF, DrawScale, 3, Weld)
            Welding_1(ev, Pen, xd + DrawScale * bF, yd + DrawScale * tF, tF, DrawScale, 4, Weld)
            ' The right plate starts at the gap's right edge, while the left one started tF
            ' further left so that its right edge meets the gap.
            xd = xc + DrawScale * hP / 2
            yd = yc - DrawScale * (bF / 2)
            Welding_2(ev, Pen16, DrawScale * weldSize, xd - DrawScale * weldLength, yd, DrawScale * (bF + 2 * weldLength), DrawScale * (weldLength + tF), Weld, 45)
            ev.fillRectangle(Br, xd, yd, DrawScale * tF, DrawScale * bF)
            ev.DrawRectangle(Pen, xd, yd, DrawScale * tF, DrawScale * bF)
            Welding_1(ev, Pen, xd, yd, tF, DrawScale, 1, Weld)
            Welding_1(ev, Pen, xd + DrawScale * bF, yd, tF, DrawScale, 2, Weld)
        End If
    End Sub


    ''' <summary>
    ''' Draws one web plate, hW wide and tW tall, centred on xc. A wPlate of "twPlate" places it
    ''' above a gap of sP around yc, "bwPlate" places it below, and any other value draws nothing.
    ''' </summary>
    Sub DrawWPlateH(ev, Pen, Br, xc, yc, tW, hW, sP, DrawScale, wPlate, Weld)
        Dim weldLength, weldSize As Single
        weldLength = tW / 2
        weldSize = tW / 6
        If hW > 0 And tW > 0 Then
            Dim xd, yd As Single
            If (wPlate = "twPlate") Then
                xd = xc - DrawScale * (hW / 2)
                yd = yc - DrawScale * (sP / 2 + tW)
                Welding_2(ev, Pen16, DrawScale * weldSize, xd - DrawScale * weldLength, yd - DrawScale * weldLength, DrawScale * (tW + weldLength), DrawScale * (hW + 2 * weldLength), Weld, 45)
                ev.fillRectangle(Br, xd, yd, DrawScale * hW, DrawScale * tW)
                ev.DrawRectangle(Pen, xd, yd, DrawScale * hW, DrawScale * tW)
            End If
            If (wPlate = "bwPlate") Then
                xd = xc - DrawScale * (hW / 2)
                ' The top edge sits sP/2 below yc, mirroring the top plate, whose bottom edge sits
                ' sP/2 above it.
                yd = yc + DrawScale * (sP / 2)
                Welding_2(ev, Pen16, DrawScale * weldSize, xd, yd - DrawScale * weldLength, DrawScale * (tW + weldLength), DrawScale * (hW + 2 * weldLength), Weld, 45)
                ev.fillRectangle(Br, xd, yd, DrawScale * hW, DrawScale * tW)
                ev.DrawRectangle(Pen, xd, yd, DrawScale * hW, DrawScale * tW)
            End If
        End If
    End Sub

End Module
