' Draws a pair of parallel strips of width bP, spaced dist apart, that hang from the horizontal
' line yc - Length and tilt by Alpha radians from the vertical. When both tF and bF are positive,
' a third strip of width bF is drawn centred between them. An inclined member also gets a dash-dot
' axis and an angle label. xc is shifted to each strip centre in turn and ends back at its
' starting value, so the third strip and the axis use the original centre.
Partial Module ModuleConnections
    Public Sub DrawBeam2IPE23a(ByVal ev As Object, _
                             ByVal DrawPlatForm As Object, ByVal Pen As Object, _
                            ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, _
                            ByVal dist As Object, ByVal tF As Object, ByVal bF As Object, _
                            ByVal Length As Object, ByVal Alpha As Object, ByVal DrawScale As Object, ByVal cPlate As Object) 'Draw IPE beams
        ' Only dist, bP, bF and tF are scaled, so xc, yc and Length must already be in drawing
        ' units; the parameters are ByVal, so the caller's values stay unchanged.
        dist = dist * DrawScale
        Dim Pnts(3) As Point
        Dim Pnts1(3) As Point
        Dim Pnts3(3) As Point
        bP = bP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        ' The factor Cos + Sin*Tan equals 1/Cos(Alpha), which turns a perpendicular offset into a
        ' horizontal one; for Alpha = 0.5236 (30°) and dist = 40 the centre moves left by 20 *
        ' 1.1547 ≈ 23.1.
        xc = xc - dist / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))

        ' The top edge lies on y = yc - Length, and its horizontal width bP/Cos(Alpha) is the cut
        ' through a tilted strip whose true width is bP.
        Dim xt As Single = xc - bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Dim yt As Single = yc - Length
        Dim P1 As New Point(xt, yt)
        Dim xt1 As Single = xc + bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Dim yt1 As Single = yc - Length
        Dim p2 As New Point(xt1, yt1)
        ' The axis ends at (xc + Length*Sin, yc - Length + Length*Cos), and the bottom edge runs
        ' perpendicular to it; with Alpha = 0 the corners are (xc ± bP/2, yc), which gives an
        ' upright rectangle.
        Dim x6 As Single = xc + Length * Math.Sin(Alpha) + bP / 2 * Math.Cos(Alpha)
        Dim y6 As Single = yc + Length * (Math.Cos(Alpha) - 1) - bP / 2 * Math.Sin(Alpha)
        Dim p6 As New Point(x6, y6)
        Dim x7 As Single = xc + Length * Math.Sin(Alpha) - bP / 2 * Math.Cos(Alpha)
        Dim y7 As Single = yc + Length * (Math.Cos(Alpha) - 1) + bP / 2 * Math.Sin(Alpha)
        Dim p7 As New Point(x7, y7)
        Pnts(0) = p1
        Pnts(1) = p2
        Pnts(2) = p6
        Pnts(3) = p7
        ' The fill comes before the outline so the edges stay visible; the Point corners are
        ' integers, while the outline keeps Single coordinates.
        ev.FillPolygon(Brush, Pnts)
        ev.drawline(Pen, xt, yt, xt1, yt1)
        ev.drawline(Pen, xt1, yt1, x6, y6)
        ev.drawline(Pen, x6, y6, x7, y7)
        ev.drawline(Pen, x7, y7, xt, yt)
        ' Moves the centre one full dist, from -dist/2 to +dist/2.
        xc = xc + dist * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))

        xt = xc - bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        yt = yc - Length
        p1 = New Point(xt, yt)
        xt1 = xc + bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        yt1 = yc - Length
        p2 = New Point(xt1, yt1)
        x6 = xc + Length * Math.Sin(Alpha) + bP / 2 * Math.Cos(Alpha)
        y6 = yc + Length * (Math.Cos(Alpha) - 1) - bP / 2 * Math.Sin(Alpha)
        p6 = New Point(x6, y6)
        x7 = xc + Length * Math.Sin(Alpha) - bP / 2 * Math.Cos(Alpha)
        y7 = yc + Length * (Math.Cos(Alpha) - 1) + bP / 2 * Math.Sin(Alpha)
        p7 = New Point(x7, y7)
        Pnts1(0) = p1
        Pnts1(1) = p2
        Pnts1(2) = p6
        Pnts1(3) = p7
        ev.FillPolygon(Brush, Pnts1)
        ev.drawline(Pen, xt, yt, xt1, yt1)
        ev.drawline(Pen, xt1, yt1, x6, y6)
        ev.drawline(Pen, x6, y6, x7, y7)
        ev.drawline(Pen, x7, y7, xt, yt)

        ' Returns xc to the original centre.
        xc = xc - dist / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        ' tF serves only as a gate here. This strip is filled after the other two, so it covers
        ' them wherever they overlap.
        If tF > 0 And bF > 0 Then
            Dim x1Bottom1 As Single = xc - bF / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
            Dim y1Bottom1 As Single = yc - Length
            Dim Q1 As New Point(x1Bottom1, y1Bottom1)
            Dim x2Bottom1 As Single = xc + bF / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
            Dim y2Bottom1 As Single = yc - Length
            Dim Q2 As New Point(x2Bottom1, y2Bottom1)
            Dim x8 As Single = xc + Length * Math.Sin(Alpha) + bF / 2 * Math.Cos(Alpha)
            Dim y8 As Single = yc + Length * (Math.Cos(Alpha) - 1) - bF / 2 * Math.Sin(Alpha)
            Dim q8 As New Point(x8, y8)
            Dim x9 As Single = xc + Length * Math.Sin(Alpha) - bF / 2 * Math.Cos(Alpha)
            Dim y9 As Single = yc + Length * (Math.Cos(Alpha) - 1) + bF / 2 * Math.Sin(Alpha)
            Dim q9 As New Point(x9, y9)
            Pnts3(0) = Q1
            Pnts3(1) = Q2
            Pnts3(2) = q8
            Pnts3(3) = q9
            ev.FillPolygon(Brush, Pnts3)
            ev.drawline(Pen, x1Bottom1, y1Bottom1, x2Bottom1, y2Bottom1)
            ev.drawline(Pen, x2Bottom1, y2Bottom1, x8, y8)
            ev.drawline(Pen, x8, y8, x9, y9)
            ev.drawline(Pen, x9, y9, x1Bottom1, y1Bottom1)
        End If
        ' The label text comes from BeamAlpha1, not from Alpha.
        If Alpha <> 0 Then 'Axis
            xt = xc
            yt = yc - Length
            xt1 = xc + Length * Math.Sin(Alpha)
            yt1 = yc + Length * (Math.Cos(Alpha) - 1)
            ev.drawline(DoshDotPen04, xt, yt, xt1, yt1)
            DimensionAngelV("", Str(Math.Abs(BeamAlpha1)), "°", "Top", "Center", ev, ModuleBasePlate.InCrement, DrawScale, xt, yt, 100, 90, ModuleBasePlate.FormatV)
        End If
    End Sub


End Module
