' Draws an inclined beam's flange as a filled, outlined band running from a vertical cut at (xc,
' yc) along angle Alpha, in radians, for Length. A second band of width bF is drawn over it when a
' bottom flange exists. A sloped beam also gets a dash-dot axis and an angle dimension.
Option Strict Off
Option Explicit On

Imports System.Math
Partial Module ModuleConnections

    Public Sub DrawBeamIPBIPE23b(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, ByVal xc, ByVal yc, ByVal bP, ByVal tF, ByVal bF, ByVal Length, ByVal Alpha, ByVal DrawScale, ByVal cPlate)
        ' Only bP and bF set widths; the scaled tF is used solely as the bottom-flange test.
        bP = bP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale

        Dim PolyPoints(3) As Point
        Dim p1 As Point
        Dim p2 As Point
        Dim p3 As Point
        Dim p4 As Point
        Dim x1, y1, x2, y2, x3, y3, x4, y4 As Single

        'top flange
        x1 = CSng(xc)
        ' Half-height equals bP/(2·cos Alpha), since cos+sin·tan = 1/cos; at 60° it is bP rather
        ' than bP/2.
        y1 = CSng(yc - (bP / 2 * (Cos(Alpha) + Sin(Alpha) * Tan(Alpha))))
        p1 = New Point(CInt(x1), CInt(y1))

        x2 = CSng(xc)
        y2 = CSng(yc + (bP / 2 * (Cos(Alpha) + Sin(Alpha) * Tan(Alpha))))
        p2 = New Point(CInt(x2), CInt(y2))

        ' Screen y grows downward, so positive Alpha rises rightward; offsetting the axis end by
        ' ±bP/2 along (sin, cos) squares the far edge to the axis.
        x3 = CSng(xc + Length * Cos(Alpha) + bP / 2 * Sin(Alpha))
        y3 = CSng(yc - Length * Sin(Alpha) + bP / 2 * Cos(Alpha))
        p3 = New Point(CInt(x3), CInt(y3))

        x4 = CSng(xc + Length * Cos(Alpha) - bP / 2 * Sin(Alpha))
        y4 = CSng(yc - Length * Sin(Alpha) - bP / 2 * Cos(Alpha))
        p4 = New Point(CInt(x4), CInt(y4))

        PolyPoints(0) = p1
        PolyPoints(1) = p2
        PolyPoints(2) = p3
        PolyPoints(3) = p4
        ' Filling before outlining keeps the edges visible on top.
        ev.FillPolygon(Brush, PolyPoints)

        ev.drawline(Pen, x1, y1, x2, y2)
        ev.drawline(Pen, x2, y2, x3, y3)
        ev.drawline(Pen, x3, y3, x4, y4)
        ev.drawline(Pen, x4, y4, x1, y1)
        'bottom flange Rev4
        If tF > 0 And bF > 0 Then
            x1 = CSng(xc)
            y1 = CSng(yc - (bF / 2 * (Cos(Alpha) + Sin(Alpha) * Tan(Alpha))))
            p1 = New Point(CInt(x1), CInt(y1))

            x2 = CSng(xc)
            y2 = CSng(yc + (bF / 2 * (Cos(Alpha) + Sin(Alpha) * Tan(Alpha))))
            p2 = New Point(CInt(x2), CInt(y2))

            x3 = CSng(xc + Length * Cos(Alpha) + bF / 2 * Sin(Alpha))
            y3 = CSng(yc - Length * Sin(Alpha) + bF / 2 * Cos(Alpha))
            p3 = New Point(CInt(x3), CInt(y3))

            x4 = CSng(xc + Length * Cos(Alpha) - bF / 2 * Sin(Alpha))
            y4 = CSng(yc - Length * Sin(Alpha) - bF / 2 * Cos(Alpha))
            p4 = New Point(CInt(x4), CInt(y4))

            PolyPoints(0) = p1
            PolyPoints(1) = p2
            PolyPoints(2) = p3
            PolyPoints(3) = p4
            ev.FillPolygon(Brush, PolyPoints)

            ev.drawline(Pen, x1, y1, x2, y2)
            ev.drawline(Pen, x2, y2, x3, y3)
            ev.drawline(Pen, x3, y3, x4, y4)
            ev.drawline(Pen, x4, y4, x1, y1)
        End If
        If Alpha <> 0 Then
            x1 = CSng(xc)
            y1 = CSng(yc)
            x2 = CSng(xc + Length * Cos(Alpha))
            y2 = CSng(yc - Length * Sin(Alpha))
            ev.drawline(DoshDotPen04, x1, y1, x2, y2)
            ' The label shows Abs(BeamAlpha1), not Alpha itself.
            DimensionAngelH("", Str(Abs(BeamAlpha1)), "°", "Top", "Center", ev, InCrement, DrawScale, xc, yc, 100, 0, FormatH)
        End If
    End Sub

End Module
