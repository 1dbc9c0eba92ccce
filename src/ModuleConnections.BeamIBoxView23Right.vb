' Draws a scaled view of a beam end to the right of a column centre (xc, yc) onto the graphics
' object passed as ev. Section sizes and the break radius are multiplied by DrawScale and combined
' with values declared outside this method to give twenty corner points. These points form a
' dashed outline near the column, a filled band of width bP ending in a zigzag break at x7, and a
' rectangle of depth sP from x2 to x5. Dashed lines along the depth edges stop where they meet the
' zigzag.
Option Explicit On
Partial Module ModuleConnections
    Public Sub DrawBeamIBox23HR(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal sP As Object, ByVal tW As Object, ByVal Length As Object, ByVal K As Object, ByVal Alpha As Object, ByVal DrawScale As Object)
        ' The zigzag runs from yc - 2*Krad to yc + 2*Krad and swings Krad to either side of x7.
        Dim Krad As Single = K * DrawScale, Krad1 As Single = K * DrawScale

        ' Reassigning these ByVal parameters scales them for the rest of the method only; xc, yc
        ' and Length are used as given.
        bP = bP * DrawScale
        sP = sP * DrawScale
        tW = tW * DrawScale

        Dim l1 As Single = DrawScale * Beam2l1
        ' -------------------------------------------------------------------------------
        lx = DrawScale * (Beam2XGap + Space1Right)
        ' -------------------------------------------------------------------------------

        ' xc = x coordinate of column center
        ' yc = y coordinate of column center
        ' bP = flange width of platform
        ' sP = depth of platform
        Dim x1 As Single = xc
        Dim y1 As Single
        Dim x2 As Single
        Dim y2 As Single
        Dim x3 As Single
        Dim y3 As Single
        Dim x4 As Single
        Dim y4 As Single
        Dim x5 As Single
        Dim y5 As Single
        Dim x6 As Single
        Dim y6 As Single
        Dim x7 As Single
        Dim y7 As Single
        Dim x8 As Single
        Dim y8 As Single
        Dim x9 As Single
        Dim y9 As Single
        Dim x10 As Single
        Dim y10 As Single
        Dim x11 As Single
        Dim y11 As Single
        Dim x12 As Single
        Dim y12 As Single
        Dim x13 As Single
        Dim y13 As Single
        Dim x14 As Single
        Dim y14 As Single
        Dim xStart As Single
        Dim xEnd As Single
        Dim yLine As Single

        ' Set Points
        y1 = yc - sP / 2

        ' The depth rectangle starts half of bBeam1 right of the centre, pulled back by the scaled
        ' gap lx.
        x2 = (xc + bBeam1 / 2) - lx
        y2 = y1

        x3 = x2
        y3 = yc + sP / 2
        x4 = x1
        y4 = y3

        x5 = xc + l1
        y5 = y2

        x6 = x5
        y6 = yc - bP / 2

        x7 = xc + Length
        y7 = y6

        x8 = x7
        y8 = yc - 2 * Krad

        ' The break path runs (x7, yc-2K), (x7+K, yc-K), (x7-K, yc+K), (x7, yc+2K), with K = Krad.
        x9 = x8 + Krad
        y9 = yc - Krad

        x10 = x8 - Krad
        y10 = yc + Krad

        x11 = x8
        y11 = yc + 2 * Krad

        x12 = x8
        y12 = yc + bP / 2

        x13 = x6
        y13 = y12
        x14 = x6
        y14 = yc + sP / 2

        ' x15 keeps xc + l1 even when the clamp below moves x5, so the P15-P16 line stays at the
        ' unclamped position.
        x15 = xc + l1
        y15 = y6
        x16 = x15
        y16 = y13
        x17 = xc
        y17 = y6
        x18 = xc
        y18 = y13
        x19 = x2
        y19 = y6
        x20 = x3
        y20 = y13

        ' If l1 falls short of x2, the band's left edge moves to x2, so Pnts3 has zero width.
        If x5 < x2 Then
            x5 = x2
            x6 = x2
            x14 = x2
            x13 = x2
        End If

        ' BEAM NO. 2 NEAR COLUMN
        Dim P1 As New Point(x1, y1)
        Dim P2 As New Point(x2, y2)
        Dim P3 As New Point(x3, y3)
        Dim P4 As New Point(x4, y4)
        Dim P5 As New Point(x5, y5)
        Dim P6 As New Point(x6, y6)
        Dim P7 As New Point(x7, y7)
        Dim P8 As New Point(x8, y8)
        Dim P9 As New Point(x9, y9)
        Dim P10 As New Point(x10, y10)
        Dim P11 As New Point(x11, y11)
        Dim P12 As New Point(x12, y12)
        Dim P13 As New Point(x13, y13)
        Dim P14 As New Point(x14, y14)
        Dim P15 As New Point(x15, y15)
        Dim P16 As New Point(x16, y16)
        Dim P17 As New Point(x17, y17)
        Dim P18 As New Point(x18, y18)
        Dim P19 As New Point(x19, y19)
        Dim P20 As New Point(x20, y20)

        ' for steel drawing
        ev.DrawLine(DoshPen18, P15, P16)
        Dim Pnts() As Point = {P18, P13, P6, P17}
        ev.DrawPolygon(DoshPen18, Pnts)

        ' Fill comes before outline so the Pen edge stays visible.
        Dim Pnts1() As Point = {P6, P7, P8, P9, P10, P11, P12, P13}
        ev.FillPolygon(Brush, Pnts1)
        ev.DrawPolygon(Pen, Pnts1)

        Dim Pnts2() As Point = {P1, P2, P3, P4}
        ev.DrawPolygon(DoshPen18, Pnts2)

        Dim Pnts3() As Point = {P19, P6, P13, P20}
        ev.FillPolygon(Brush, Pnts3)
        ev.DrawPolygon(Pen, Pnts3)

        Dim Pnts4() As Point = {P2, P5, P14, P3}
        ev.DrawPolygon(Pen, Pnts4)

        ' The lines at yc ± t2 are cut where they meet the zigzag. If t2 >= 2K they stop at x7. If
        ' t2 is between K and 2K they meet an outer slant. Below K they meet the middle diagonal.
        t2 = sP / 2
        yLine = yc - t2
        ' For example, with Krad = 10 and sP = 30, t2 = 15 is the middle case, so the top line
        ' ends at x7 + 5 and the bottom line at x7 - 5.
        If t2 <= Krad Then
            xStart = x5 : xEnd = x7 + sP / 2
        ElseIf t2 >= 2 * Krad Then
            xStart = x5 : xEnd = x7
        Else
            xStart = x5 : xEnd = x7 + (2 * Krad - t2)
        End If
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        ' Below yc the zigzag leans left of x7, so the offsets are subtracted; Krad1 equals Krad.
        yLine = yc + t2
        If t2 <= Krad1 Then
            xStart = x5 : xEnd = x7 - sP / 2
        ElseIf t2 >= 2 * Krad1 Then
            xStart = x5 : xEnd = x7
        Else
            xStart = x5 : xEnd = x7 - (2 * Krad - t2)
        End If
        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        ' BEAM NO. 2 FAR PLATFORM EDGE
        If tW > 0 Then
            ' These lines sit tW inside each band edge: dashed beyond x5 and before x2, solid
            ' between. A tW of zero or less draws none of them.
            yLine = yc - bP / 2 + tW
            xStart = x5 : xEnd = x7
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x4 : xEnd = x3
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x2 : xEnd = x5
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

            yLine = yc + bP / 2 - tW
            xStart = x5 : xEnd = x7
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x4 : xEnd = x3
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x2 : xEnd = x5
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        End If

    End Sub

End Module
