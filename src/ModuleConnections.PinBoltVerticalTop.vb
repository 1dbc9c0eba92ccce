' Draws a bolt assembly in elevation on a late-bound graphics object `ev`, with the head on top at
' (xc, yc). The shank hangs below the head and the nut sits at the bottom of the shank. A short
' threaded stub with diagonal hatching sticks out below the nut. Every dimension is derived from
' the module-level BoltSize, which this routine sets from the scaled diameter. The x, y and p
' arrays are filled once for the head and then overwritten for the nut, so each part must be drawn
' before the arrays are reused.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module ModuleConnections
	
	'==========================BEGIN DrawPinBoltVTop==========================
	Public Sub DrawPinBoltVTop(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal BoltDiameter As Object, ByVal Lbolt As Object, ByVal DrawScale As Object, ByVal Body As Object)
		Dim i As Short
		Dim cosAngle, sinangle As Single
		Dim xp1, yp1, xp2, yp2, temp As Single
		Dim p(13) As Point
		
		'Bolt
		BoltDiameter = BoltDiameter * DrawScale
		Lbolt = Lbolt * DrawScale
		BoltSize = (2.25) * BoltDiameter
		
		
		Dim x(13), y(13) As Single
		Dim xb(3), yb(3) As Single
		Dim xh(1), yh(9) As Single
		Dim pt(5), cylinder(3), threadPoly(3), nutPoly(5) As Point
		'

