' Draws a scaled view of a beam end at a connection on the late-bound ev object, using its
' DrawLine, DrawPolygon and FillPolygon calls. The routine first scales its inputs by DrawScale,
' then builds corner points from xc, yc and Length. It draws outlines with DoshPen18 and filled
' areas with the given Brush and Pen. It reads module-level a44, Beam3l2, Beam3XGap, Space1Left
' and bBeam1, and overwrites module-level a33, lx, t2 and x15 to y20 on every call.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module ModuleConnections
	
	' DrawBeam3IPE_23HL
	Public Sub DrawBeam3IPE23HL(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal sP As Object, ByVal tF As Object, ByVal bF As Object, ByVal tW As Object, ByVal Length As Object, ByVal K As Object, ByVal Alpha As Object, ByVal DrawScale As Object)
		
		Dim bP1 As Single
		Dim Points() As Point
		Dim Points2() As Point
		Dim Points3() As Point
		Dim Points9() As Point
		Dim Points18() As Point
		Dim Krad As Single
		Dim Krad1 As Single
		
		' Rr and Krad1 get the same value, so the notch is symmetric about yc.
		Krad = K * DrawScale
		Krad1 = K * DrawScale
		
		' bP1 keeps the scaled plate width before bP is widened by 2 * a44 below, and the bP1 / 2
		' lines further down depend on that order. For example, bP = 100, a44 = 10 and DrawScale =
		' 0.5 give bP1 = 50 and a new bP of 60.
		bP1 = bP * DrawScale
		
		bP = (2 * a44 + bP) * DrawScale
		
		' a33 is module-level and is overwritten on each call; the pairs of lines drawn further
		' down sit at this scaled a44 distance from yc.
		a33 = a44 * DrawScale
		
		sP = sP * DrawScale
		bF = bF * DrawScale
		tF = tF * DrawScale
		tW = tW * DrawScale
		
		Dim l2 As Single
		l2 = DrawScale * Beam3l2
		
		lx = DrawScale * (Beam3XGap + Space1Left)
		
		'
		Dim Point1 As Point
		Dim Point2 As Point
		Dim Point3 As Point
		Dim Point4 As Point
		Dim Point5 As Point
		Dim Point6 As Point
		Dim Point7 As Point
		Dim Point8 As Point
		Dim Point9 As Point
		Dim Point10 As Point
		Dim Point11 As Point
		Dim Point12 As Point
		Dim Point13 As Point
		Dim Point14 As Point
		Dim Point15 As Point
		Dim Point16 As Point
		Dim Point17 As Point
		Dim Point18 As Point
		Dim Point19 As Point
		Dim Point20 As Point
		'
		Dim XcLength As Single
		Dim Y As Single
		
		Dim X1 As Single
		Dim Y1 As Single
		
		Dim X2 As Single
		Dim Y2 As Single
		
		Dim X3 As Single
		Dim Y3 As Single
		
		Dim x4 As Single
		Dim Y4 As Single
		
		Dim x5 As Single
		Dim Y5 As Single
		
		Dim x6 As Single
		Dim Y6 As Single
		
		Dim x7 As Single
		Dim Y7 As Single
		
		Dim x8 As Single
		Dim Y8 As Single
		
		Dim x9 As Single
		Dim Y9 As Single
		
		Dim x10 As Single
		Dim Y10 As Single
		
		Dim x11 As Single
		Dim Y11 As Single
		
		Dim x12 As Single
		Dim Y12 As Single
		
		Dim x13 As Single
		Dim Y13 As Single
		
		Dim xStart As Single
		Dim xEnd As Single
		Dim yLine As Single
		
		XcLength = xc + Length
		Y = yc - (sP / 2)
		
		' x6 is the left end of the sP strip: half of bBeam1 left of the far end, then shifted
		' right by lx. bBeam1 is used here without DrawScale.
		x6 = XcLength - bBeam1 / 2 + lx
		Y6 = Y
		x7 = x6
		Y7 = yc + (sP / 2)
		x8 = XcLength
		Y8 = Y7
		
		x9 = XcLength - l2
		Y9 = Y6
		x10 = x9
		Y10 = yc - (bP / 2)
		x11 = xc
		Y11 = Y10
		x12 = xc
		' x12, x13, X1 and X2 form a zigzag break mark at xc over yc ± 2K. It goes out to xc + K
		' above the centre and back to xc - K below it.
		Y12 = yc - 2 * Krad
		x13 = xc + Krad
		Y13 = yc - Krad
		X1 = xc - Krad
		Y1 = yc + Krad
		X2 = xc
		Y2 = yc + 2 * Krad
		X3 = xc
		Y3 = yc + (bP / 2)
		x4 = x10
		Y4 = Y3
		x5 = x9
		Y5 = yc + (sP / 2)
		
		' x15 to y20 are module-level and are set before the clamp below, so x15 and x16 keep
		' XcLength - l2 even when x9 moves.
		x15 = XcLength - l2
		y15 = Y10
		x16 = x15
		y16 = Y4
		x17 = XcLength
		y17 = Y10
		x18 = XcLength
		y18 = Y4
		x19 = x6
		y19 = Y10
		x20 = x6
		y20 = Y4
		
		' Stops the left part from reaching past x6. For example, XcLength = 500, l2 = 100, bBeam1
		' = 300 and lx = 0 give x9 = 400 and x6 = 350, so x9, x10, x5 and x4 all become 350.
		If x9 > x6 Then
			x9 = x6
			x10 = x6
			x5 = x6
			x4 = x6
		End If
		
		Point1 = New Point(XcLength, Y)
		Point2 = New Point(x6, Y6)
		Point3 = New Point(x7, Y7)
		Point4 = New Point(x8, Y8)
		Point5 = New Point(x9, Y9)
		Point6 = New Point(x10, Y10)
		Point7 = New Point(x11, Y11)
		Point8 = New Point(x12, Y12)
		Point9 = New Point(x13, Y13)
		Point10 = New Point(X1, Y1)
		Point11 = New Point(X2, Y2)
		Point12 = New Point(X3, Y3)
		Point13 = New Point(x4, Y4)
		Point14 = New Point(x5, Y5)
		Point15 = New Point(x15, y15)
		Point16 = New Point(x16, y16)
		Point17 = New Point(x17, y17)
		Point18 = New Point(x18, y18)
		Point19 = New Point(x19, y19)
		Point20 = New Point(x20, y20)
		
		ev.DrawLine(DoshPen18, Point15, Point16)
		
		Points = New Point() {Point18, Point13, Point6, Point17}
		ev.DrawPolygon(DoshPen18, Points)
		
		'prepare the 8 points for the fill polygon
		Points2 = New Point() {Point6, Point7, Point8, Point9, Point10, Point11, Point12, Point13}
		' Filling before outlining keeps the Pen edge, including the break mark, on top of the
		' fill.
		ev.FillPolygon(Brush, Points2)
		ev.DrawPolygon(Pen, Points2)
		
		Points3 = New Point() {Point1, Point2, Point3, Point4}
		ev.DrawPolygon(DoshPen18, Points3)
		
		' Filled band from x10 to x6 over the full height bP; it has zero width once the clamp
		' above has fired.
		Points9 = New Point() {Point19, Point6, Point13, Point20}
		ev.FillPolygon(Brush, Points9)
		ev.DrawPolygon(Pen, Points9)
		
		Points18 = New Point() {Point2, Point5, Point14, Point3}
		ev.DrawPolygon(Pen, Points18)
		
		t2 = sP / 2 ' Symmetry Line
		
		yLine = yc - t2
		' Ends the line where it meets the break mark. When t2 ≤ K it stops on the middle
		' diagonal, at xc + t2. Between K and 2K it stops on the upper diagonal, at xc + 2K - t2.
		' Beyond 2K it stops at xc. With K = 10 and t2 = 15, the line stops at xc + 5.
		If t2 <= Krad Then
			xStart = x9
			xEnd = x11 + sP / 2
		ElseIf t2 >= 2 * Krad Then
			xStart = x9
			xEnd = x11
		Else
			xStart = x9
			xEnd = x11 + (2 * Krad - t2)
		End If
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		
		yLine = yc + t2
		' Krad1 always equals Rr here, so mixing Krad1 in the test with Rr in the formula gives the
		' same result as the upper side, mirrored.
		If t2 <= Krad1 Then
			xStart = x9
			xEnd = x11 - sP / 2
		ElseIf t2 >= 2 * Krad1 Then
			xStart = x9
			xEnd = x11
		Else
			xStart = x9
			xEnd = x11 - (2 * Krad - t2)
		End If
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		
		' Each level below is drawn in three pieces: DoshPen18 from x9 to xc, DoshPen18 from
		' XcLength to x6, and Pen from x6 to x9.
		yLine = yc - bP1 / 2
		xStart = x9
		xEnd = x11
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x8
		xEnd = x7
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x6
		xEnd = x9
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		
		' yc - (a33 - bP1 / 2) is yc - a33 + bP1 / 2, so with a33 = 5 and bP1 = 50 the line lies
		' at yc + 20.
		yLine = yc - (a33 - bP1 / 2)
		xStart = x9
		xEnd = x11
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x8
		xEnd = x7
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x6
		xEnd = x9
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		
		yLine = yc + bP1 / 2
		xStart = x9
		xEnd = x11
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x8
		xEnd = x7
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x6
		xEnd = x9
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		
		yLine = yc + (a33 - bP1 / 2)
		xStart = x9
		xEnd = x11
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x8
		xEnd = x7
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x6
		xEnd = x9
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		
		' These lines run straight to xc, without the break-mark adjustment used for the centre
		' lines.
		yLine = yc - a33 - sP / 2
		xStart = x9
		xEnd = x11
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x8
		xEnd = x7
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x6
		xEnd = x9
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		
		yLine = yc - a33 + sP / 2
		xStart = x9
		xEnd = x11
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x8
		xEnd = x7
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x6
		xEnd = x9
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		
		' Only a positive tW adds the outer line at a33 + sP / 2 + tW from yc; t2 is reused to
		' hold that distance.
		If tW > 0 Then
			t2 = (a33 + sP / 2) + tW
			yLine = yc - t2
			xStart = x9
			xEnd = x11
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
			xStart = x8
			xEnd = x7
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
			xStart = x6
			xEnd = x9
			ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		End If
		
		yLine = yc + a33 - sP / 2
		xStart = x9
		xEnd = x11
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x8
		xEnd = x7
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x6
		xEnd = x9
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		
		yLine = yc + a33 + sP / 2
		xStart = x9
		xEnd = x11
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x8
		xEnd = x7
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		xStart = x6
		xEnd = x9
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		
		If tW > 0 Then
			t2 = (a33 + sP / 2) + tW
			yLine = yc + t2
			xStart = x9
			xEnd = x11
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
			xStart = x8
			xEnd = x7
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
			xStart = x6
			xEnd = x9
			ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		End If
		
		' And evaluates both sides, and both tF and bF must be positive. Here t2 = bF / 2, and the
		' same three-branch break-mark rule sets where each Pen line ends.
		If tF > 0 And bF > 0 Then
			t2 = bF / 2
			yLine = yc - t2
			If t2 <= Krad Then
				xStart = x9
				xEnd = x11 + t2
			ElseIf t2 >= 2 * Krad Then
				xStart = x9
				xEnd = x11
			Else
				xStart = x9
				xEnd = x11 + (2 * Krad - t2)
			End If
			ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
			
			yLine = yc + t2
			If t2 <= Krad1 Then
				xStart = x9
				xEnd = x11 - t2
			ElseIf t2 >= 2 * Krad1 Then
				xStart = x9
				xEnd = x11
			Else
				xStart = x9
				xEnd = x11 - (2 * Krad - t2)
			End If
			ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
			
			' x15 and x10 are the same point unless the clamp moved x10 to x6. In that case this
			' line covers the stretch from XcLength - l2 back to x6.
			yLine = yc - t2
			xStart = x15
			xEnd = x10
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
			
			yLine = yc + t2
			xStart = x16
			xEnd = x4
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		End If
	End Sub
End Module
