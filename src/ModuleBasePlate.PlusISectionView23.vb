' Draws a plate section made of two I-shapes crossed at right angles, centred on (xc, yc), with
' every length multiplied by DrawScale. The vertical I (two horizontal flanges and a vertical web)
' is drawn first, then the horizontal I (two vertical flanges and a horizontal web). Each plate's
' weld outline is drawn with Pen16 before the plate is filled and outlined. Welding_1 marks are
' placed at the web corners.
Partial Module ModuleBasePlate

    '--- Base plate shaped like +I23 with welds ---
    Sub DrawPlusI23(ByVal ev As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, _
   ByVal tF As Object, ByVal bF As Object, ByVal hW As Object, ByVal tW As Object, ByVal tWm As Object, ByVal DrawScale As Object, ByVal Weld As Object)

        Dim xf As Single
        Dim yf As Single
        Dim weldLength As Single
        Dim weldSize As Single
        ' Weld sizes follow the flange thickness. For tF = 12, weldLength is 6 and weldSize is 2.
        weldLength = tF / 2
        weldSize = tF / 6

        ' The vertical web spans tWm by hW about the centre, so (xf, yf) is its top-left corner.
        xf = xc - DrawScale * (tWm / 2)
        yf = yc - DrawScale * (hW / 2)

        ' Four corner marks, numbered 1 to 4, are placed at the top-left, top-right, bottom-left
        ' and bottom-right ends of the vertical web.
        Welding_1(ev, Pen, xf, yf, tWm, DrawScale, 1, tWm)
        Welding_1(ev, Pen, xf + DrawScale * tWm, yf, tWm, DrawScale, 2, tWm)
        Welding_1(ev, Pen, xf, yf + DrawScale * hW, tWm, DrawScale, 3, tWm)
        Welding_1(ev, Pen, xf + DrawScale * tWm, yf + DrawScale * hW, tWm, DrawScale, 4, tWm)


        ' The top flange sits directly above the web: bF wide, with its lower edge at yc - hW/2.
        xf = xc - DrawScale * bF / 2
        yf = yc - DrawScale * (hW / 2 + tF)

        ' The weld box is the flange grown by weldLength on every side. For DrawScale = 2, bF =
        ' 100 and tF = 12, it starts at xc - 112 and is 224 wide. Drawing it first lets the flange
        ' fill cover the overlap.
        Welding_2(ev, Pen16, DrawScale * weldSize, xf - DrawScale * weldLength, yf - DrawScale * weldLength, DrawScale * (bF + 2 * weldLength), DrawScale * (tF + 2 * weldLength), Weld, 45)

        ev.fillRectangle(Brush, xf, yf, DrawScale * bF, DrawScale * tF)
        ev.DrawRectangle(Pen, xf, yf, DrawScale * bF, DrawScale * tF)

        ' The bottom flange keeps the same x and starts at the web's lower end.
        yf = yc + DrawScale * (hW / 2)

        Welding_2(ev, Pen16, DrawScale * weldSize, xf - DrawScale * weldLength, yf - DrawScale * weldLength, DrawScale * (bF + 2 * weldLength), DrawScale * (tF + 2 * weldLength), Weld, 45)

        ev.fillRectangle(Brush, xf, yf, DrawScale * bF, DrawScale * tF)
        ev.DrawRectangle(Pen, xf, yf, DrawScale * bF, DrawScale * tF)

        xf = xc - DrawScale * (tWm / 2)
        yf = yc - DrawScale * (hW / 2)

        ' The web's weld box is widened only sideways, because the web's ends meet the flanges.
        Welding_2(ev, Pen16, DrawScale * weldSize, xf - DrawScale * weldLength, yf, DrawScale * (tWm + 2 * weldLength), DrawScale * hW, Weld, 45)

        ev.fillRectangle(Brush, xf, yf, DrawScale * tWm, DrawScale * hW)
        ev.DrawRectangle(Pen, xf, yf, DrawScale * tWm, DrawScale * hW)

        xf = xc
        yf = yc

        ' Marks at the four corners of the tWm square where the two webs cross.
        Welding_1(ev, Pen, xf - DrawScale * (tWm / 2), yf + DrawScale * (tWm / 2), tWm, DrawScale, 1, tWm)
        Welding_1(ev, Pen, xf + DrawScale * (tWm / 2), yf + DrawScale * (tWm / 2), tWm, DrawScale, 2, tWm)
        Welding_1(ev, Pen, xf - DrawScale * (tWm / 2), yf - DrawScale * (tWm / 2), tWm, DrawScale, 3, tWm)
        Welding_1(ev, Pen, xf + DrawScale * (tWm / 2), yf - DrawScale * (tWm / 2), tWm, DrawScale, 4, tWm)

        xf = xc - DrawScale * (hW / 2 + tF)
        yf = yc - DrawScale * bF / 2

        Welding_2(ev, Pen16, DrawScale * weldSize, xf - DrawScale * weldLength, yf - DrawScale * weldLength, DrawScale * (tF + 2 * weldLength), DrawScale * (bF + 2 * weldLength), Weld, 45)

        ev.fillRectangle(Brush, xf, yf, DrawScale * tF, DrawScale * bF)
        ev.DrawRectangle(Pen, xf, yf, DrawScale * tF, DrawScale * bF)

        xf = xc + DrawScale * (hW / 2)
        yf = yc - DrawScale * bF / 2

        Welding_2(ev, Pen16, DrawScale * weldSize, xf - DrawScale * weldLength, yf - DrawScale * weldLength, DrawScale * (tF + 2 * weldLength), DrawScale * (bF + 2 * weldLength), Weld, 45)

        ev.fillRectangle(Brush, xf, yf, DrawScale * tF, DrawScale * bF)
        ev.DrawRectangle(Pen, xf, yf, DrawScale * tF, DrawScale * bF)

        xf = xc - DrawScale * (hW / 2)
        yf = yc - DrawScale * (tWm / 2)

        ' The horizontal web is filled last, so it covers the vertical web where they cross. Its
        ' weld box is grown only vertically.
        Welding_2(ev, Pen16, DrawScale * weldSize, xf, yf - DrawScale * weldLength, DrawScale * hW, DrawScale * (tWm + 2 * weldLength), Weld, 45)

        ev.fillRectangle(Brush, xf, yf, DrawScale * hW, DrawScale * tWm)
        ev.DrawRectangle(Pen, xf, yf, DrawScale * hW, DrawScale * tWm)

        ' Corner marks at the left and right ends of the horizontal web.
        Welding_1(ev, Pen, xf + DrawScale * hW, yf + DrawScale * tWm, tWm, DrawScale, 1, tWm)
        Welding_1(ev, Pen, xf, yf + DrawScale * tWm, tWm, DrawScale, 2, tWm)
        Welding_1(ev, Pen, xf + DrawScale * hW, yf, tWm, DrawScale, 3, tWm)
        Welding_1(ev, Pen, xf, yf, tWm, DrawScale, 4, tWm)

    End Sub

End Module
