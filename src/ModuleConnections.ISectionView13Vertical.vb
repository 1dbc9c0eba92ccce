' Draws an elevation of a member as one filled, outlined polygon. The shape is a rectangle hP wide
' and Length tall, scaled by DrawScale and hung from the top-centre point (xc, yc). Mode decides
' whether a zigzag break mark of depth Cut is cut into the top edge, the bottom edge, both or
' neither. The points run clockwise from the top-left corner, down the left side, along the
' bottom, up the right side and back along the top.
Imports SteelConnections2012.ModuleBasePlate
Partial Module ModuleConnections

    ''' <summary>
    ''' The parameters are untyped, so every coordinate is worked out late-bound. Each New Point
    ''' converts those results to whole pixels.
    ''' </summary>
    Public Sub DrawI13Vertical(ev, DrawPlatForm, DrawScale, Scale, xc, yc, pen, Brush, hP, tP, Length, Mode)
        ' When hP or tP is zero or negative, nothing is drawn. Beyond this guard, tP plays no part
        ' in the shape.
        If hP > 0 And tP > 0 Then

            Dim Points(19) As Point
            Dim p1N, p2N, p3N, p4N, p5N, p6N, p7N, p8N, p9N, p10N, p11N As New Point
            Dim p12N, p13N, p14N, p15N, p16N, p17N, p18N, p19N, p20N As New Point
            ' TfitT sets the break depth on the top edge and TfitB on the bottom edge. If Mode
            ' matches none of the four strings, both stay 0, every break point falls on xc and
            ' both edges come out straight.
            Dim TfitT As Single, TfitB As Single
            If Mode = "Right" Then
                TfitT = 0
                TfitB = Cut
            End If
            If Mode = "Left" Then
                TfitT = Cut
                TfitB = 0
            End If
            If Mode = "LeftRight" Then
                TfitT = Cut
                TfitB = Cut
            End If
            ' "None" gives the same break on both edges as "LeftRight".
            If Mode = "None" Then
                TfitT = Cut
                TfitB = Cut
            End If

            'p1N-----------------------------------------
            y1 = yc
            ' p1 to p3 lie on the same top-left corner, and p4 to p6 on the bottom-left corner.
            ' Repeated points add no visible edge.
            x1 = xc - DrawScale * (hP / 2)
            p1N = New Point(x1, y1)
            'p2N-----------------------------------------
            y2 = yc
            x2 = xc - DrawScale * (hP / 2)
            p2N = New Point(x2, y2)
            'p3N-----------------------------------------
            y3 = yc
            x3 = xc - DrawScale * (hP / 2)
            p3N = New Point(x3, y3)
            'p4N-----------------------------------------
            y4 = yc + DrawScale * (Length)
            x4 = xc - DrawScale * (hP / 2)
            p4N = New Point(x4, y4)
            'p5N-----------------------------------------
            y5 = yc + DrawScale * (Length)
            x5 = xc - DrawScale * (hP / 2)
            p5N = New Point(x5, y5)
            'p6N-----------------------------------------
            y6 = yc + DrawScale * (Length)
            x6 = xc - DrawScale * (hP / 2)
            p6N = New Point(x6, y6)
            'p7N-----------------------------------------
            y7 = yc + DrawScale * (Length)
            ' Bottom break, worked with DrawScale 2 and TfitB 5: from x = xc-20 the edge dips to
            ' 10 below the bottom at xc-10, rises to 10 above it at xc+10, and returns to the
            ' bottom line at xc+20.
            x7 = xc - 2 * DrawScale * TfitB
            p7N = New Point(x7, y7)
            'p8N-----------------------------------------
            y8 = yc + DrawScale * (Length + TfitB)
            x8 = xc - (DrawScale * TfitB)
            p8N = New Point(x8, y8)
            'p9N-----------------------------------------
            y9 = yc + DrawScale * (Length - TfitB)
            x9 = xc + (DrawScale * TfitB)
            p9N = New Point(x9, y9)
            'p10N-----------------------------------------
            y10 = yc + DrawScale * (Length)
            x10 = xc + (2 * DrawScale * TfitB)
            p10N = New Point(x10, y10)
            'p11N-----------------------------------------
            y11 = yc + DrawScale * (Length)
            x11 = xc + (DrawScale * (hP / 2))
            p11N = New Point(x11, y11)
            'p12N-----------------------------------------
            y12 = yc + DrawScale * (Length)
            x12 = xc + (DrawScale * (hP / 2))
            p12N = New Point(x12, y12)
            'p13N-----------------------------------------
            y13 = yc + DrawScale * (Length)
            x13 = xc + (DrawScale * (hP / 2))
            p13N = New Point(x13, y13)
            'p14N-----------------------------------------
            y14 = yc
            x14 = xc + (DrawScale * (hP / 2))
            p14N = New Point(x14, y14)
            'p15N-----------------------------------------
            y15 = yc
            x15 = xc + (DrawScale * (hP / 2))
            p15N = New Point(x15, y15)
            'p16N-----------------------------------------
            y16 = yc
            x16 = xc + (DrawScale * (hP / 2))
            p16N = New Point(x16, y16)
            'p17N-----------------------------------------
            y17 = yc
            ' The top break mirrors the bottom one and is traced right to left. p18 rises above yc
            ' and p19 drops below it.
            x17 = xc + 2 * DrawScale * TfitT
            p17N = New Point(x17, y17)
            'p18N-----------------------------------------
            y18 = yc - DrawScale * TfitT
            x18 = xc + (DrawScale * TfitT)
            p18N = New Point(x18, y18)
            'p19N-----------------------------------------
            y19 = yc + DrawScale * TfitT
            x19 = xc - (DrawScale * TfitT)
            p19N = New Point(x19, y19)
            'p20N-----------------------------------------
            y20 = yc
            x20 = xc - 2 * DrawScale * TfitT
            p20N = New Point(x20, y20)
            'Draw Beam--------------------------------------------
            Points(0) = p1N
            Points(1) = p2N
            Points(2) = p3N
            Points(3) = p4N
            Points(4) = p5N     'Lower Flange
            Points(5) = p6N
            Points(6) = p7N
            Points(7) = p8N
            Points(8) = p9N
            Points(9) = p10N
            Points(10) = p11N
            Points(11) = p12N
            Points(12) = p13N
            Points(13) = p14N
            Points(14) = p15N
            Points(15) = p16N   'upper Flange
            Points(16) = p17N
            Points(17) = p18N
            Points(18) = p19N
            Points(19) = p20N
            ' The fill is painted before the outline so the outline stays on top. The polygon
            ' closes by itself from p20 back to p1.
            ev.FillPolygon(Brush, Points)
            ev.DrawPolygon(pen, Points)
        End If
    End Sub

End Module
