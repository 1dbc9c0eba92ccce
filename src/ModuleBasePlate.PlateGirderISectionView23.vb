' Draws a welded I-section of two flange plates and a web plate centred on (xc, yc), with every
' size multiplied by DrawScale. DrawI23V stands the web upright with flanges above and below, and
' DrawI23H turns the section a quarter turn so the flanges sit left and right. Each method first
' places four Welding_1 marks at the web's end corners, then fills and outlines each plate. Only
' DrawI23V calls Welding_2 before each plate, so the plate fill paints over any of that drawing
' lying inside the plate.
Partial Module ModuleBasePlate

    Sub DrawI23V(ev, Pen, Brush, xc, yc, tF, bF, hW, tW, tWm, DrawScale, Weld)
        Dim weldLength, weldSize As Single
        ' Weld outlines stand weldLength = tF/2 outside each plate. For example, tF = 20 gives a 10-unit
        ' margin, so a 200-wide flange gets a 220 by 40 outline.
        weldLength = tF / 2
        ' One third of weldLength, so tF = 20 gives about 3.33 before scaling.
        weldSize = tF / 6
        Dim x1, y1 As Single
        ' Top-left corner of the web; xc = 100, yc = 200, tWm = 10, hW = 300 and DrawScale = 1
        ' give (95, 50). The four calls below use index 1 for left-top, 2 for right-top, 3 for
        ' left-bottom and 4 for right-bottom.
        x1 = xc - DrawScale * (tWm / 2)
        y1 = yc - DrawScale * (hW / 2)
        Welding_1(ev, Pen, x1, y1, tWm, DrawScale, 1, tWm / 2)
        Welding_1(ev, Pen, x1 + DrawScale * tWm, y1, tWm, DrawScale, 2, tWm / 2)
        Welding_1(ev, Pen, x1, y1 + DrawScale * hW, tWm, DrawScale, 3, tWm / 2)
        Welding_1(ev, Pen, x1 + DrawScale * tWm, y1 + DrawScale * hW, tWm, DrawScale, 4, tWm / 2)
        x1 = xc - DrawScale * bF / 2
        ' The top flange ends exactly at the web's top edge, so the two plates touch without
        ' overlap.
        y1 = yc - DrawScale * (hW / 2 + tF)
        Welding_2(ev, Pen16, DrawScale * weldSize, x1 - DrawScale * weldLength, y1 - DrawScale * weldLength, DrawScale * (bF + 2 * weldLength), DrawScale * (tF + 2 * weldLength), Weld, 45)
        ev.fillRectangle(Brush, x1, y1, DrawScale * bF, DrawScale * tF)
        ev.DrawRectangle(Pen, x1, y1, DrawScale * bF, DrawScale * tF)
        ' The bottom flange starts at the web's bottom edge and reuses the flange x1.
        y1 = yc + DrawScale * (hW / 2)
        Welding_2(ev, Pen16, DrawScale * weldSize, x1 - DrawScale * weldLength, y1 - DrawScale * weldLength, DrawScale * (bF + 2 * weldLength), DrawScale * (tF + 2 * weldLength), Weld, 45)
        ev.fillRectangle(Brush, x1, y1, DrawScale * bF, DrawScale * tF)
        ev.DrawRectangle(Pen, x1, y1, DrawScale * bF, DrawScale * tF)
        x1 = xc - DrawScale * (tWm / 2)
        y1 = yc - DrawScale * (hW / 2)
        ' The web outline is widened only sideways, because the flanges already cover its ends.
        Welding_2(ev, Pen16, DrawScale * weldSize, x1 - DrawScale * weldLength, y1, DrawScale * (tWm + 2 * weldLength), DrawScale * hW, Weld, 45)
        ev.fillRectangle(Brush, x1, y1, DrawScale * tWm, DrawScale * hW)
        ev.DrawRectangle(Pen, x1, y1, DrawScale * tWm, DrawScale * hW)
    End Sub

    Sub DrawI23H(ev, Pen, Brush, xc, yc, tF, bF, hW, tW, tWm, DrawScale, Weld)
        Dim tbF, tbFs As Single
        tbF = tF / 2
        tbFs = tF / 6
        Dim x1, y1 As Single
        ' Here the web runs along x, so its ends are at xc ± hW/2. Index 1 is right-bottom, 2
        ' left-bottom, 3 right-top and 4 left-top, which differs from DrawI23V.
        x1 = xc + DrawScale * (hW / 2)
        y1 = yc + DrawScale * (tWm / 2)
        Welding_1(ev, Pen, x1, y1, tWm, DrawScale, 1, tWm / 2)
        x1 = xc - DrawScale * (hW / 2)
        Welding_1(ev, Pen, x1, y1, tWm, DrawScale, 2, tWm / 2)
        x1 = xc + DrawScale * (hW / 2)
        y1 = yc - DrawScale * (tWm / 2)
        Welding_1(ev, Pen, x1, y1, tWm, DrawScale, 3, tWm / 2)
        x1 = xc - DrawScale * (hW / 2)
        Welding_1(ev, Pen, x1, y1, tWm, DrawScale, 4, tWm / 2)
        ' The left flange lies wholly outside the web's left end, and the right flange below
        ' starts at its right end.
        x1 = xc - DrawScale * (hW / 2 + tF)
        y1 = yc - DrawScale * (bF / 2)
        ev.fillRectangle(Brush, x1, y1, DrawScale * tF, DrawScale * bF)
        ev.DrawRectangle(Pen, x1, y1, DrawScale * tF, DrawScale * bF)
        x1 = xc + DrawScale * (hW / 2)
        y1 = yc - DrawScale * (bF / 2)
        ev.fillRectangle(Brush, x1, y1, DrawScale * tF, DrawScale * bF)
        ev.DrawRectangle(Pen, x1, y1, DrawScale * tF, DrawScale * bF)
        x1 = xc - DrawScale * (hW / 2)
        y1 = yc - DrawScale * (tWm / 2)
        ev.fillRectangle(Brush, x1, y1, DrawScale * hW, DrawScale * tWm)
        ev.DrawRectangle(Pen, x1, y1, DrawScale * hW, DrawScale * tWm)
    End Sub

End Module
