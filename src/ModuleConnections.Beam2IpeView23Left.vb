' Draws a scaled side view of a beam end that runs from a zigzag break line at xc to xB = xc +
' Length, using late-bound drawing calls on ev. The routine first scales its size arguments and
' the module-level a44 by DrawScale. It then derives corner points and stores lx, t2 and x15 to
' x20, y15 to y20 in fields outside the method. It fills two polygons for the body and outlines
' the region from x3 to xB with DoshPen18. Last, it draws horizontal edge lines; lines for tW and
' for the flange width bF appear only when those values are positive.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module ModuleConnections

	Public Sub DrawBeam2IPE23HL(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal sP As Object, ByVal tF As Object, ByVal bF As Object, ByVal tW As Object, ByVal Length As Object, ByVal K As Object, ByVal Alpha As Object, ByVal DrawScale As Object)
		Dim bP1 As Single
		Dim Points() As Point
		Dim PointsA() As Point
		Dim PointsB() As Point
		Dim xStart As Single
		Dim xEnd As Single
		Dim Krad As Single = K * DrawScale
		Dim Krad1 As Single = K * DrawScale

		' bP1 keeps the scaled bP alone. bP becomes the scaled total height a44 + bP, using a44
		' before the next line scales it in place; every later use of a44 sees the scaled value.
		bP1 = bP * DrawScale
		bP = (a44 + bP) * DrawScale
		a44 = a44 * DrawScale
		sP = sP * DrawScale
		bF = bF * DrawScale
		tF = tF * DrawScale
		tW = tW * DrawScale
		Dim l2 As Single = DrawScale * Beam3l2

		lx = DrawScale * (Beam3XGap + Space1Left)

		Dim xB As Single = xc + Length
		Dim yB As Single = yc - sP / 2

		Dim x0 As Single = xB - bBeam1 / 2 + lx
		Dim y0 As Single = yB
		Dim x1 As Single = x0
		Dim y1 As Single = yc + sP / 2
		Dim x2 As Single = xB
		Dim y2 As Single = y1
		Dim x3 As Single = xB - l2
		Dim y3 As Single = y0
		Dim x4 As Single = x3
		' y4 and y10 sit half the total height above and below yc; for example yc = 100 and bP =
		' 60 give y4 = 70 and y10 = 130.
		Dim y4 As Single = yc - bP / 2
		Dim x5 As Single = xc
		Dim y5 As Single = y4
		Dim x6 As Single = xc
		' p6 to p9 form the zigzag break at xc: from yc - 2*Krad, out to xc + Krad, across to xc -
		' Krad, and back to yc + 2*Krad.
		Dim y6 As Single = yc - 2 * Krad
		Dim x7 As Single = xc + Krad
		Dim y7 As Single = yc - Krad
		Dim x8 As Single = xc - Krad
		Dim y8 As Single = yc + Krad
		Dim x9 As Single = xc
		Dim y9 As Single = yc + 2 * Krad
		Dim x10 As Single = xc
		Dim y10 As Single = yc + bP / 2
		Dim x11 As Single = x4
		Dim y11 As Single = y10
		Dim x12 As Single = x3
		Dim y12 As Single = yc + sP / 2

		' These fields are set before the clamp below, so x15 and x16 keep xB - l2 even when x3 is
		' moved to x0.
		x15 = xB - l2
		y15 = y4
		x16 = x15
		y16 = y11
		x17 = xB
		y17 = y4
		x18 = xB
		y18 = y11
		x19 = x0
		y19 = y4
		x20 = x0
		y20 = y11

		' When xB - l2 lies right of x0, the inner edge moves to x0 and the strip from x3 to x0
		' has zero width; for example xB = 500, l2 = 20 and x0 = 450 give x3 = 450 instead of 480.
		If x3 > x0 Then
			x3 = x0
			x4 = x0
			x12 = x0
			x11 = x0
		End If

		' CInt rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
		Dim pB As New Point(CInt(xB), CInt(yB))
		Dim p0 As New Point(CInt(x0), CInt(y0))
		Dim p1 As New Point(CInt(x1), CInt(y1))
		Dim p2 As New Point(CInt(x2), CInt(y2))
		Dim p3 As New Point(CInt(x3), CInt(y3))
		Dim p4 As New Point(CInt(x4), CInt(y4))
		Dim p5 As New Point(CInt(x5), CInt(y5))
		Dim p6 As New Point(CInt(x6), CInt(y6))
		Dim p7 As New Point(CInt(x7), CInt(y7))
		Dim p8 As New Point(CInt(x8), CInt(y8))
		Dim p9 As New Point(CInt(x9), CInt(y9))
		Dim p10 As New Point(CInt(x10), CInt(y10))
		Dim p11 As New Point(CInt(x11), CInt(y11))
		Dim p12 As New Point(CInt(x12), CInt(y12))
		Dim p15 As New Point(CInt(x15), CInt(y15))
		Dim p16 As New Point(CInt(x16), CInt(y16))
		Dim p17 As New Point(CInt(x17), CInt(y17))
		Dim p18 As New Point(CInt(x18), CInt(y18))
		Dim p19 As New Point(CInt(x19), CInt(y19))
		Dim p20 As New Point(CInt(x20), CInt(y20))

		ev.DrawLine(DoshPen18, p15, p16)

		Points = New Point() {p18, p11, p4, p17}
		ev.DrawPolygon(DoshPen18, Points)

		' PointsA covers the body from x3 to the zigzag at xc; PointsB then covers the strip
		' between x3 and x0.
		PointsA = New Point() {p4, p5, p6, p7, p8, p9, p10, p11}
		ev.FillPolygon(Brush, PointsA)
		ev.DrawPolygon(Pen, PointsA)

		PointsB = New Point() {p19, p4, p11, p20}
		ev.FillPolygon(Brush, PointsB)
		ev.DrawPolygon(Pen, PointsB)

		' Both values are scaled here, so a44 = 80 and bP1 = 20 give t2 = 30.
		t2 = (a44 - bP1) / 2

		Dim yLine As Single = yc - t2
		' The line ends on the zigzag break p6-p7-p8-p9 at xc. For example, with Krad = 10 and t2 =
		' 15, the end is x5 + 5 on the p6-p7 leg.
		If t2 <= Krad Then
			xStart = x3
			xEnd = x5 + t2
		ElseIf t2 >= 2 * Krad Then
			xStart = x3
			xEnd = x5
		Else
			xStart = x3
			xEnd = x5 + (2 * Krad - t2)
		End If
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		' Each edge line has three parts: DoshPen18 from x3 to the break, DoshPen18 from x1 to x2
		' (x0 to xB), and a solid Pen part from x0 to x3.
		xStart = x2
		xEnd = x1
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x0
		xEnd = x3
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

		yLine = yc + t2
		' This mirrors the upper case on the p8-p9 leg. Krad1 and Krad hold the same value.
		If t2 <= Krad1 Then
			xStart = x3
			xEnd = x5 - t2
		ElseIf t2 >= 2 * Krad1 Then
			xStart = x3
			xEnd = x5
		Else
			xStart = x3
			xEnd = x5 - (2 * Krad - t2)
		End If
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x2
		xEnd = x1
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x0
		xEnd = x3
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

		' These four lines lie sP/2 either side of yc - a44/2 and yc + a44/2, and they always run
		' straight to x5 with no zigzag intercept.
		yLine = yc - a44 / 2 - sP / 2
		xStart = x3
		xEnd = x5
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x2
		xEnd = x1
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x0
		xEnd = x3
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

		yLine = yc - a44 / 2 + sP / 2
		xStart = x3
		xEnd = x5
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x2
		xEnd = x1
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x0
		xEnd = x3
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

		' This step reuses t2 and overwrites the value from the a44 and bP1 step.
		If tW > 0 Then
			t2 = a44 / 2 + sP / 2 + tW
			yLine = yc - t2
			xStart = x3
			xEnd = x5
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

			xStart = x2
			xEnd = x1
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

			xStart = x0
			xEnd = x3
			ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		End If

		yLine = yc + a44 / 2 - sP / 2
		xStart = x3
		xEnd = x5
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x2
		xEnd = x1
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x0
		xEnd = x3
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

		yLine = yc + a44 / 2 + sP / 2
		xStart = x3
		xEnd = x5
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x2
		xEnd = x1
		ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

		xStart = x0
		xEnd = x3
		ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

		If tW > 0 Then
			t2 = a44 / 2 + sP / 2 + tW
			yLine = yc + t2
			xStart = x3
			xEnd = x5
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

			xStart = x2
			xEnd = x1
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

			xStart = x0
			xEnd = x3
			ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
		End If

		' Both tF and bF must be positive. The flange lines at yc ± bF/2 end on the zigzag by the
		' same rule as the t2 lines and are drawn solid, with DoshPen18 parts from x15 to x4 and
		' from x16 to x11.
		If tF > 0 And bF > 0 Then
			t2 = bF / 2
			yLine = yc - t2
			If t2 <= Krad Then
				xStart = x3
				xEnd = x5 + t2
			ElseIf t2 >= 2 * Krad Then
				xStart = x3
				xEnd = x5
			Else
				xStart = x3
				xEnd = x5 + (2 * Krad - t2)
			End If
			ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

			yLine = yc + t2
			If t2 <= Krad1 Then
				xStart = x3
				xEnd = x5 - t2
			ElseIf t2 >= 2 * Krad1 Then
				xStart = x3
				xEnd = x5
			Else
				xStart = x3
				xEnd = x5 - (2 * Krad - t2)
			End If
			ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

			yLine = yc - t2
			xStart = x15
			xEnd = x4
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

			yLine = yc + t2
			xStart = x16
			xEnd = x11
			ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)
		End If
	End Sub
End Module