'
'    Top View
'

		x(0) = xc - BoltSize / 2
		y(0) = yc

		x(1) = x(0) + 10 * BoltSize / 40
		y(1) = y(0)
		x(2) = x(1)
		y(2) = y(0) - 0.25 * BoltSize

		x(3) = x(2) - 0.1 * BoltSize
		y(3) = y(2) - 0.05 * BoltSize

		x(4) = x(0) + 0.1 * BoltSize
		y(4) = y(3)

		x(5) = x(0)
		y(5) = y(2)

		x(6) = x(1) + BoltSize / 2
		y(6) = y(0)
		x(7) = x(6)
		y(7) = y(2)

		x(8) = x(6) - 0.15 * BoltSize
		y(8) = y(3)

		x(9) = x(1) + 0.15 * BoltSize
		y(9) = y(3)

		x(10) = x(0) + BoltSize
		y(10) = y(0)
		x(11) = x(10)
		y(11) = y(7)

		x(12) = x(11) - 0.1 * BoltSize
		y(12) = y(3)

		x(13) = x(7) + 0.1 * BoltSize
		y(13) = y(12)

		' Under Option Strict Off, the Single coordinates are implicitly rounded to whole Integer
		' pixels here.
		p(0) = New Point(x(0), y(0))
		p(1) = New Point(x(1), y(1))
		p(2) = New Point(x(2), y(2))
		p(3) = New Point(x(3), y(3))
		p(4) = New Point(x(4), y(4))
		p(5) = New Point(x(5), y(5))
		p(6) = New Point(x(6), y(6))
		p(7) = New Point(x(7), y(7))
		p(8) = New Point(x(8), y(8))
		p(9) = New Point(x(9), y(9))
		p(10) = New Point(x(10), y(10))
		p(11) = New Point(x(11), y(11))
		p(12) = New Point(x(12), y(12))
		p(13) = New Point(x(13), y(13))

		' Outline order: bottom-left, bottom-right, up the right side, across the chamfered top,
		' and down the left side.
		pt(0) = p(0)
		pt(1) = p(10)
		pt(2) = p(11)
		pt(3) = p(12)
		pt(4) = p(4)
		pt(5) = p(5)

		ev.FillPolygon(Brush, pt)
		ev.DrawPolygon(Pen, pt)

		' These lines mark the edges of the face between x(1) and x(6) and run them into the
		' chamfer.
		ev.DrawLine(Pen, x(1), y(1), x(2), y(2))
		ev.DrawLine(Pen, x(2), y(2), x(3), y(3))
		ev.DrawLine(Pen, x(2), y(2), x(9), y(9))
		ev.DrawLine(Pen, x(6), y(6), x(7), y(7))
		ev.DrawLine(Pen, x(7), y(7), x(8), y(8))
		ev.DrawLine(Pen, x(7), y(7), x(13), y(13))


		' The shank is drawn only when Body is exactly "Yes". It is a rectangle centred under the
		' head, from yc down to yc + Lbolt.
		If Body = "Yes" Then

			xb(0) = x(0) + (BoltSize - BoltDiameter) / 2
			yb(0) = y(0)
			xb(1) = xb(0) + BoltDiameter
			yb(1) = yb(0)
			xb(2) = xb(1)
			yb(2) = yb(1) + Lbolt
			xb(3) = xb(0)
			yb(3) = yb(0) + Lbolt
			cylinder(0) = New Point(xb(0), yb(0))
			cylinder(1) = New Point(xb(1), yb(1))
			cylinder(2) = New Point(xb(2), yb(2))
			cylinder(3) = New Point(xb(3), yb(3))
			ev.FillPolygon(Brush, cylinder)
			ev.DrawPolygon(Pen, cylinder)

		End If

		' The thread stub starts at the nut's lower edge (yc + Lbolt + 0.3·BoltSize) and is
		' another 0.3·BoltSize tall.
		xb(0) = x(0) + (BoltSize - BoltDiameter) / 2
		yb(0) = y(0) + Lbolt + 0.3 * BoltSize
		xb(1) = xb(0) + BoltDiameter
		yb(1) = yb(0)
		xb(2) = xb(1)
		yb(2) = yb(1) + 0.3 * BoltSize
		xb(3) = xb(0)
		yb(3) = yb(0) + 0.3 * BoltSize
		threadPoly(0) = New Point(xb(0), yb(0))
		threadPoly(1) = New Point(xb(1), yb(1))
		threadPoly(2) = New Point(xb(2), yb(2))
		threadPoly(3) = New Point(xb(3), yb(3))
		ev.FillPolygon(Brush, threadPoly)
		ev.DrawPolygon(Pen, threadPoly)


		' Five diagonals each rise 0.06·BoltSize from the left edge to the right edge, so together
		' they cover the stub's full 0.3·BoltSize height. With BoltSize 45, each step is 2.7
		' units.
		xh(1) = xb(2)
		yh(1) = yb(2) - 0.06 * BoltSize
		yh(3) = yh(1) - 0.06 * BoltSize
		yh(5) = yh(3) - 0.06 * BoltSize
		yh(7) = yh(5) - 0.06 * BoltSize
		yh(9) = yh(7) - 0.06 * BoltSize

		xh(0) = xb(3)
		yh(2) = yh(1)
		yh(4) = yh(3)
		yh(6) = yh(5)
		yh(8) = yh(7)

		ev.DrawLine(Pen, xh(0), yb(3), xh(1), yh(1))
		ev.DrawLine(Pen, xh(0), yh(2), xh(1), yh(3))
		ev.DrawLine(Pen, xh(0), yh(4), xh(1), yh(5))
		ev.DrawLine(Pen, xh(0), yh(6), xh(1), yh(7))
		ev.DrawLine(Pen, xh(0), yh(8), xh(1), yh(9))

		''--------------------- Top view ----------------------------
		x(0) = xc - BoltSize / 2
		y(0) = yc + Lbolt

		x(1) = x(0) + 10 * BoltSize / 40
		y(1) = y(0)
		x(2) = x(1)
		y(2) = y(0) + 0.25 * BoltSize

		x(3) = x(2) - 0.1 * BoltSize
		y(3) = y(2) + 0.05 * BoltSize

		x(4) = x(0) + 0.1 * BoltSize
		y(4) = y(3)

		x(5) = x(0)
		y(5) = y(2)

		x(6) = x(1) + BoltSize / 2
		y(6) = y(0)
		x(7) = x(6)
		y(7) = y(2)

		x(8) = x(6) - 0.15 * BoltSize
		y(8) = y(3)

		x(9) = x(1) + 0.15 * BoltSize
		y(9) = y(3)

		x(10) = x(0) + BoltSize
		y(10) = y(0)
		x(11) = x(10)
		y(11) = y(7)

		x(12) = x(11) - 0.1 * BoltSize
		y(12) = y(3)

		x(13) = x(7) + 0.1 * BoltSize
		y(13) = y(12)

		p(0) = New Point(x(0), y(0))
		p(1) = New Point(x(1), y(1))
		p(2) = New Point(x(2), y(2))
		p(3) = New Point(x(3), y(3))
		p(4) = New Point(x(4), y(4))
		p(5) = New Point(x(5), y(5))
		p(6) = New Point(x(6), y(6))
		p(7) = New Point(x(7), y(7))
		p(8) = New Point(x(8), y(8))
		p(9) = New Point(x(9), y(9))
		p(10) = New Point(x(10), y(10))
		p(11) = New Point(x(11), y(11))
		p(12) = New Point(x(12), y(12))
		p(13) = New Point(x(13), y(13))

		nutPoly(0) = p(0)
		nutPoly(1) = p(10)
		nutPoly(2) = p(11)
		nutPoly(3) = p(12)
		nutPoly(4) = p(4)
		nutPoly(5) = p(5)

		ev.FillPolygon(Brush, nutPoly)
		ev.DrawPolygon(Pen, nutPoly)

		ev.DrawLine(Pen, x(1), y(1), x(2), y(2))
		ev.DrawLine(Pen, x(2), y(2), x(3), y(3))
		ev.DrawLine(Pen, x(2), y(2), x(9), y(9))

		ev.DrawLine(Pen, x(6), y(6), x(7), y(7))
		ev.DrawLine(Pen, x(7), y(7), x(8), y(8))
		ev.DrawLine(Pen, x(7), y(7), x(13), y(13))

	End Sub
	'========================== END DrawPinBoltVTop ==========================
End Module
