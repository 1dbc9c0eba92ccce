' Draws a rectangular plate of width b and height h with each corner chamfered, then optionally
' labels its edges with dimensions. The corner cuts go clockwise from top-left as b1/h1, b2/h2,
' b3/h3 and b4/h4. All sizes are multiplied by DrawScale and placed from the start point. Option
' Strict Off is needed because every parameter is Object, so the arithmetic and the ev drawing
' calls are late-bound.
Option Strict Off
Option Explicit On
Partial Module ModuleBasePlate
	
	Public Sub MainPlate(ByVal ev As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal DrawScale As Object, ByVal xStartPoint As Object, ByVal yStartPoint As Object, ByVal b As Object, ByVal h As Object, ByVal b1 As Object, ByVal h1 As Object, ByVal b2 As Object, ByVal h2 As Object, ByVal b3 As Object, ByVal h3 As Object, ByVal b4 As Object, ByVal h4 As Object, ByVal t As Object, ByVal FillDraw As Object, ByVal Dimension As Object)
		
		'****************************************************************************************
		'This subroutine is used to draw the main plate.
		'****************************************************************************************
		Dim dx1, dy1, dx2, dy2, dx3, dy3, dx4, dy4, dx5, dy5, dx6, dy6, dx7, dy7, dx8, dy8 As Single
		
		' Eight vertices go clockwise from the end of the top-left cut. Screen y grows downward,
		' so h offsets move down.
		Dim Point(7) As System.Drawing.Point
		' For example, with xStartPoint 0, DrawScale 2, b 100, b1 10 and b2 20, dx1 is 20, dx2 is
		' 160 and dx3 is 200.
		dx1 = xStartPoint + DrawScale * b1
		dy1 = yStartPoint
		Point(0) = New Point(dx1, dy1)
		dx2 = xStartPoint + DrawScale * (b - b2)
		dy2 = yStartPoint
		Point(1) = New Point(dx2, dy2)
		dx3 = xStartPoint + DrawScale * b
		dy3 = yStartPoint + DrawScale * h2
		Point(2) = New Point(dx3, dy3)
		dx4 = xStartPoint + DrawScale * b
		dy4 = yStartPoint + DrawScale * (h - h3)
		Point(3) = New Point(dx4, dy4)
		dx5 = xStartPoint + DrawScale * (b - b3)
		dy5 = yStartPoint + DrawScale * h
		Point(4) = New Point(dx5, dy5)
		dx6 = xStartPoint + DrawScale * b4
		dy6 = yStartPoint + DrawScale * h
		Point(5) = New Point(dx6, dy6)
		dx7 = xStartPoint
		dy7 = yStartPoint + DrawScale * (h - h4)
		Point(6) = New Point(dx7, dy7)
		dx8 = xStartPoint
		dy8 = yStartPoint + DrawScale * h1
		Point(7) = New Point(dx8, dy8)
		' Filling happens before outlining so that the border stays visible on top of the fill.
		If FillDraw = "Yes" Then
			ev.FillPolygon(Brush, Point)
		End If
		ev.DrawPolygon(Pen, Point)
		If Dimension = "Yes" Then
			' Text size and offset scale with the drawing, so labels keep their proportion at any
			' zoom.
			FontScale = 15 * DrawScale
			InCrement = 30 * DrawScale
			
			' Each side gets a chain of up to three segments: cut, middle, cut. A segment whose
			' length is zero or negative is skipped. With the example above, the top chain reads
			' 10, 70, 20.
			If b1 > 0 Then Call DimensionH("", Str(b1), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, dx8, dy1, dx1, dy1, FormatH)
			If b - b1 - b2 > 0 Then Call DimensionH("", Str(b - b1 - b2), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, dx1, dy1, dx2, dy1, FormatH)
			If b2 > 0 Then Call DimensionH("", Str(b2), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, dx2, dy1, dx3, dy1, FormatH)
			' The right and bottom chains are moved outward by twice InCrement from the plate
			' edge. The top and left chains are given the edge coordinate itself.
			x = dx3 + 2 * InCrement
			If h2 > 0 Then Call DimensionV("", Str(h2), "", "Right", "Center", FontScale, ev, InCrement, DrawScale, x, dy2, x, dy3, FormatV)
			If h - h2 - h3 > 0 Then Call DimensionV("", Str(h - h2 - h3), "", "Right", "Center", FontScale, ev, InCrement, DrawScale, x, dy3, x, dy4, FormatV)
			If h3 > 0 Then Call DimensionV("", Str(h3), "", "Right", "Center", FontScale, ev, InCrement, DrawScale, x, dy4, x, dy5, FormatV)
			y = dy5 + 2 * InCrement
			If b3 > 0 Then Call DimensionH("", Str(b3), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, dx5, y, dx4, y, FormatH)
			If b - b3 - b4 > 0 Then Call DimensionH("", Str(b - b3 - b4), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, dx6, y, dx5, y, FormatH)
			If b4 > 0 Then Call DimensionH("", Str(b4), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, dx7, y, dx6, y, FormatH)
			' The left side is listed bottom-up. Each call still passes its upper y before its
			' lower y.
			If h4 > 0 Then Call DimensionV("", Str(h4), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, dx8, dy7, dx8, dy6, FormatV)
			If h - h4 - h1 > 0 Then Call DimensionV("", Str(h - h4 - h1), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, dx8, dy8, dx8, dy7, FormatV)
			If h1 > 0 Then Call DimensionV("", Str(h1), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, dx8, dy1, dx8, dy8, FormatV)
		End If
	End Sub
	
End Module
