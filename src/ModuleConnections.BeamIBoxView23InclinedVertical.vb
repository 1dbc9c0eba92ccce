' Draws an elevation of a beam as a filled and outlined quadrilateral whose top edge is horizontal
' at yc - Length and whose body leans Alpha radians from vertical. When Alpha is non-zero, it also
' draws a dash-dot centreline and an angle dimension at the top.
Partial Module ModuleConnections


    Public Sub DrawBeamIBox23a(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal tF As Object, ByVal bF As Object, ByVal Length As Object, ByVal Alpha As Object, ByVal DrawScale As Object, ByVal cPlate As Object)

        ' Section sizes are scaled to drawing units here, while Length is used unscaled.
        bP = bP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        Dim pointss(3) As Point

        Dim xt As Single
        Dim yt As Single
        Dim p0 As Point

        Dim xt1 As Single
        Dim yt1 As Single
        Dim p1 As Point

        Dim xb As Single
        Dim yb As Single
        Dim p2 As Point
        
        Dim xb1 As Single
        Dim yb1 As Single
        Dim p3 As Point


        ' The half-width bP/2*(cos + sin*tan) equals bP/(2*cos Alpha), the width of the inclined
        ' strip cut by a horizontal line; for example, Alpha = 0 gives xc ± bP/2.
        xt = xc - bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        yt = yc - Length
        p0 = New Point(CInt(xt), CInt(yt))


        xt1 = xc + bP / 2 * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))
        yt1 = yc - Length
        p1 = New Point(CInt(xt1), CInt(yt1))


        ' The bottom corners sit bP/2 either side of the axis end (xc + Length*sin, yc +
        ' Length*(cos - 1)), offset along (cos, -sin), so the bottom edge is square to the axis.
        xb = xc + Length * Math.Sin(Alpha) + bP / 2 * Math.Cos(Alpha)
        yb = yc + Length * (Math.Cos(Alpha) - 1) - bP / 2 * Math.Sin(Alpha)
        p2 = New Point(CInt(xb), CInt(yb))


        xb1 = xc + Length * Math.Sin(Alpha) - bP / 2 * Math.Cos(Alpha)
        yb1 = yc + Length * (Math.Cos(Alpha) - 1) + bP / 2 * Math.Sin(Alpha)
        p3 = New Point(CInt(xb1), CInt(yb1))

        pointss(0) = p0
        pointss(1) = p1
        pointss(2) = p2
        pointss(3) = p3
        ' Corners run top-left, top-right, bottom-right, bottom-left so the polygon never crosses
        ' itself; the outline follows the same order.
        ev.FillPolygon(Brush, pointss)

        'original beam
        ev.drawline(Pen, xt, yt, xt1, yt1)
        ev.drawline(Pen, xt1, yt1, xb, yb)
        ev.drawline(Pen, xb, yb, xb1, yb1)
        ev.drawline(Pen, xb1, yb1, xt, yt)

        ' The label shows the absolute value of BeamAlpha1, not of Alpha.
        If Alpha <> 0 Then
            xt = xc
            yt = yc - Length
            xt1 = xc + Length * Math.Sin(Alpha)
            yt1 = yc + Length * (Math.Cos(Alpha) - 1)
            ev.drawline(DoshDotPen04, xt, yt, xt1, yt1)
            DimensionAngelV("", Str(System.Math.Abs(BeamAlpha1)), "°", "Top", "Center", ev, InCrement, DrawScale, xt, yt, 100, 90, FormatV)
        End If

        
		
	End Sub

	
End Module
