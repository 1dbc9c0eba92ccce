''' <summary>
''' Draws base-plate drawing elements straight onto the graphics object passed in as ev: fillet weld
''' triangles, hatched weld areas, and a vertical side view of a profile on a plate. Most sizes are
''' multiplied by a scale argument before drawing, but Length in DrawIPB13v is used unscaled. None
''' of the routines returns a value or calls another. The only module field any of them reads is
''' InCrement, which DrawIPB13v uses for its dimension.
''' </summary>
Module ModuleBasePlate
    ''' <summary>
    ''' The subs below take parameters named Length, FontScale, x1, y1 and DrawScale, which hide
    ''' these fields inside those subs.
    ''' </summary>
    Public Length, InCrement, FontScale, y1, x1 As Single

    Public DrawScale As Single


    ''' <summary>
    ''' Fills and outlines a right triangle with its right angle at (x1, y1) to mark a fillet weld,
    ''' but only when dweld is positive.
    ''' </summary>
    Sub Welding_1(ByVal ev, ByVal Pen, ByVal x1, ByVal y1, ByVal t, ByVal DrawScale, ByVal C, ByVal dweld)
        If dweld > 0 Then
            Dim PolygonPoints(2) As Point
            Dim xt, yt As Double
            Dim P1, P2, P3 As Point
            ' The leg length is 0.7·t, scaled, so t = 10 and DrawScale = 2 give legs of 14. Screen
            ' y grows downward, so C = 1 puts the legs down and left, 2 down and right, 3 up and
            ' left, and 4 up and right.
            Dim a As Double = 0.7 * DrawScale * t
            If C = 1 Then yt = y1 + a : xt = x1 - a
            If C = 2 Then yt = y1 + a : xt = x1 + a
            If C = 3 Then yt = y1 - a : xt = x1 - a
            If C = 4 Then yt = y1 - a : xt = x1 + a
            P1 = New Point(x1, y1)
            P2 = New Point(x1, yt)
            P3 = New Point(xt, y1)
            PolygonPoints(0) = P1
            PolygonPoints(1) = P2
            PolygonPoints(2) = P3
            ev.FillPolygon(Brush08, PolygonPoints)
            ev.drawPolygon(Pen, PolygonPoints)
        End If
    End Sub

    ''' <summary>
    ''' Hatches the rectangle at (x, y) of size distX by distY with parallel lines at Angle, spaced
    ''' h·Scale apart. It draws nothing when Scale is zero or less.
    ''' </summary>
    Sub Welding_2(ByVal ev, ByVal Pen, ByVal h, ByVal x, ByVal y, ByVal distX, ByVal distY, ByVal Scale, ByVal Angle)
        If Scale > 0 Then
            ' Angle is given in degrees.
            Angle = (Math.PI / 180) * Angle
            Dim n As Single = 0
            ' The loop runs past distX by distY/tan(Angle) so the sloped lines also cover the
            ' triangle at the right end. For example, at 45° with distY = 10, it runs 10 extra
            ' units.
            Dim m As Single = (distX + distY / Math.Tan(Angle)) / Scale
            Dim p1, p2, p3, p4 As Single
            For i As Single = n To m Step h
                p2 = x + i * Scale
                p3 = y
                ' The top end lies distY·cot(Angle) left of the bottom end. Ends that fall outside
                ' x..x+distX are clipped back along the same slope.
                p1 = p2 - (distY / Math.Sin(Angle)) * Math.Cos(Angle)
                p4 = y + distY
                ' In a rectangle narrower than one line's horizontal run, a line can overhang both
                ' sides, so it is clipped at both ends.
                If p1 < x And p2 > x + distX Then
                    p1 = x
                    p4 = y + (p2 - x) * Math.Tan(Angle)
                    p3 = y + ((p2 - x) - distX) * Math.Tan(Angle)
                    p2 = x + distX
                Else
                    If p1 < x Then
                        p1 = x
                        p4 = y + (p2 - x) * Math.Tan(Angle)
                    End If
                    If p2 > x + distX Then
                        p2 = x + distX
                        p3 = y + distY - ((distX - (p1 - x)) * Math.Tan(Angle))
                    End If
                End If
                ev.DrawLine(Pen, p2, p3, p1, p4)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Draws outlines centered on xc with scaled width hP, rising Length above yc.
    ''' </summary>
    Sub DrawIPB13v(ByVal ev, ByVal DrawPlatForm, ByVal pen, ByVal Brush, ByVal xc, ByVal yc, ByVal h, ByVal hP, ByVal tP, ByVal tF, ByVal bF, ByVal tW, ByVal hW, ByVal Length, ByVal DrawScale, ByVal FontScale)
        Dim x2, y2 As Single
        x2 = xc - DrawScale * hP / 2
        y2 = yc - Length
        ' A FontScale of zero fills a band h wide behind the outlines. A positive FontScale
        ' instead dimensions that width along the top edge.
        If FontScale = 0 Then
            ev.FillRectangle(Brush, x2 - DrawScale * tF, y2, DrawScale * h, Length)
        End If
        If FontScale > 0 Then
            DimensionH("", Str(h), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, x2 - DrawScale * tF, y2, (x2 - DrawScale * tF) + DrawScale * h, y2, FormatH)
        End If
        ev.DrawRectangle(pen, x2, y2, DrawScale * hP, Length)
        ' Nested outlines inset by tP, tP+3 and tP+8 on each side.
        ev.DrawRectangle(pen, (x2) + DrawScale * tP, y2, DrawScale * (hP - 2 * tP), Length)
        ev.DrawRectangle(pen, (x2) + DrawScale * (tP + 3), y2, DrawScale * (hP - 2 * (tP + 3)), Length)
        ev.DrawRectangle(pen, (x2) + DrawScale * (tP + 8), y2, DrawScale * (hP - 2 * (tP + 8)), Length)
        ' Strips tF wide are drawn against both outer edges when tF and bF are both positive.
        If tF > 0 And bF > 0 Then
            x2 = xc - DrawScale * (hP / 2 + tF)
            ev.DrawRectangle(pen, x2, y2, DrawScale * tF, Length)
            x2 = xc + DrawScale * (hP / 2)
            ev.DrawRectangle(pen, x2, y2, DrawScale * tF, Length)
        End If
        ' This centered strip hW wide is filled after the outlines, so it covers them.
        If tW > 0 And hW > 0 Then
            x2 = xc - DrawScale * hW / 2
            ev.FillRectangle(Brush, x2, y2, DrawScale * hW, Length)
            ev.DrawRectangle(pen, x2, y2, DrawScale * hW, Length)
        End If
    End Sub

End Module
