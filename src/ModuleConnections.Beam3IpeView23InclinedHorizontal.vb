' Draws a plan view of three parallel beams inclined at angle Alpha, with an optional wider flange
' strip and an angle dimension. Each beam is a quadrilateral, filled and then outlined, built with
' the same formula. The strips sit above, on and below the centre point (xc, yc), separated by
' dist along the vertical. The running yc is shifted before each strip and brought back to the
' centre before the flange and dimension are drawn, so the order of those shifts matters.
Partial Module ModuleConnections
    ''' <summary>
    ''' Alpha is in radians because it goes straight into Math.Cos/Sin/Tan. Only dist, bP, bF and tF
    ''' are multiplied by DrawScale here; xc, yc and Length are used as passed.
    ''' </summary>
    Public Sub DrawBeam3IPE23b(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, ByVal xc, ByVal yc, ByVal bP, ByVal dist, ByVal tF, ByVal bF, ByVal Length, ByVal Alpha, ByVal DrawScale, ByVal cPlate)
        dist = dist * DrawScale
        bP = bP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        ' cos(Alpha) + sin(Alpha)·tan(Alpha) equals 1/cos(Alpha), which turns a perpendicular
        ' spacing into a vertical one. For example, at 60° the factor is 2, so a scaled dist of 30
        ' moves the first beam 60 units up.
        yc = yc - dist * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))

        ''Draw Beam Web............................................................
        Dim Beam3Web1(0 To 3) As Point
        Dim x1 As Single = xc
        ' The left end is cut vertically at x = xc, so its half-height is bP/2 divided by
        ' cos(Alpha). With Alpha = 0 the strip is an ordinary rectangle of height bP.
        Dim y1 As Single = yc - bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Beam3Web1(0) = New Point(x1, y1)
        Dim x2 As Single = xc
        Dim y2 As Single = yc + bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Beam3Web1(1) = New Point(x2, y2)
        ' The right end is square to the beam axis. Its corners are offset by bP/2 along the
        ' normal (sin, cos) from the axis end point (xc + Length·cos, yc − Length·sin).
        Dim x3 As Single = xc + Length * Math.Cos(Alpha) + bP / 2 * Math.Sin(Alpha)
        Dim y3 As Single = yc - Length * Math.Sin(Alpha) + bP / 2 * Math.Cos(Alpha)
        Beam3Web1(2) = New Point(x3, y3)
        Dim x4 As Single = xc + Length * Math.Cos(Alpha) - bP / 2 * Math.Sin(Alpha)
        Dim y4 As Single = yc - Length * Math.Sin(Alpha) - bP / 2 * Math.Cos(Alpha)
        Beam3Web1(3) = New Point(x4, y4)
        ' The fill uses Point, which holds integer coordinates, while the outline lines use the
        ' Single values. The edges are traced in corner order 0→1→2→3→0.
        ev.FillPolygon(Brush, Beam3Web1)
        ev.drawline(Pen, x1, y1, x2, y2)
        ev.drawline(Pen, x2, y2, x3, y3)
        ev.drawline(Pen, x3, y3, x4, y4)
        ev.drawline(Pen, x4, y4, x1, y1)

        ' Undoes the upward shift, so the second beam lies on the centre line.
        yc = yc + dist * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        x1 = xc
        y1 = yc - bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Beam3Web1(0) = New Point(x1, y1)
        x2 = xc
        y2 = yc + bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Beam3Web1(1) = New Point(x2, y2)
        x3 = xc + Length * Math.Cos(Alpha) + bP / 2 * Math.Sin(Alpha)
        y3 = yc - Length * Math.Sin(Alpha) + bP / 2 * Math.Cos(Alpha)
        Beam3Web1(2) = New Point(x3, y3)
        x4 = xc + Length * Math.Cos(Alpha) - bP / 2 * Math.Sin(Alpha)
        y4 = yc - Length * Math.Sin(Alpha) - bP / 2 * Math.Cos(Alpha)
        Beam3Web1(3) = New Point(x4, y4)
        ev.FillPolygon(Brush, Beam3Web1)
        ev.drawline(Pen, x1, y1, x2, y2)
        ev.drawline(Pen, x2, y2, x3, y3)
        ev.drawline(Pen, x3, y3, x4, y4)
        ev.drawline(Pen, x4, y4, x1, y1)

        ' Moves dist·1/cos(Alpha) below the centre for the third beam.
        yc = yc + dist * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        x1 = xc
        y1 = yc - bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Beam3Web1(0) = New Point(x1, y1)
        x2 = xc
        y2 = yc + bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        Beam3Web1(1) = New Point(x2, y2)
        x3 = xc + Length * Math.Cos(Alpha) + bP / 2 * Math.Sin(Alpha)
        y3 = yc - Length * Math.Sin(Alpha) + bP / 2 * Math.Cos(Alpha)
        Beam3Web1(2) = New Point(x3, y3)
        x4 = xc + Length * Math.Cos(Alpha) - bP / 2 * Math.Sin(Alpha)
        y4 = yc - Length * Math.Sin(Alpha) - bP / 2 * Math.Cos(Alpha)
        Beam3Web1(3) = New Point(x4, y4)
        ev.FillPolygon(Brush, Beam3Web1)
        ev.drawline(Pen, x1, y1, x2, y2)
        ev.drawline(Pen, x2, y2, x3, y3)
        ev.drawline(Pen, x3, y3, x4, y4)
        ev.drawline(Pen, x4, y4, x1, y1)

        ' Returns yc to the centre, so the flange and the dimension are measured from the middle
        ' beam. The flange is drawn after that web, so it covers it.
        yc = yc - dist * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        ' tF serves only as an on/off switch here, and the flange's width comes from bF.
        If tF > 0 And bF > 0 Then '' if there is a top flange 
            x1 = xc
            y1 = yc - bF / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
            Beam3Web1(0) = New Point(x1, y1)
            x2 = xc
            y2 = yc + bF / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
            Beam3Web1(1) = New Point(x2, y2)
            x3 = xc + Length * Math.Cos(Alpha) + bF / 2 * Math.Sin(Alpha)
            y3 = yc - Length * Math.Sin(Alpha) + bF / 2 * Math.Cos(Alpha)
            Beam3Web1(2) = New Point(x3, y3)
            x4 = xc + Length * Math.Cos(Alpha) - bF / 2 * Math.Sin(Alpha)
            y4 = yc - Length * Math.Sin(Alpha) - bF / 2 * Math.Cos(Alpha)
            Beam3Web1(3) = New Point(x4, y4)
            ev.FillPolygon(Brush, Beam3Web1)
            ev.drawline(Pen, x1, y1, x2, y2)
            ev.drawline(Pen, x2, y2, x3, y3)
            ev.drawline(Pen, x3, y3, x4, y4)
            ev.drawline(Pen, x4, y4, x1, y1)
        End If
        ' A horizontal beam gets no centre line and no angle label.
        If Alpha <> 0 Then
            x1 = xc
            y1 = yc
            x2 = xc + Length * Math.Cos(Alpha)
            y2 = yc - Length * Math.Sin(Alpha)
            ev.drawline(DoshDotPen04, x1, y1, x2, y2)
            ' The label text is Math.Abs(BeamAlpha1) followed by a degree sign, not a value
            ' derived from Alpha. It is anchored at the centre point (xc, yc).
            DimensionAngelH("", Str$(Math.Abs(BeamAlpha1)), "°", "Top", "Center", ev, InCrement, DrawScale, xc, yc, 100, 0, FormatH)
        End If
    End Sub
End Module
