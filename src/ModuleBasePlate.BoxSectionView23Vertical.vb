' Draws a vertical box-section cross-section centred on (xc, yc): a middle web tWm thick, two side
' webs tW thick, and top and bottom flanges bF wide and tF thick. Each plate's top-left corner
' (xe, ye) is worked out from xc and yc in model units times DrawScale. Each plate is then filled
' and outlined. The side webs and flanges also get a Welding_2 band on Pen16 at 45, and the webs
' get Welding_1 marks at their corners.
Imports SteelConnections2012.MainModule

Partial Module ModuleBasePlate
    Sub DrawBox23V(ev, Pen, Brush, xc, yc, tF, bF, hW, tW, tWm, DrawScale, Weld)

        Dim weldSize As Single
        Dim weldLength As Single

        ' E.g. tF = 12 gives a weldLength of 6 and a weld-mark weldSize of 2.
        weldLength = tF / 2
        weldSize = tF / 6

        Dim xe As Single
        Dim ye As Single

        xe = xc - DrawScale * (tWm / 2)
        ye = yc - DrawScale * (hW / 2)

        ' Indices 1 to 4 go with the top-left, top-right, bottom-left and bottom-right corner
        ' points passed.
        Welding_1(ev, Pen, xe, ye, tWm, DrawScale, 1, tWm / 2)
        Welding_1(ev, Pen, xe + DrawScale * tWm, ye, tWm, DrawScale, 2, tWm / 2)
        Welding_1(ev, Pen, xe, ye + DrawScale * hW, tWm, DrawScale, 3, tWm / 2)
        Welding_1(ev, Pen, xe + DrawScale * tWm, ye + DrawScale * hW, tWm, DrawScale, 4, tWm / 2)

        ev.fillRectangle(Brush, xe, ye, DrawScale * tWm, DrawScale * hW)
        ev.DrawRectangle(Pen, xe, ye, DrawScale * tWm, DrawScale * hW)

        ' The side webs sit tW/2 inside the flange edges. With bF = 200 and tW = 10, the left web
        ' spans xc-95 to xc-85 and the right one spans xc+85 to xc+95.
        xe = xc - DrawScale * (bF / 2 - tW / 2)
        ye = yc - DrawScale * (hW / 2)

        Welding_2(ev, Pen16, DrawScale * weldSize, xe - DrawScale * weldLength, ye, DrawScale * weldLength, DrawScale * hW, Weld, 45)

        ev.fillRectangle(Brush, xe, ye, DrawScale * tW, DrawScale * hW)

        Welding_1(ev, Pen, xe, ye, tW, DrawScale, 2, tW)
        Welding_1(ev, Pen, xe, ye + DrawScale * hW, tW, DrawScale, 4, tW)
        ev.DrawRectangle(Pen, xe, ye, DrawScale * tW, DrawScale * hW)

        xe = xc + DrawScale * (bF / 2 - tW - tW / 2)

        Welding_2(ev, Pen16, DrawScale * weldSize, xe + DrawScale * tW, ye, DrawScale * weldLength, DrawScale * hW, Weld, 45)

        ev.fillRectangle(Brush, xe, ye, DrawScale * tW, DrawScale * hW)
        Welding_1(ev, Pen, xe + DrawScale * tW, ye, tW, DrawScale, 1, tW)
        Welding_1(ev, Pen, xe + DrawScale * tW, ye + DrawScale * hW, tW, DrawScale, 3, tW)
        ev.DrawRectangle(Pen, xe, ye, DrawScale * tW, DrawScale * hW)

        xe = xc - DrawScale * bF / 2
        ye = yc - DrawScale * (hW / 2 + tF)

        ' The band starts weldLength outside the flange on the left, right and top, so the fill
        ' drawn next paints over any part of it lying on the plate.
        Welding_2(ev, Pen16, DrawScale * weldSize, xe - DrawScale * weldLength, ye - DrawScale * weldLength, DrawScale * (bF + 2 * weldLength), DrawScale * (tF + weldLength), Weld, 45)

        ev.fillRectangle(Brush, xe, ye, DrawScale * bF, DrawScale * tF)
        ev.DrawRectangle(Pen, xe, ye, DrawScale * bF, DrawScale * tF)
        ' The bottom flange keeps xe and begins exactly where the webs end.
        ye = yc + DrawScale * (hW / 2)

        Welding_2(ev, Pen16, DrawScale * weldSize, xe - DrawScale * weldLength, ye, DrawScale * (bF + 2 * weldLength), DrawScale * (tF + weldLength), Weld, 45)

        ev.fillRectangle(Brush, xe, ye, DrawScale * bF, DrawScale * tF)
        ev.DrawRectangle(Pen, xe, ye, DrawScale * bF, DrawScale * tF)

    End Sub

End Module
