' Draws two pieces of a connection detail with GDI+: a vertical hidden line set half a plate
' thickness from a point, and an eight-corner plate outline whose width changes from b1 to b2,
' with optional dimensions. DrawPlate4030 stores its corners in the module-level x/y fields and
' then reads them back to place its dimension lines.
Option Strict Off
Option Explicit On

Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing



Partial Module ModuleConnections

    ''' <summary>
    ''' DrawPlate4030 overwrites these fields on every call. Parameters named Cut, X and Y below
    ''' hide them, because Visual Basic names ignore case.
    ''' </summary>
    Public Cut, x, x2, x3, x4, x5,
        x6, x7, x8, y, y2, y3, y4, y5,
        y6, y7, y8 As Single

    ' Angle section row that MainModule.LData fills (size a1L, thickness s1L).
    Public a1L, s1L As Single

    Sub DrawHidnLineV(ByVal Grp, ByVal X, ByVal Y, ByVal Pen, ByVal DrawScale,
                      ByVal L1, ByVal tPlate, ByVal Cut, ByVal LeftRight)
        Dim xLeft, xRight, yStart, yEnd As Single
        If LeftRight = ("Left") Then
            ' The start offset compares half the thickness h with Cut. With tPlate 10 (h 5), Cut 6
            ' gives an offset of 5, Cut 4 gives 2*4-5 = 3, and Cut 2 gives 0.
            If tPlate / 2 <= Cut Then
                yStart = Y + DrawScale * tPlate / 2
            ElseIf tPlate / 2 <= 2 * Cut Then
                yStart = Y + DrawScale * (2 * Cut - tPlate / 2)
            Else
                yStart = Y
            End If
            ' The line always runs L1 units downward from yStart, on both sides.
            yEnd = yStart + DrawScale * L1
            xLeft = X - DrawScale * tPlate / 2
            Grp.DrawLine(Pen, xLeft, yStart, xLeft, yEnd)
            '----------------------------------
        End If

        ' This mirrors the Left case: offsets are subtracted from Y and x moves right. Any other
        ' LeftRight value draws nothing.
        If LeftRight = ("Right") Then
            If tPlate / 2 <= Cut Then
                yStart = Y - DrawScale * tPlate / 2
            ElseIf tPlate / 2 <= 2 * Cut Then
                yStart = Y - DrawScale * (2 * Cut - tPlate / 2)
            Else
                yStart = Y
            End If
            yEnd = yStart + DrawScale * L1
            xRight = X + DrawScale * tPlate / 2
            Grp.DrawLine(Pen, xRight, yStart, xRight, yEnd)
        End If
    End Sub

    '--------------------------------------------------------------
    Sub DrawPlate4030(ByVal ev, ByVal Pen, ByVal DrawScale, ByVal Brush,
                      ByVal Xc, ByVal Yc, ByVal b1, ByVal b2, ByVal l1,
                      ByVal l2, ByVal l3, ByVal t, ByVal Dimension)

        If t > 0 Then

            x1 = Xc
            y1 = Yc + DrawScale * b1 / 2
            ' Point takes integers, so under Option Strict Off each Single coordinate is rounded
            ' to a whole pixel.
            Dim p1 As New Point(x1, y1)

            x2 = Xc + DrawScale * l1
            y2 = Yc + DrawScale * b1 / 2
            Dim p2 As New Point(x2, y2)

            x3 = Xc + DrawScale * (l1 + l2)
            y3 = Yc + DrawScale * b2 / 2
            Dim p3 As New Point(x3, y3)

            x4 = Xc + DrawScale * (l1 + l2 + l3)
            y4 = Yc + DrawScale * b2 / 2
            Dim p4 As New Point(x4, y4)

            x5 = Xc + DrawScale * (l1 + l2 + l3)
            y5 = Yc - DrawScale * b2 / 2

            Dim p5 As New Point(x5, y5)

            x6 = Xc + DrawScale * (l1 + l2)
            y6 = Yc - DrawScale * b2 / 2
            Dim p6 As New Point(x6, y6)

            x7 = Xc + DrawScale * l1
            y7 = Yc - DrawScale * b1 / 2
            Dim p7 As New Point(x7, y7)

            x8 = Xc
            y8 = Yc - DrawScale * b1 / 2
            Dim p8 As New Point(x8, y8)

            ' The corners run out along one long edge and back along the other. This gives width
            ' b1 over l1, a taper over l2, and width b2 over l3.
            Dim curvePoints As Point() = {p1, p2, p3, p4, p5, p6, p7, p8}

            ' The fill comes first so that the outline drawn after it stays visible.
            ev.FillPolygon(Brush, curvePoints)
            ev.DrawPolygon(Pen, curvePoints)

            '----------------------------------------------------------------
            If Dimension = "Yes" Then
                FontScale = 15 * DrawScale
                InCrement = 30 * DrawScale

                ' Horizontal dimensions use the smaller y of the two end corners. With b1 100 and
                ' b2 60, y8 = Yc-50*DrawScale is smaller.
                If y5 >= y8 Then
                    y = y8
                Else
                    y = y5
                End If
                DimensionH("", Str(l1), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, x8, y, x7, y, FormatH)
                'L1
                DimensionH("", Str(l2), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, x7, y, x6, y, FormatH)
                'L2
                DimensionH("", Str(l3), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, x6, y, x5, y, FormatH)
                'L3
                DimensionV("", Str(b1), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, x8, y8, x1, y1, FormatV)
                'B1
                x = x5 + 2 * InCrement
                ' B2 is dimensioned two increments to the right of the plate's far end, clear of
                ' the outline.
                DimensionV("", Str(b2), "", "Right", "Center", FontScale, ev, InCrement, DrawScale, x, y5, x, y4, FormatV)
                'B2

            End If
            '----------------------------------------------------------------

        End If

    End Sub


End Module
