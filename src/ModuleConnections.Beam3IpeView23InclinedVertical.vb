' Draws an inclined plate group in elevation: three identical plates side by side, an optional
' wider centre plate, and, when the group is tilted, a dash-dot centre line with an angle
' dimension. Each outline is a quadrilateral whose top edge lies on the horizontal line y = yc -
' Length and whose lower end swings by Alpha about the top point (xc, yc - Length). The centre x
' is shifted left, back, right and back again between shapes, so the flange and centre line come
' out at the caller's xc.
Partial Module ModuleConnections
    ''' <summary>
    ''' Alpha is used by Math.Sin, Math.Cos and Math.Tan, so it is in radians, and positive values
    ''' move the lower end to the right; Length is used unscaled, while dist, bP, bF and tF are
    ''' multiplied by DrawScale first.
    ''' </summary>
    Public Sub DrawBeam3IPE23a(ev, DrawPlatForm, Pen, Brush, xc, yc, bP, dist, tF, bF, Length, Alpha, DrawScale, cPlate)
        '-----Plate
        dist *= DrawScale
        ' tF is scaled here but is then only tested for being positive before the flange is drawn.
        bP *= DrawScale
        bF *= DrawScale
        tF *= DrawScale
        ' The factor cos + sin·tan equals 1/cos, the horizontal run of a unit perpendicular offset
        ' on a tilted strip; at Alpha = 30° it is about 1.1547, so dist = 10 shifts xc by about
        ' 11.55.
        xc -= dist * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        ' The top edge is cut horizontally, so its width is bP/cos: bP = 10 gives 10 at Alpha = 0
        ' and about 11.55 at 30°.
        Dim x11 As Single = xc - bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Dim y11 As Single = yc - Length
        Dim p11 As New Point(x11, y11)
        Dim x12 As Single = xc + bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Dim y12 As Single = yc - Length
        Dim p12 As New Point(x12, y12)
        ' The lower corners sit Length along the tilted axis and ±bP/2 perpendicular to it; at
        ' Alpha = 0 this gives a rectangle from yc - Length down to yc.
        Dim x13 As Single = xc + Length * Math.Sin(Alpha) + bP / 2 * Math.Cos(Alpha)
        Dim y13 As Single = yc + Length * (Math.Cos(Alpha) - 1) - bP / 2 * Math.Sin(Alpha)
        Dim p13 As New Point(x13, y13)
        Dim x14 As Single = xc + Length * Math.Sin(Alpha) - bP / 2 * Math.Cos(Alpha)
        Dim y14 As Single = yc + Length * (Math.Cos(Alpha) - 1) + bP / 2 * Math.Sin(Alpha)
        Dim p14 As New Point(x14, y14)
        Dim Points1 As Point() = {p11, p12, p13, p14} '--> نقاط فاق پایه اصلی تير
        ' The polygon is filled before its edges are drawn with Pen, so the outline stays visible
        ' on top of the fill.
        ev.FillPolygon(Brush, Points1)
        ev.drawline(Pen, x11, y11, x12, y12)
        ev.drawline(Pen, x12, y12, x13, y13)
        ev.drawline(Pen, x13, y13, x14, y14)
        ev.drawline(Pen, x14, y14, x11, y11)
        ' This returns xc to the caller's centre, where the middle plate is drawn.
        xc += dist * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        x11 = xc - bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        y11 = yc - Length
        p11 = New Point(x11, y11)
        x12 = xc + bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        y12 = yc - Length
        p12 = New Point(x12, y12)
        x13 = xc + Length * Math.Sin(Alpha) + bP / 2 * Math.Cos(Alpha)
        y13 = yc + Length * (Math.Cos(Alpha) - 1) - bP / 2 * Math.Sin(Alpha)
        p13 = New Point(x13, y13)
        x14 = xc + Length * Math.Sin(Alpha) - bP / 2 * Math.Cos(Alpha)
        y14 = yc + Length * (Math.Cos(Alpha) - 1) + bP / 2 * Math.Sin(Alpha)
        p14 = New Point(x14, y14)
        Dim Points2 As Point() = {p11, p12, p13, p14} '--> نقاط فاق پایه اصلی تير
        ev.FillPolygon(Brush, Points2)
        ev.drawline(Pen, x11, y11, x12, y12)
        ev.drawline(Pen, x12, y12, x13, y13)
        ev.drawline(Pen, x13, y13, x14, y14)
        ev.drawline(Pen, x14, y14, x11, y11)
        ' This moves xc to the right of the centre by the same amount, for the third plate.
        xc += dist * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        x11 = xc - bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        y11 = yc - Length
        p11 = New Point(x11, y11)
        x12 = xc + bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        y12 = yc - Length
        p12 = New Point(x12, y12)
        x13 = xc + Length * Math.Sin(Alpha) + bP / 2 * Math.Cos(Alpha)
        y13 = yc + Length * (Math.Cos(Alpha) - 1) - bP / 2 * Math.Sin(Alpha)
        p13 = New Point(x13, y13)
        x14 = xc + Length * Math.Sin(Alpha) - bP / 2 * Math.Cos(Alpha)
        y14 = yc + Length * (Math.Cos(Alpha) - 1) + bP / 2 * Math.Sin(Alpha)
        p14 = New Point(x14, y14)
        Dim Points3 As Point() = {p11, p12, p13, p14}
        ev.FillPolygon(Brush, Points3)
        ev.drawline(Pen, x11, y11, x12, y12)
        ev.drawline(Pen, x12, y12, x13, y13)
        ev.drawline(Pen, x13, y13, x14, y14)
        ev.drawline(Pen, x14, y14, x11, y11)
        ' xc is restored here so the flange and the centre line share the middle plate's position.
        xc -= dist * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        ' The flange uses the same corner formulas with width bF and is skipped unless both scaled
        ' values are positive.
        If tF > 0 And bF > 0 Then '---- Flange
            Dim x21 As Single = xc - bF / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
            Dim y21 As Single = yc - Length
            Dim p21 As New Point(x21, y21)
            Dim x22 As Single = xc + bF / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
            Dim y22 As Single = yc - Length
            Dim p22 As New Point(x22, y22)
            Dim x23 As Single = xc + Length * Math.Sin(Alpha) + bF / 2 * Math.Cos(Alpha)
            Dim y23 As Single = yc + Length * (Math.Cos(Alpha) - 1) - bF / 2 * Math.Sin(Alpha)
            Dim p23 As New Point(x23, y23)
            Dim x24 As Single = xc + Length * Math.Sin(Alpha) - bF / 2 * Math.Cos(Alpha)
            Dim y24 As Single = yc + Length * (Math.Cos(Alpha) - 1) + bF / 2 * Math.Sin(Alpha)
            Dim p24 As New Point(x24, y24)
            Dim Points4 As Point() = {p21, p22, p23, p24}
            ev.FillPolygon(Brush, Points4)
            ev.drawline(Pen, x21, y21, x22, y22)
            ev.drawline(Pen, x22, y22, x23, y23)
            ev.drawline(Pen, x23, y23, x24, y24)
            ev.drawline(Pen, x24, y24, x21, y21)
        End If
        ' At Alpha = 0 the centre line and angle dimension are left out.
        If Alpha <> 0 Then
            x11 = xc
            y11 = yc - Length
            x12 = xc + Length * Math.Sin(Alpha)
            y12 = yc + Length * (Math.Cos(Alpha) - 1)
            ev.drawline(DoshDotPen04, x11, y11, x12, y12)
            ' The dimension text comes from BeamAlpha1, not from Alpha, and its absolute value is
            ' shown.
            DimensionAngelV("", Str(Math.Abs(BeamAlpha1)), "°", "Top", "Center", ev, InCrement, DrawScale, x11, y11, 100, 90, FormatV)
        End If
    End Sub
End Module
