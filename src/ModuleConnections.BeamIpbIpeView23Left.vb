' Draws one side view of a beam-to-beam connection onto the graphics object ev. It shows a beam
' segment from xc to xc + Length with a zig-zag break line at xc, and a plate of depth sP near the
' far end. The single method scales the section sizes and builds twenty corner points, then fills
' and outlines polygons with Brush, Pen or MainModule.DoshPen18 and finally draws horizontal web
' and flange lines that stop exactly on the break line. It reads Beam3l2, Beam3XGap, Space1Left
' and bBeam1 as shared values and writes lx, x15 to x20 and t2 back to shared variables, so those
' inputs must be set before the call.
Partial Module ModuleConnections

#Region "Beam To Beam"

    Public Sub DrawBeamIPBIPE23HL(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, ByVal xc, ByVal yc, ByVal bP, ByVal sP, ByVal tF, ByVal bF, ByVal tW, ByVal Length, ByVal K, ByVal Alpha, ByVal DrawScale)
        ' Krad sets the break line's size: the zig-zag runs from yc - 2*Krad to yc + 2*Krad, with
        ' corners Krad to either side of xc. Krad1 holds the same value and is tested for the
        ' lower half.
        Dim Krad As Single = K * DrawScale
        Dim Krad1 As Single = K * DrawScale
        ' Only the section sizes are scaled; xc, yc and Length are used as given, and tW is later
        ' added unscaled to the scaled sP/2.
        bP = bP * DrawScale
        sP = sP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        Dim l2 As Single = DrawScale * Beam3l2
        lx = DrawScale * (Beam3XGap + Space1Left)
        Dim P1, P2, P3, P4, P5, P6, P7, P8, P9, P10, P11, P12, P13, P14, P15, P16, P17, P18, P19, P20 As System.Drawing.Point
        Dim XcLength As Single = xc + Length
        Dim x9F, x10F, x11F, x12F, x13F, x1F, x2F, x3F, x4F, x5F, x6F, x7F, x8F, xStart, xEnd As Single
        Dim y1 As Single = yc - sP / 2
        ' x1F is the plate's inner edge; bBeam1 enters unscaled while the gap terms are scaled.
        x1F = XcLength - bBeam1 / 2 + lx
        Dim y9F, y10F, y11F, y12F, y13F As Single
        Dim y1F As Single = y1
        x2F = x1F
        Dim y2F As Single = yc + sP / 2
        x3F = XcLength
        Dim y3F As Single = y2F
        x4F = XcLength - l2
        Dim y4F As Single = y1F
        x5F = x4F
        Dim y5F As Single = yc - bP / 2
        x6F = xc
        Dim y6F As Single = y5F
        x7F = xc
        Dim y7F As Single = yc - 2 * Krad
        x8F = xc + Krad
        Dim y8F As Single = yc - Krad
        x9F = xc - Krad
        y9F = yc + Krad
        x10F = xc
        y10F = yc + 2 * Krad
        x11F = xc
        y11F = yc + bP / 2
        x12F = x5F
        y12F = y11F
        x13F = x4F
        y13F = yc + sP / 2
        ' P15 to P20 keep the unclamped XcLength - l2, so the vertical line and the later flange
        ' hidden lines still start there.
        x15 = XcLength - l2
        y15 = y5F
        x16 = x15
        y16 = y12F
        x17 = XcLength
        y17 = y5F
        x18 = XcLength
        y18 = y12F
        x19 = x1F
        y19 = y5F
        x20 = x1F
        y20 = y12F
        Dim yLine As Single

        ' If the l2 start lies right of the plate edge, the web-end points are pulled back to x1F.
        ' Then flrec3 collapses to zero width and flrec4 neither gets zero width nor reverses.
        If x4F > x1F Then
            x4F = x1F
            x5F = x1F
            x13F = x1F
            x12F = x1F
        End If
        P1 = New System.Drawing.Point(XcLength, y1)
        P2 = New System.Drawing.Point(x1F, y1F)
        P3 = New System.Drawing.Point(x2F, y2F)
        P4 = New System.Drawing.Point(x3F, y3F)
        P5 = New System.Drawing.Point(x4F, y4F)
        P6 = New System.Drawing.Point(x5F, y5F)
        P7 = New System.Drawing.Point(x6F, y6F)
        P8 = New System.Drawing.Point(x7F, y7F)
        P9 = New System.Drawing.Point(x8F, y8F)
        P10 = New System.Drawing.Point(x9F, y9F)
        P11 = New System.Drawing.Point(x10F, y10F)
        P12 = New System.Drawing.Point(x11F, y11F)
        P13 = New System.Drawing.Point(x12F, y12F)
        P14 = New System.Drawing.Point(x13F, y13F)
        P15 = New System.Drawing.Point(x15, y15)
        P16 = New System.Drawing.Point(x16, y16)
        P17 = New System.Drawing.Point(x17, y17)
        P18 = New System.Drawing.Point(x18, y18)
        P19 = New System.Drawing.Point(x19, y19)
        P20 = New System.Drawing.Point(x20, y20)

        ev.DrawLine(MainModule.DoshPen18, P15, P16)
        Dim flrec1() As Point = {P18, P13, P6, P17}
        ev.DrawPolygon(MainModule.DoshPen18, flrec1)
        ' Corners in order: top-left, down the break line through its two kinks, bottom-left, then
        ' back along the bottom edge to x12F.
        Dim frec1() As Point = {P6, P7, P8, P9, P10, P11, P12, P13}
        ev.FillPolygon(Brush, frec1)
        ev.DrawPolygon(Pen, frec1)
        Dim flrec2() As Point = {P1, P2, P3, P4}
        ev.DrawPolygon(MainModule.DoshPen18, flrec2)
        Dim flrec3() As Point = {P19, P6, P13, P20}
        ev.FillPolygon(Brush, flrec3)
        ev.DrawPolygon(Pen, flrec3)
        Dim flrec4() As Point = {P2, P5, P14, P3}
        ev.DrawPolygon(Pen, flrec4)

        ' Each line at yc ± t2 ends on the zig-zag. For t2 <= Krad it meets the long diagonal at
        ' xc ± t2; up to 2*Krad it meets the end segment at xc ± (2*Krad - t2); beyond that it
        ' ends at xc. E.g. Krad = 10 and t2 = 15 give xc + 5 above the centre and xc - 5 below.
        t2 = sP / 2
        yLine = yc - t2
        If t2 <= Krad Then
            xStart = x4F
            xEnd = x6F + sP / 2
        ElseIf t2 >= 2 * Krad Then
            xStart = x4F
            xEnd = x6F
        Else
            xStart = x4F
            xEnd = x6F + (2 * Krad - t2)
        End If
        ev.DrawLine(MainModule.DoshPen18, xStart, yLine, xEnd, yLine)
        yLine = yc + t2
        If t2 <= Krad1 Then
            xStart = x4F
            xEnd = x6F - sP / 2
        ElseIf t2 >= 2 * Krad1 Then
            xStart = x4F
            xEnd = x6F
        Else
            xStart = x4F
            xEnd = x6F - (2 * Krad - t2)
        End If
        ev.DrawLine(MainModule.DoshPen18, xStart, yLine, xEnd, yLine)

        ' A positive tW adds a line tW below the lower plate edge, split into a hidden part over
        ' the plate and a Pen part from x1F to x4F.
        If tW > 0 Then
            t2 = sP / 2 + tW
            yLine = yc + t2
            If t2 <= Krad1 Then
                xStart = x4F
                xEnd = x6F - t2
            ElseIf t2 >= 2 * Krad1 Then
                xStart = x4F
                xEnd = x6F
            Else
                xStart = x4F
                xEnd = x6F - (2 * Krad - t2)
            End If
            ev.DrawLine(MainModule.DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x3F
            xEnd = x2F
            ev.DrawLine(MainModule.DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x1F
            xEnd = x4F
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        End If
        ' Here t2 is negative, so the line lies above centre; tests use Math.Abs, and x6F - t2
        ' lands right of xc just like the top-half case.
        If tW < 0 Then
            t2 = -sP / 2 + tW
            yLine = yc + t2
            If Math.Abs(t2) <= Krad1 Then
                xStart = x4F
                xEnd = x6F - t2
            ElseIf Math.Abs(t2) >= 2 * Krad1 Then
                xStart = x4F
                xEnd = x6F
            Else
                xStart = x4F
                xEnd = x6F + (2 * Krad + t2)
            End If
            ev.DrawLine(MainModule.DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x3F
            xEnd = x2F
            ev.DrawLine(MainModule.DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x1F
            xEnd = x4F
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        End If
        'FLANGE TOP
        If tF > 0 And bF > 0 Then
            t2 = bF / 2
            yLine = yc - t2
            If t2 <= Krad Then
                xStart = x4F
                xEnd = x6F + t2
            ElseIf t2 >= 2 * Krad Then
                xStart = x4F
                xEnd = x6F
            Else
                xStart = x4F
                xEnd = x6F + (2 * Krad - t2)
            End If
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
            yLine = yc + t2
            If t2 <= Krad1 Then
                xStart = x4F
                xEnd = x6F - t2
            ElseIf t2 >= 2 * Krad1 Then
                xStart = x4F
                xEnd = x6F
            Else
                xStart = x4F
                xEnd = x6F - (2 * Krad - t2)
            End If
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
            ' x15 equals x5F unless the clamp moved x5F to x1F, so these hidden lines only have
            ' length in that case, covering the span cut off.
            yLine = yc - t2
            xStart = x15
            xEnd = x5F
            ev.DrawLine(MainModule.DoshPen18, xStart, yLine, xEnd, yLine)
            yLine = yc + t2
            xStart = x16
            xEnd = x12F
            ev.DrawLine(MainModule.DoshPen18, xStart, yLine, xEnd, yLine)
        End If
    End Sub
#End Region

End Module
