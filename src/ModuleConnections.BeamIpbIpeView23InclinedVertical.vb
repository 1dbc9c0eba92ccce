Partial Module ModuleConnections
    Public BeamAlpha1 As Single

    ''' <summary>
    ''' Draws a plate of width bP starting Length above (xc, yc) and tilted Alpha radians from
    ''' vertical. It then draws an optional plate of width bF over it, and adds a centreline and
    ''' angle dimension when Alpha is not zero.
    ''' </summary>
    Public Sub DrawBeamIPBIPE23a(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, ByVal xc, ByVal yc, ByVal bP, ByVal tF, ByVal bF, ByVal Length, ByVal Alpha, ByVal DrawScale, ByVal cPlate)

        ' Only the widths are scaled; Length, xc and yc are used as passed, and tF is only tested
        ' for being positive.
        bP = bP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale

        Dim p(3) As Point
        Dim x1 As Single
        Dim y1 As Single
        Dim x2 As Single
        Dim y2 As Single
        Dim x3 As Single
        Dim y3 As Single
        Dim x4 As Single
        Dim y4 As Single
        ' cos + sin·tan equals 1/cos, so this top edge is a horizontal cut across the tilted
        ' plate. At Alpha = 60° it is 2·bP wide, and it widens without bound as Alpha nears a
        ' right angle.
        x1 = xc - (bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha)))
        y1 = yc - Length
        p(0) = New Point(x1, y1) 'line1d
        x2 = xc + ((bP) / (2) * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha)))
        y2 = yc - Length
        p(1) = New Point(x2, y2)
        ' The far end is square to the axis, centred at (xc + Length·sin, yc + Length·(cos − 1)).
        ' At Alpha = 0 this gives a vertical rectangle from yc − Length down to yc.
        x3 = xc + Length * Math.Sin(Alpha) + (bP / 2 * Math.Cos(Alpha))
        y3 = yc + Length * (Math.Cos(Alpha) - 1) - (bP / 2 * Math.Sin(Alpha))
        p(2) = New Point(x3, y3)
        x4 = xc + Length * Math.Sin(Alpha) - (bP / 2 * Math.Cos(Alpha))
        y4 = yc + Length * (Math.Cos(Alpha) - 1) + (bP / 2 * Math.Sin(Alpha))
        p(3) = New Point(x4, y4)
        ' The fill goes first so the outline drawn after it stays visible.
        ev.FillPolygon(Brush, p)
        ev.drawline(Pen, x1, y1, x2, y2)
        ev.drawline(Pen, x2, y2, x3, y3)
        ev.drawline(Pen, x3, y3, x4, y4)
        ev.drawline(Pen, x4, y4, x1, y1)
        'ends line 1 
        If tF > 0 And bF > 0 Then
            Dim x5 As Single
            Dim y5 As Single
            Dim x6 As Single
            Dim y6 As Single
            Dim x7 As Single
            Dim y7 As Single
            Dim x8 As Single
            Dim y8 As Single
            ' These are the same corners with bF in place of bP; this plate is drawn later, so its
            ' fill paints over the first plate where they overlap.
            x5 = xc - (bF / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha)))
            y5 = yc - Length
            Dim gP(3) As Point
            gP(0) = New Point(x5, y5)
            x6 = xc + (bF / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha)))
            y6 = yc - Length
            gP(1) = New Point(x6, y6)
            x7 = xc + Length * Math.Sin(Alpha) + bF / 2 * Math.Cos(Alpha)
            y7 = yc + Length * (Math.Cos(Alpha) - 1) - bF / 2 * Math.Sin(Alpha)
            gP(2) = New Point(x7, y7)
            x8 = xc + Length * Math.Sin(Alpha) - bF / 2 * Math.Cos(Alpha)
            y8 = yc + Length * (Math.Cos(Alpha) - 1) + bF / 2 * Math.Sin(Alpha)
            gP(3) = New Point(x8, y8)

            'draw the gusset
            ev.FillPolygon(Brush, gP)
            ev.drawline(Pen, x5, y5, x6, y6)
            ev.drawline(Pen, x6, y6, x7, y7)
            ev.drawline(Pen, x7, y7, x8, y8)
            ev.drawline(Pen, x8, y8, x5, y5)
        End If
        'end of gusset plate
        If Alpha <> 0 Then

            x1 = xc
            y1 = yc - Length
            x2 = xc + (Length * Math.Sin(Alpha))
            y2 = yc + (Length * (Math.Cos(Alpha) - 1))
            ev.drawline(DoshDotPen04, x1, y1, x2, y2)

            ' The label text comes from BeamAlpha1 rather than Alpha, and its absolute value is
            ' shown, so no sign appears.
            Call DimensionAngelV("", Str$(Math.Abs(BeamAlpha1)), "°", "Top", "Center", ev, InCrement, DrawScale, x1, y1, 100, 90, FormatV)

        End If

    End Sub
End Module
