' Draws an inclined beam plate of width bP as a filled, outlined quadrilateral that starts at (xc,
' yc) and runs Length along angle Alpha, with its start edge vertical and its far edge square to
' the axis. Widths are multiplied by DrawScale first. A nonzero Alpha adds a dash-dot centerline
' and an angle dimension.
Partial Module ModuleConnections

    Public Sub DrawBeamIBox23b(ByVal ev As Object,
                               ByVal DrawPlatForm As Object,
                               ByVal Pen As Object,
                               ByVal Brush As Object,
                               ByVal xc As Object,
                               ByVal yc As Object,
                               ByVal bP As Object,
                               ByVal tF As Object,
                               ByVal bF As Object,
                               ByVal Length As Object,
                               ByVal Alpha As Object,
                               ByVal DrawScale As Object,
                               ByVal cPlate As Object)

        Dim Ax1 As Single
        Dim Ay1 As Single
        Dim Ax2 As Single
        Dim Ay2 As Single
        Dim Ax3 As Single
        Dim Ay3 As Single
        Dim Ax4 As Single
        Dim Ay4 As Single
        Dim P1 As Point
        Dim P2 As Point
        Dim P3 As Point
        Dim P4 As Point

        Dim Points(3) As Point

        ' The parameters are ByVal, so scaling here leaves the caller's values unchanged.
        bP *= DrawScale
        bF *= DrawScale
        tF *= DrawScale

        Ax1 = CSng(xc)
        ' The factor equals 1/cos(Alpha), which stretches the vertical start edge so the band
        ' keeps a perpendicular width of bP. For example, Alpha = π/3 and bP = 10 give 5 × (0.5 +
        ' 1.5) = 10 on each side.
        Ay1 = CSng(yc - ((bP / 2) * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))))
        P1 = New Point(CInt(Ax1), CInt(Ay1))
        Ax2 = CSng(xc)
        Ay2 = CSng(yc + ((bP / 2) * (Math.Cos(Alpha) + Math.Sin(Alpha) * Math.Tan(Alpha))))
        P2 = New Point(CInt(Ax2), CInt(Ay2))
        ' The Length term is subtracted in y because screen y grows downward, so a positive Alpha
        ' rises.
        Ax3 = CSng(xc + Length * Math.Cos(Alpha) + (bP / 2) * Math.Sin(Alpha))
        Ay3 = CSng(yc - Length * Math.Sin(Alpha) + (bP / 2) * Math.Cos(Alpha))
        P3 = New Point(CInt(Ax3), CInt(Ay3))
        Ax4 = CSng(xc + Length * Math.Cos(Alpha) - (bP / 2) * Math.Sin(Alpha))
        Ay4 = CSng(yc - Length * Math.Sin(Alpha) - (bP / 2) * Math.Cos(Alpha))
        P4 = New Point(CInt(Ax4), CInt(Ay4))

        ' The order P1, P2, P3, P4 walks the perimeter, so the polygon does not cross itself.
        Points(0) = P1
        Points(1) = P2

        Points(2) = P3
        Points(3) = P4
        ev.FillPolygon(Brush, Points)

        ev.drawline(Pen, Ax1, Ay1, Ax2, Ay2)
        ev.drawline(Pen, Ax2, Ay2, Ax3, Ay3)
        ev.drawline(Pen, Ax3, Ay3, Ax4, Ay4)
        ev.drawline(Pen, Ax4, Ay4, Ax1, Ay1)
        ' A zero angle skips the centerline and the dimension.
        If Alpha <> 0 Then

            Ax1 = CSng(xc)
            Ay1 = CSng(yc)
            Ax2 = CSng(xc + Length * Math.Cos(Alpha))
            Ay2 = CSng(yc - Length * Math.Sin(Alpha))
            ev.drawline(DoshDotPen04, Ax1, Ay1, Ax2, Ay2)

            DimensionAngelH("", Str(Math.Abs(BeamAlpha1)), "°", "Top", "Center",
                            ev, InCrement, DrawScale, xc, yc, 100, 0, FormatH)
        End If
    End Sub

End Module
