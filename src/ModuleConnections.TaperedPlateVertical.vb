' Draws a tapered plate as a filled and outlined eight-point polygon that is symmetric about Xc,
' with its top edge at Yc. When Dimension is "Yes", it also labels both widths and the three
' segment heights. Model sizes are multiplied by DrawScale, and the dimension lines are drawn by
' DimensionH and DimensionV.
Imports System.Math
Partial Module ModuleConnections


    Sub DrawPlate4031(ByVal ev, ByVal Pen, ByVal DrawScale, ByVal Brush, ByVal Xc, ByVal Yc, ByVal b1, ByVal b2, ByVal l1, ByVal l2, ByVal l3, ByVal t, ByVal Dimension)

        ' Nothing is drawn when the thickness t is zero or negative.
        If t > 0 Then

            ' The points run down the right side, across the bottom and up the left side. The
            ' plate is b1 wide over l1, tapers over l2, and is b2 wide over l3. For example,
            ' b1=100, b2=60 and DrawScale=1 give x1=Xc+50 and x3=Xc+30.
            y1 = Yc
            x1 = Xc + DrawScale * b1 / 2
            Dim P1 As New Point(x1, y1)
            y2 = Yc + DrawScale * l1
            x2 = Xc + DrawScale * b1 / 2
            Dim P2 As New Point(x2, y2)
            y3 = Yc + DrawScale * (l1 + l2)
            x3 = Xc + DrawScale * b2 / 2
            Dim P3 As New Point(x3, y3)
            y4 = Yc + DrawScale * (l1 + l2 + l3)
            x4 = Xc + DrawScale * b2 / 2
            Dim P4 As New Point(x4, y4)
            y5 = Yc + DrawScale * (l1 + l2 + l3)
            x5 = Xc - DrawScale * b2 / 2
            Dim P5 As New Point(x5, y5)
            y6 = Yc + DrawScale * (l1 + l2)
            x6 = Xc - DrawScale * b2 / 2
            Dim P6 As New Point(x6, y6)
            y7 = Yc + DrawScale * l1
            x7 = Xc - DrawScale * b1 / 2
            Dim P7 As New Point(x7, y7)
            y8 = Yc
            x8 = Xc - DrawScale * b1 / 2
            Dim P8 As New Point(x8, y8)

            Dim points(7) As Point
            points(0) = P1
            points(1) = P2
            points(2) = P3
            points(3) = P4
            points(4) = P5
            points(5) = P6
            points(6) = P7
            points(7) = P8
            ev.FillPolygon(Brush, points)
            ev.DrawPolygon(Pen, points)

            If Dimension = "Yes" Then


                FontScale = 15 * DrawScale
                InCrement = 30 * DrawScale
                ' The bottom width dimension is placed two increments below the plate's bottom
                ' edge.
                y = y5 + 2 * InCrement

                DimensionH("", Str(b1), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, x8, y8, x1, y1, FormatH)
                DimensionH("", Str(b2), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, x5, y, x4, y, FormatH)
                ' The smaller x is the leftmost edge, so the vertical dimensions clear the plate
                ' whether it widens or narrows downward.
                If x5 >= x8 Then
                    x = x8
                Else
                    x = x5
                End If
                ' The three vertical dimensions are stacked end to end, covering l1, l2 and l3 in
                ' turn.
                DimensionV("", Str(l1), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, x, y8, x, y7, FormatV)
                DimensionV("", Str(l2), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, x, y7, x, y6, FormatV)
                DimensionV("", Str(l3), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, x, y6, x, y5, FormatV)

            End If


        End If


    End Sub

End Module
