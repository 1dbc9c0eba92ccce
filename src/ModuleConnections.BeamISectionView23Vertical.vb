Partial Module ModuleConnections
#Region " DrawBeamI23V "
    Sub DrawBeamI23V(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, ByVal xc, ByVal yc, _
    ByVal bP, ByVal tW, ByVal tF, ByVal bF, ByVal Length, ByVal Alpha, ByVal DrawScale, _
    ByVal cPlate)
        Dim myPoints() As Point
        ' purpose:
        ' define larger ends of cant.
        Dim dX As Single = 10 * DrawScale 'dim of cant stiffener measured from the beam’s longitudinal centerline in the directiion perpendicular to the beam.
        ' Keep dX equal to dY. Both ends are cut at 45 degrees, and the web clipping below uses
        ' either value for both ends.
        Dim dY As Single = 10 * DrawScale 'dim of cant stiffener measured in the direct parallel to beam’s longitudinal centerline.
        'purpose:
        ' draw the I beam
        bP = bP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        Dim x1, x2, x3, x4, x5, x6, x7, x8, x9, x10, x11, x12 As Single
        Dim y1, y2, y3, y4, y5, y6, y7, y8, y9, y10, y11, y12 As Single
        x1 = xc - bP / 2 ' x-coord of upper left corner flange.
        y1 = yc - Length / 2 ' y-coord of upper left corner flange.
        ' Point holds integers, so each Single coordinate is rounded when the point is built.
        Dim A1 = New Point(x1, y1)
        x2 = xc - 2 * dX ' x-coord of lower left corner of larger ends of cant.
        y2 = yc - Length / 2 ' y-coord of lower left corner of larger ends of cant.
        Dim A2 = New Point(x2, y2)
        x3 = xc - dX ' x-coord of lower left corner bigger ends of cant along the bottom horizontal line.
        y3 = yc - Length / 2 - dX ' y-coord of lower left corner bigger ends of cant along the bottom horizontal line.
        ' A3 and A4 form the angled top cut through xc, dropping one unit in y per unit in x.
        ' A2-A3 and A4-A5 join it back to the flat top edge.
        Dim A3 = New Point(x3, y3)
        x4 = xc + dX 'x-coord of lower right corner bigger ends of cant.
        y4 = yc - Length / 2 + dX 'y-coord of lower right corner bigger ends of cant.
        Dim A4 = New Point(x4, y4)
        x5 = xc + 2 * dX 'x-coord of lower right corner of larger ends of cant.
        y5 = yc - Length / 2 'y-coord of lower right corner of larger ends of cant.
        Dim A5 = New Point(x5, y5)
        x6 = xc + bP / 2 ' x-coord of upper right corner flange.
        y6 = yc - Length / 2 ' y-coord of upper right corner flange.
        Dim A6 = New Point(x6, y6)
        x7 = xc + bP / 2 ' x-coord of lower right corner flange.
        y7 = yc + Length / 2 'y-coord of lower right corner flange.
        Dim A7 = New Point(x7, y7)
        x8 = xc + 2 * dY ' x-coord of lower right corner of larger ends of cant.
        y8 = yc + Length / 2 ' y-coord of lower right corner of larger ends of cant.
        Dim A8 = New Point(x8, y8)
        x9 = xc + dY 'x-coord of lower right corner of larger ends of cant.
        y9 = yc + Length / 2 + dY 'y-coord of lower right corner of larger ends of cant.
        Dim A9 = New Point(x9, y9)
        x10 = xc - dY ' x-coord of lower left corner of larger ends of cant along the bottom horizontal line.
        y10 = yc + Length / 2 - dY ' y-coord of lower left corner bigger ends of cant along the bottom horizontal line.
        Dim A10 = New Point(x10, y10)
        x11 = xc - 2 * dY ' x-coord of lower left corner of larger ends of cant.
        y11 = yc + Length / 2 'y-coord of lower left corner of larger ends of cant.
        Dim A11 = New Point(x11, y11)
        x12 = xc - bP / 2 ' x-coord of lower left corner flange.
        y12 = yc + Length / 2 ' y-coord of lower left corner flange.
        Dim A12 = New Point(x12, y12)

        ' The order traces the outline once around its edge; reordering the points would make the
        ' polygon cross itself.
        myPoints = New Point(11) {A1, A2, A3, A4, A5, A6, A7, A8, A9, A10, A11, A12}
        ev.FillPolygon(Brush, myPoints)
        ev.DrawPolygon(Pen, myPoints)

        'draws the web lines.
        Dim dXw As Single
        dXw = tW / 2 ' half thickness of web.
        x1 = xc - dXw  'x-coord of upper left corner of web.
        ' Ends the left web line where x = xc - dXw meets the outline: on the centre cut, on the
        ' A2-A3 step, or on the flat edge beyond 2*dX. Example with dX = 20: dXw = 15 gives top -
        ' 15, and dXw = 30 gives top - (40 - 30) = top - 10.
        If dXw <= dX Then
            y1 = yc - Length / 2 - dXw 'y-coord of upper left corner of web.
            y2 = yc + Length / 2 - dXw
        ElseIf dXw >= 2 * dX Then
            y1 = yc - Length / 2
            y2 = yc + Length / 2
        Else
            y1 = yc - Length / 2 - (2 * dX - dXw)
            y2 = yc + Length / 2 - (2 * dX - dXw)
        End If
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)
        x1 = xc + dXw
        ' Mirror of the left line; here the cut slopes the other way, so the offsets are added.
        If dXw <= dY Then
            y1 = yc - Length / 2 + dXw 'y-coord of upper right corner of web.
            y2 = yc + Length / 2 + dXw
        ElseIf dXw >= 2 * dY Then
            y1 = yc - Length / 2
            y2 = yc + Length / 2
        Else
            y1 = yc - Length / 2 + (2 * dY - dXw)
            y2 = yc + Length / 2 + (2 * dY - dXw)
        End If
        ev.DrawLine(DoshPen18, x1, y1, x1, y2)
    End Sub
#End Region

End Module
