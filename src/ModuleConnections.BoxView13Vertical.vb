' Draws a vertical member as a filled and outlined 20-point polygon. The left edge runs down from
' yc to yc plus the scaled Length, and the bottom edge crosses through a zigzag notch. The right
' edge then runs back up, and the top edge crosses through a second notch. Mode sets which ends
' get a notch of depth Cut. Every coordinate goes into a module-level field, so the last call's
' points can still be read after it returns.
Imports System.Math
Partial Module ModuleConnections

    ''' <summary>
    ''' These shared coordinate fields are overwritten on every call, and only the last drawn
    ''' member's values remain.
    ''' </summary>
    Public xi As Single
    Public x9 As Single
    Public x10 As Single
    Public x11 As Single
    Public x12 As Single
    Public x13 As Single
    Public x14 As Single
    Public x15 As Single
    Public x16 As Single
    Public x17 As Single
    Public x18 As Single
    Public x19 As Single
    Public x20 As Single
    Public yi As Single
    Public yj As Single
    Public y9 As Single
    Public y10 As Single
    Public y11 As Single
    Public y12 As Single
    Public y13 As Single
    Public y14 As Single
    Public y15 As Single
    Public y16 As Single
    Public y17 As Single
    Public y18 As Single
    Public y19 As Single
    Public y20 As Single

#Region "Box 13 Vertical Connections"
    Public Sub DrawBox13Vertival(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal DrawScale As Object, ByVal Scale As Object, ByVal xc As Object, ByVal yc As Object, ByVal pen As Object, ByVal Brush As Object, ByVal hP As Object, ByVal tP As Object, ByVal Length As Object, ByVal Mode As Object, ByVal BType As Object, ByVal Dimension As Object)

        Dim TfitT As Single
        Dim TfitB As Single

        Dim p1, Pt2, Pt3, Pt4, Pt5, Pt6, Pt7, Pt8, Pt9, Pt10, Pt11, Pt12, Pt13, Pt14, Pt15, Pt16, Pt17, Pt18, Pt19, Pt20 As Point
        ' Right notches only the bottom and Left only the top, while LeftRight and None both notch
        ' each end by Cut. Any other Mode leaves both depths at zero, so points 7 to 10 and 17 to
        ' 20 lie on the straight edges.
        If Mode = "Right" Then TfitT = 0 : TfitB = Cut
        If Mode = "Left" Then TfitT = Cut : TfitB = 0
        If Mode = "LeftRight" Then TfitT = Cut : TfitB = Cut
        If Mode = "None" Then TfitT = Cut : TfitB = Cut

        ' Points 1 to 3 coincide at the top left corner, and the same holds for 4 to 6 at bottom
        ' left, 11 to 13 at bottom right and 14 to 16 at top right. The repeated vertices add no
        ' visible corners.
        y1 = yc
        x1 = xc - DrawScale * (hP / 2)
        p1 = New Point(x1, y1)

        y2 = yc
        x2 = xc - DrawScale * (hP / 2)
        Pt2 = New Point(x2, y2)

        y3 = yc
        x3 = xc - DrawScale * (hP / 2)
        Pt3 = New Point(x3, y3)

        y4 = yc + DrawScale * (Length)
        x4 = xc - DrawScale * (hP / 2)
        Pt4 = New Point(x4, y4)

        y5 = yc + DrawScale * (Length)
        x5 = xc - DrawScale * (hP / 2)
        Pt5 = New Point(x5, y5)


        y6 = yc + DrawScale * (Length)
        x6 = xc - DrawScale * (hP / 2)
        Pt6 = New Point(x6, y6)

        y7 = yc + DrawScale * (Length)
        ' Example with DrawScale 1 and TfitB 10: points 7 to 10 run (xc-20, L), (xc-10, L+10),
        ' (xc+10, L-10), (xc+20, L), where L is the bottom edge.
        x7 = xc - 2 * DrawScale * (TfitB)
        Pt7 = New Point(x7, y7)

        y8 = yc + DrawScale * (Length + TfitB)
        x8 = xc - DrawScale * (TfitB)
        Pt8 = New Point(x8, y8)

        y9 = yc + DrawScale * (Length - TfitB)
        x9 = xc + DrawScale * (TfitB)
        Pt9 = New Point(x9, y9)

        y10 = yc + DrawScale * (Length)
        x10 = xc + 2 * DrawScale * (TfitB)
        Pt10 = New Point(x10, y10)

        y11 = yc + DrawScale * (Length)
        x11 = xc + DrawScale * (hP / 2)
        Pt11 = New Point(x11, y11)

        y12 = yc + DrawScale * (Length)
        x12 = xc + DrawScale * (hP / 2)
        Pt12 = New Point(x12, y12)

        y13 = yc + DrawScale * (Length)
        x13 = xc + DrawScale * (hP / 2)
        Pt13 = New Point(x13, y13)

        y14 = yc
        x14 = xc + DrawScale * (hP / 2)
        Pt14 = New Point(x14, y14)

        y15 = yc
        x15 = xc + DrawScale * (hP / 2)
        Pt15 = New Point(x15, y15)

        y16 = yc
        x16 = xc + DrawScale * (hP / 2)
        Pt16 = New Point(x16, y16)

        ' The top notch mirrors the bottom one: with DrawScale 1 and TfitT 10 it runs (xc+20, yc),
        ' (xc+10, yc-10), (xc-10, yc+10), (xc-20, yc) before closing to point 1.
        y17 = yc
        x17 = xc + 2 * DrawScale * (TfitT)
        Pt17 = New Point(x17, y17)

        y18 = yc - DrawScale * (TfitT)
        x18 = xc + DrawScale * (TfitT)
        Pt18 = New Point(x18, y18)

        y19 = yc + DrawScale * (TfitT)
        x19 = xc - DrawScale * (TfitT)
        Pt19 = New Point(x19, y19)

        y20 = yc
        x20 = xc - 2 * DrawScale * (TfitT)
        Pt20 = New Point(x20, y20)

        Dim Points1() As Point
        Points1 = New Point() {p1, Pt2, Pt3, Pt4, Pt5, Pt6, Pt7, Pt8, Pt9, Pt10, Pt11, Pt12, Pt13, Pt14, Pt15, Pt16, Pt17, Pt18, Pt19, Pt20}

        ' Filling before outlining keeps the pen stroke on top of the fill. Because ev is an
        ' Object, these calls are resolved at run time.
        ev.FillPolygon(Brush, Points1)
        ev.DrawPolygon(pen, Points1)

        ' The inner wall lines sit tP inside each side edge: with hP 200, tP 10 and DrawScale 1,
        ' xi is xc-90 here and xc+90 on the right. Int floors the bottom y.
        yi = y3
        yj = Int(y4)
        xi = xc - DrawScale * ((hP / 2) - tP)
        ev.DrawLine(pen, xi, yi, xi, yj)

        yi = y14
        yj = Int(y13)
        xi = xc + DrawScale * ((hP / 2) - tP)
        ev.DrawLine(pen, xi, yi, xi, yj)

    End Sub
#End Region

End Module
