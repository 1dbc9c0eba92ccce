' Draws elevation views of a base plate on a graphics surface: a box section, a box with a
' plus-shaped stiffener, and a plate with an optional column. Each routine centres its drawing
' horizontally on xc and puts the bottom edge at yc. Widths are multiplied by DrawScale, while
' Length is used unscaled. In the first two routines, a FontScale of zero gives a solid fill and a
' positive value gives a width dimension along the top edge; the third routine fills in both of
' those cases.
Partial Module ModuleBasePlate

    Sub DrawBox13v(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, _
                        ByVal xc As Object, ByVal yc As Object, ByVal h As Object, ByVal tF As Object, ByVal Length As Object, ByVal DrawScale As Object, ByVal FontScale As Object)

        Dim x, y As Single

        ' Left edge: with xc = 100, DrawScale = 2 and h = 30, x = 70, so the section spans 70 to
        ' 130.
        x = xc - DrawScale * h / 2
        y = yc - Length
        'fill base plate
        If FontScale = 0 Then ev.FillRectangle(Brush, x, y, _
        DrawScale * h, Length)
        ' Label h

        If FontScale > 0 Then DimensionH("", Str(h), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, x, y, x + DrawScale * h, y, FormatH)

        ' The three outlines are the two side strips of width tF and the gap between them, which
        ' together cover the full width h.
        ev.DrawRectangle(Pen, x, y, _
        DrawScale * tF, Length)
        ev.DrawRectangle(Pen, x + DrawScale _
        * (h - tF), y, DrawScale * tF, Length)
        ev.DrawRectangle(Pen, x + DrawScale * tF, y, _
        DrawScale * (h - 2 * tF), Length)

    End Sub
    Sub DrawPlus13(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, _
                    ByVal xc As Object, ByVal yc As Object, ByVal h As Object, ByVal tF As Object, ByVal bF As Object, ByVal Length As Object, ByVal DrawScale As Object, ByVal FontScale As Object)

        Dim dx, w As Single
        Dim x, y As Single

        x = xc - DrawScale * h / 2
        y = yc - Length

        If FontScale = 0 Then ev.FillRectangle(Brush, x, y, _
        DrawScale * h, Length)

        ' Label h
        If FontScale > 0 Then DimensionH("", Str(h), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, x, y, x + DrawScale * h, y, FormatH)

        ev.DrawRectangle(Pen, x, y, _
        DrawScale * tF, Length)
        ev.DrawRectangle(Pen, x + DrawScale _
        * (h - tF), y, DrawScale * tF, Length)
        ev.DrawRectangle(Pen, x + DrawScale * tF, y, _
        DrawScale * (h - 2 * tF), Length)

        ' This outline is always centred, because dx + w/2 = h/2; for example, h = 30, bColumn =
        ' 20 and bF = 10 give an offset of 5 and a width of 20, in units of DrawScale.
        dx = DrawScale * (bColumn - bF) / 2
        w = DrawScale * (h - bColumn + bF)
        ev.DrawRectangle(Pen, x + dx, y, w, Length)

    End Sub
    Sub DrawIPB12(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, _
                  ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal tF As Object, ByVal bF As Object, ByVal Length As Object, ByVal DrawScale As Object, ByVal cPlate As Object, ByVal FontScale As Object)

        Dim x, y As Single

        x = xc - DrawScale * bP / 2
        y = yc - Length
        If FontScale > 0 Then
            ev.FillRectangle(Brush, x, y, DrawScale * bP, Length)
            DimensionH("", Str(bP), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, x, y, x + DrawScale * bP, y, FormatH)
        End If
        If FontScale = 0 Then ev.FillRectangle(Brush, x, y, DrawScale * bP, Length)
        ev.DrawRectangle(Pen, x, y, DrawScale * bP, Length)

        ' column
        If cPlate = "None" Then
            Exit Sub
        End If
        ' The column is drawn only when tF and bF are both positive. "cP" centres it on xc, and
        ' "cC" shifts it right by a11/2. Any other value leaves x at the plate's left edge.
        If tF > 0 And bF > 0 Then
            If cPlate = "cP" Then x = xc - DrawScale * bF / 2
            If cPlate = "cC" Then x = xc + DrawScale * (a11 / 2 - bF / 2)
            ev.FillRectangle(Brush, x, y, DrawScale * bF, Length)
            ev.DrawRectangle(Pen, x, y, DrawScale * bF, Length)
        End If
    End Sub
End Module
