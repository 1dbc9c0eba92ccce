' Draws a horizontal box section centred on (xc, yc) at scale DrawScale: a middle plate hW long
' and tWm thick, a tW-thick plate near the top and bottom, and side plates tF thick and bF tall
' outside the hW span. Each plate is filled with Brush and then outlined with Pen on ev, and
' Welding_1 is called at plate ends.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module ModuleBasePlate
	
	' Needs to be called by Draw I-Section. Just draws box.
	Public Sub DrawBox23H(ByVal ev As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal tF As Object, ByVal bF As Object, ByVal hW As Object, ByVal tW As Object, ByVal tWm As Object, ByVal DrawScale As Object, ByVal Weld As Object)
		
		
		Dim x1 As Single
		Dim y1 As Single
		Dim tFm As Single
		Dim tFs As Single
		
		tFm = tF / 2
		tFs = tF / 6
		
		' Web
		x1 = xc - DrawScale * (hW / 2)
		' x1, y1 is the web's top-left corner; hW=10, tWm=2, DrawScale=2 at (0,0) gives (-10,-2)
		' and a 20 by 4 rectangle.
		y1 = yc - DrawScale * (tWm / 2)
		' Welding_1 is called at each web corner with codes 1 to 4 before the fill.
		Welding_1(ev, Pen, x1 + DrawScale * hW, y1 + DrawScale * tWm, tWm, DrawScale, 1, tWm / 2)
		Welding_1(ev, Pen, x1, y1 + DrawScale * tWm, tWm, DrawScale, 2, tWm / 2)
		Welding_1(ev, Pen, x1 + DrawScale * hW, y1, tWm, DrawScale, 3, tWm / 2)
		Welding_1(ev, Pen, x1, y1, tWm, DrawScale, 4, tWm / 2)
		
		ev.fillRectangle(Brush, x1, y1, DrawScale * hW, DrawScale * tWm)
		ev.DrawRectangle(Pen, x1, y1, DrawScale * hW, DrawScale * tWm)
		
		' Flanges
		x1 = xc - DrawScale * hW / 2
		' The top plate sits tW/2 inside the sides' top edge: with bF=8, tW=1, DrawScale=2, yc=0
		' it spans -7 to -5 while the sides start at -8.
		y1 = yc - DrawScale * (bF / 2 - tW / 2)
		ev.fillRectangle(Brush, x1, y1, DrawScale * hW, DrawScale * tW)
		
		Welding_1(ev, Pen, x1, y1, tW, DrawScale, 2, tW)
		
		x1 = xc + DrawScale * hW / 2
		y1 = yc - DrawScale * (bF / 2 - tW / 2)
		Welding_1(ev, Pen, x1, y1, tW, DrawScale, 1, tW)
		
		x1 = xc - DrawScale * hW / 2
		y1 = yc - DrawScale * (bF / 2 - tW / 2)
		ev.DrawRectangle(Pen, x1, y1, DrawScale * hW, DrawScale * tW)
		
		y1 = yc + DrawScale * (bF / 2 - 3 * tW / 2)
		ev.fillRectangle(Brush, x1, y1, DrawScale * hW, DrawScale * tW)
		
		x1 = xc - DrawScale * (hW / 2)
		y1 = yc + DrawScale * (bF / 2 - tW / 2)
		' These weld marks use the bottom plate's lower edge, not its rectangle's y1.
		Welding_1(ev, Pen, x1, y1, tW, DrawScale, 4, tW)
		
		x1 = xc + DrawScale * (hW / 2)
		Welding_1(ev, Pen, x1, y1, tW, DrawScale, 3, tW)
		
		x1 = xc - DrawScale * hW / 2
		y1 = yc + DrawScale * (bF / 2 - 3 * tW / 2)
		ev.DrawRectangle(Pen, x1, y1, DrawScale * hW, DrawScale * tW)
		
		' Left side
		x1 = xc - DrawScale * (hW / 2 + tF)
		' Side plates are drawn last, so their outlines lie over the plate ends at xc ±
		' DrawScale*hW/2.
		y1 = yc - DrawScale * bF / 2
		ev.fillRectangle(Brush, x1, y1, DrawScale * tF, DrawScale * bF)
		ev.DrawRectangle(Pen, x1, y1, DrawScale * tF, DrawScale * bF)
		
		' Right side
		x1 = xc + DrawScale * hW / 2
		ev.fillRectangle(Brush, x1, y1, DrawScale * tF, DrawScale * bF)
		ev.DrawRectangle(Pen, x1, y1, DrawScale * tF, DrawScale * bF)
		
	End Sub
	
End Module
