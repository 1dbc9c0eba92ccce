' Draws a horizontal box-section member as one filled 20-point outline, then adds thickness lines,
' a type label and optional notch dimensions. The corners can be notched and the ends can show
' zigzag break marks. Mode picks which module-level Beam2/Beam3 notch sizes and which end cuts
' apply. All later steps reuse the module-level coordinates x1..x20, which are computed once from
' xc, yc, DrawScale and Length. Option Strict Off lets the Object parameters be used late-bound,
' so ev must provide FillPolygon, DrawPolygon, Drawline and DrawString.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Module ModuleConnections
    ''' <summary>
    ''' xc,yc is the left end on the member's centreline; hP is the full height, tP the wall
    ''' thickness and Length the span, all scaled by DrawScale.
    ''' </summary>
    Public Sub DrawBox12h(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal DrawScale As Object, ByVal Scale As Object, ByVal xc As Object, ByVal yc As Object, ByVal pen As Object, ByVal Brush As Object, ByVal hP As Object, ByVal tP As Object, ByVal Length As Object, ByVal Mode As Object, ByVal BType As Object, ByVal Dimension As Object)
        ' ----- Variables Dimensiones y coordenadas
        Dim l1, h1, l2, h2, l3, h3, l4, h4, cutLeft, cutRight As Single

        ' Right mode notches the top-left (l1,h1) and bottom-left (l4,h4) corners and puts the
        ' break mark on the right end.
        If Mode = "Right" Then
            l1 = Beam2l1 : h1 = Beam2h1
            l2 = 0 : h2 = 0
            l3 = 0 : h3 = 0
            l4 = Beam2l4 : h4 = Beam2h4
            cutLeft = 0 : cutRight = Cut
        End If

        If Mode = "Left" Then
            l1 = 0 : h1 = 0
            l2 = Beam3l2 : h2 = Beam3h2
            l3 = Beam3l3 : h3 = Beam3h3
            l4 = 0 : h4 = 0
            cutLeft = Cut : cutRight = 0
        End If

        If Mode = "LeftRight" Then
            l1 = Beam2l1 : h1 = Beam2h1
            l2 = Beam3l2 : h2 = Beam3h2
            l3 = Beam3l3 : h3 = Beam3h3
            l4 = Beam2l4 : h4 = Beam2h4
            cutLeft = Cut : cutRight = Cut
        End If

        If Mode = "None" Then
            l1 = 0 : h1 = 0
            l2 = 0 : h2 = 0
            l3 = 0 : h3 = 0
            l4 = 0 : h4 = 0
            cutLeft = Cut : cutRight = Cut
        End If

        ' Example with DrawScale=1, yc=100, hP=300, h1=50: y1=0 while the top edge y3=-50, so a
        ' notch l1 wide and h1 deep is cut from the corner; with l1=0, points 1 to 3 share an x
        ' and the notch collapses.
        x1 = xc : y1 = yc - DrawScale * (hP / 2 - h1)

        '------------Contorno--------------------
        x2 = xc + DrawScale * l1 : y2 = yc - DrawScale * (hP / 2 - h1)
        x3 = xc + DrawScale * l1 : y3 = yc - DrawScale * hP / 2
        x4 = xc + DrawScale * (Length - l2) : y4 = yc - DrawScale * hP / 2

        x5 = xc + DrawScale * (Length - l2) : y5 = yc - DrawScale * (hP / 2 - h2)
        x6 = xc + DrawScale * (Length) : y6 = yc - DrawScale * (hP / 2 - h2)
        ' Points 7 to 10 form the end break zigzag. With cutRight=10 and scale 1 they run
        ' (L,yc-20), (L+10,yc-10), (L-10,yc+10), (L,yc+20). With cutRight=0 all four fall on
        ' (L,yc), giving a straight end.
        x7 = xc + DrawScale * (Length) : y7 = yc - 2 * DrawScale * cutRight
        x8 = xc + DrawScale * (Length + cutRight) : y8 = yc - DrawScale * cutRight
        x9 = xc + DrawScale * (Length - cutRight) : y9 = yc + DrawScale * cutRight
        x10 = xc + DrawScale * (Length) : y10 = yc + 2 * DrawScale * cutRight

        x11 = xc + DrawScale * (Length) : y11 = yc + DrawScale * (hP / 2 - h3)
        x12 = xc + DrawScale * (Length - l3) : y12 = yc + DrawScale * (hP / 2 - h3)
        x13 = xc + DrawScale * (Length - l3) : y13 = yc + DrawScale * hP / 2
        x14 = xc + DrawScale * l4 : y14 = yc + DrawScale * hP / 2
        x15 = xc + DrawScale * l4 : y15 = yc + DrawScale * (hP / 2 - h4)
        x16 = xc : y16 = yc + DrawScale * (hP / 2 - h4)
        ' Points 17 to 20 mirror the right-end zigzag on the left side; the polygon then closes
        ' from point 20 back to point 1.
        x17 = xc : y17 = yc + 2 * DrawScale * cutLeft
        x18 = xc - DrawScale * cutLeft : y18 = yc + DrawScale * cutLeft

        x19 = xc + DrawScale * cutLeft : y19 = yc - DrawScale * cutLeft
        x20 = xc : y20 = yc - 2 * DrawScale * cutLeft

        Dim points(19) As Point
        points(0) = New Point(x1, y1) : points(1) = New Point(x2, y2)
        points(2) = New Point(x3, y3) : points(3) = New Point(x4, y4)
        points(4) = New Point(x5, y5) : points(5) = New Point(x6, y6)
        points(6) = New Point(x7, y7) : points(7) = New Point(x8, y8)
        points(8) = New Point(x9, y9) : points(9) = New Point(x10, y10)
        points(10) = New Point(x11, y11) : points(11) = New Point(x12, y12)
        points(12) = New Point(x13, y13) : points(13) = New Point(x14, y14)
        points(14) = New Point(x15, y15) : points(15) = New Point(x16, y16)
        points(16) = New Point(x17, y17) : points(17) = New Point(x18, y18)
        points(18) = New Point(x19, y19) : points(19) = New Point(x20, y20)

        ' The fill comes before the outline so the pen stroke is not covered by the brush.
        ev.FillPolygon(Brush, points)
        ev.DrawPolygon(pen, points)

        If Mode = "Right" Then
            ' Draws the inner wall line tP below the top edge, running between the notches.
            xi = x3 : yi = yc - DrawScale * (hP / 2 - tP)
            xj = x4
            ev.Drawline(pen, xi, yi, xj, yi)

            ' Closes the wall at the notch with a short vertical line up to the top edge; this is
            ' skipped when there is no notch.
            If l1 > 0 Then
                xi = x3 : yi = yc - DrawScale * (hP / 2 - tP)
                yj = yc - DrawScale * (hP / 2)
                ev.Drawline(pen, xi, yi, xi, yj)
            End If

            xi = x14 : yi = yc + DrawScale * (hP / 2 - tP)
            xj = x13
            ev.Drawline(pen, xi, yi, xj, yi)

            If l4 > 0 Then
                xi = x14 : yi = yc + DrawScale * (hP / 2 - tP)
                yj = yc + DrawScale * (hP / 2)
                ev.Drawline(pen, xi, yi, xi, yj)
            End If
        End If

        If Mode = "Left" Then
            xi = x3 : yi = yc - DrawScale * (hP / 2 - tP)
            xj = x4
            ev.Drawline(pen, xi, yi, xj, yi)

            If l2 > 0 Then
                xi = x4 : yi = yc - DrawScale * (hP / 2 - tP)
                yj = yc - DrawScale * (hP / 2)
                ev.Drawline(pen, xi, yi, xi, yj)
            End If

            xi = x14 : yi = yc + DrawScale * (hP / 2 - tP)
            xj = x13
            ev.Drawline(pen, xi, yi, xj, yi)

            If l3 > 0 Then
                xi = x13 : yi = yc + DrawScale * (hP / 2 - tP)
                yj = yc + DrawScale * (hP / 2)
                ev.Drawline(pen, xi, yi, xi, yj)
            End If
        End If

        If Mode = "LeftRight" Then

        End If

        If Mode = "None" Then
            ' With no notches, the wall lines span the full length from point 1 to point 6, at tP
            ' inside both the top and bottom edges.
            xi = x1 : yi = yc - DrawScale * (hP / 2 - tP)
            xj = x6
            ev.Drawline(pen, xi, yi, xj, yi)

            yi = yc + DrawScale * (hP / 2 - tP)
            ev.Drawline(pen, xi, yi, xj, yi)

        End If
        '------------Simbolo------------------------
        InCrement = 18 / Scale
        FontSize = 10 / Scale
        Dim Font As New Font("Tahoma", FontSize, FontStyle.Bold)

        If Mode = "Left" Then
            x = xc + 5 / Scale : y = yc - 15 / Scale
            ev.DrawString(BType, Font, Brush07, x, y, FormatH)
        End If

        If Mode = "Right" Then
            x = xc + DrawScale * Length - 5 / Scale : y = yc - 15 / Scale
            ev.DrawString(BType, Font, Brush07, x, y, FormatF)
        End If
        ' The Font is disposed once both labels are drawn, because it is created on every call.
        Font.Dispose()

        '------------Dimensiones-------------------
        If Dimension = "Yes" Then

            ' Only the right-hand notches get dimensions, and l2/l3 are non-zero only in Left or
            ' LeftRight mode. The >0 guard also avoids the empty text that Format(0,"#") would
            ' give.
            If l2 > 0 And h2 > 0 Then
                xi = x4 : yi = y4
                xj = x6
                DimensionH("", Str(Format(l2, "#")), "", "Top", "Center", FontSize, ev, InCrement, DrawScale, xi, yi, xj, yi, FormatH)
                ' The height dimension sits two increments to the right of the member's end.
                xi = x6 + 2 * InCrement : yi = y4
                yj = y6
                DimensionV("", Str(Format(h2, "#")), "", "Right", "Center", FontSize, ev, InCrement, DrawScale, xi, yi, xi, yj, FormatV)
            End If

            If l3 > 0 And h3 > 0 Then
                xi = x13 : yi = y13 + 2 * InCrement
                xj = x11
                DimensionH("", Str(Format(l3, "#")), "", "Top", "Center", FontSize, ev, InCrement, DrawScale, xi, yi, xj, yi, FormatH)
                xi = x11 + 2 * InCrement : yi = y11
                yj = y13
                DimensionV("", Str(Format(h3, "#")), "", "Right", "Center", FontSize, ev, InCrement, DrawScale, xi, yi, xi, yj, FormatV)
            End If

        End If

    End Sub
End Module
