' Draws the left girder of a bolted connection at centre (xC, yC), scaled by DrawScale: a filled
' rectangle, three nested outlines at the right end, and, when BankData(15) is 1, a grid of bolts
' with optional dimension chains. Bolt positions come from module-level values (nBoltX1, nBoltY1,
' dXleft1, dXright1, dYtop1, dYbottom1, BoltDiameter) and are stored in XX/YY, which the dimension
' pass then reads. The dimension pass also writes the shared fields xj and FontSize.
Imports System.Drawing.Graphics
Imports System.Drawing
Imports System.Drawing.Text.TextRenderingHint
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Math

Partial Module ModuleConnections
    ''' <summary>
    ''' Shared end x coordinate passed to DimensionH and overwritten on each call here.
    ''' </summary>
    Public xj As Single
    ''' <summary>
    ''' Set to 10 / Scale so text keeps one on-screen size at any zoom.
    ''' </summary>
    Public FontSize As Single
    Sub DrawLCenterV13Left2(ev, DrawPlatForm, DrawScale, Scale, xC, yC, Pen, Brush,
       aL, sL, r1, r2, e1, dist, Dimension)
        ' The parameters are reassigned in place, so lengths are scaled only inside this method.
        aL = DrawScale * aL : sL = DrawScale * sL
        r1 = DrawScale * r1 : r2 = DrawScale * r2 : e1 = DrawScale * e1
        dist = DrawScale * dist
        y = yC - dist / 2   ' upper side of the U-shape
        ' Draw left girder
        x = xC - aL
        ev.fillRectangle(Brush, x, y, aL, dist)
        ev.DrawRectangle(Pen, x, y, aL, dist)
        ' The outlines at sL, 1.15·sL and 1.55·sL all end at xC.
        ev.DrawRectangle(Pen, xC - sL, y, sL, dist)
        Dim sL2 As Single
        sL2 = 1.15 * sL
        ev.DrawRectangle(Pen, xC - sL2, y, sL2, dist)
        sL2 = 1.55 * sL
        ev.DrawRectangle(Pen, xC - sL2, y, sL2, dist)
        ' Compute coordinates of each bolt
        Dim XX(50, 50) As Single   ' x coordinate of the left edge of a bolt
        Dim YY(50, 50) As Single   ' y coordinate of the top edge of a bolt
        Dim x1 As Single, y1 As Single
        If BankData(15) = 1 Then
            ' With aL = 200, dXleft1 = dXright1 = 30 and three bolts, stepX = (200 − 60) / 2 = 70.
            stepX = (aL - (dXleft1 + dXright1)) / (nBoltX1 - 1)
            stepY = (dist - (dYtop1 + dYbottom1)) / (nBoltY1 - 1)
            For i = 1 To nBoltX1
                ' Subtracting half the diameter turns the bolt centre into the top-left corner
                ' that FillEllipse expects.
                x1 = xC - aL + dXright1 + (i - 1) * stepX - BoltDiameter / 2
                For j = 1 To nBoltY1
                    y1 = yC - dist / 2 + dYtop1 + (j - 1) * stepY - BoltDiameter / 2
                    XX(i, j) = x1
                    YY(i, j) = y1
                Next j
            Next i
            For i = 1 To nBoltX1
                For j = 1 To nBoltY1
                    ev.FillEllipse(Brush02, XX(i, j), YY(i, j), BoltDiameter, BoltDiameter)
                    ev.DrawEllipse(Pen08, XX(i, j), YY(i, j), BoltDiameter, BoltDiameter)
                Next j
            Next i
        End If
        ' Dimension
        If Dimension = "Yes" And BankData(15) = 1 Then
            ' Offsets are divided by Scale so the dimension lines stay at fixed screen distances.
            InCrement = 18 / Scale
            FontSize = 10 / Scale
            y1 = yC - dist / 2
            x1 = xC - dXleft1
            xj = xC
            DimensionH("", Str(VB.Format(dXleft1, "#")), "", "Top", "Center", FontSize, ev, InCrement, DrawScale, x1, y1, xj, y1, FormatH)
            For k = 2 To nBoltX1
                ' Centres of adjacent bolts in the first row set the chained spacings.
                x1 = XX(k - 1, 1) + BoltDiameter / 2
                xj = XX(k, 1) + BoltDiameter / 2
                dx = xj - x1
                DimensionH("", Str(VB.Format(dx, "#")), "", "Top", "Center", FontSize, ev, InCrement, DrawScale, x1, y1, xj, y1, FormatH)
            Next k
            x1 = xC - aL
            xj = xC - aL + dXright1
            DimensionH("", Str(VB.Format(dXright1, "#")), "", "Top", "Center", FontSize, ev, InCrement, DrawScale, x1, y1, xj, y1, FormatH)
            x1 = xC - aL
            y1 = yC - dist / 2
            yj = y1 + dYtop1
            ' Vertical chains run along the girder's left edge, x = xC − aL.
            DimensionV("", Str(VB.Format(dYtop1, "#")), "", "Left", "Center", FontSize, ev, InCrement, DrawScale, x1, y1, x1, yj, FormatV)
            For k = 2 To nBoltY1
                y1 = YY(1, k - 1) + BoltDiameter / 2
                yj = YY(1, k) + BoltDiameter / 2
                dy = yj - y1
                DimensionV("", Str(VB.Format(dy, "#")), "", "Left", "Center", FontSize, ev, InCrement, DrawScale, x1, y1, x1, yj, FormatV)
            Next k
            yj = yC + dist / 2
            y1 = yj - dYbottom1
            DimensionV("", Str(VB.Format(dYbottom1, "#")), "", "Left", "Center", FontSize, ev, InCrement, DrawScale, x1, y1, x1, yj, FormatV)
            ' The overall height is drawn two increments to the right of xC.
            x1 = xC + 2 * InCrement
            yj = yC + dist / 2
            y1 = yC - dist / 2
            DimensionV("", Str(VB.Format(dist, "#")), "", "Right", "Center", FontSize, ev, InCrement, DrawScale, x1, y1, x1, yj, FormatV)
        End If
    End Sub

End Module
