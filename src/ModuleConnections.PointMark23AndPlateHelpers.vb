' Draws connection details onto a graphics object: a point mark made of two crosses, plates as
' filled and outlined rectangles, and the two hidden edge lines of a plate. Every routine turns
' model lengths into drawing units by multiplying them by DrawScale. DrawPlateH can also add width
' and height dimensions through DimensionH and DimensionV.
Partial Module ModuleConnections


    ' CUT Factor


    Public Sub PointMark23(ev, DrawScale, Xc, Yc, l1, l2, l3, l4)

        Dim L As Single

        Dim X1, X3, Y1, Y3 As Single

        ' The dash-dot arms reach l2 to the left, l1 to the right, l3 up and l4 down, so the cross
        ' can be lopsided; with Xc=100, DrawScale=2 and l2=5, X1 is 90.
        X1 = Xc - DrawScale * l2

        X3 = Xc + DrawScale * l1

        Y1 = Yc - DrawScale * l3

        Y3 = Yc + DrawScale * l4

        ev.DrawLine(DoshDotPen04, X1, Yc, X3, Yc)

        ev.DrawLine(DoshDotPen04, Xc, Y1, Xc, Y3)

        '--- Spot Face 

        L = 12 * DrawScale

        ' The solid cross always has arms of 12 model units each way, whatever l1 to l4 are.
        X1 = Xc - L

        X3 = Xc + L

        Y1 = Yc - L

        Y3 = Yc + L

        ev.DrawLine(Pen08, X1, Yc, X3, Yc)

        ev.DrawLine(Pen08, Xc, Y1, Xc, Y3)

    End Sub

    Public Sub DrawPlateV(ev, Pen, DrawScale, Brush, Xc, Yc, hP, tP)

        ' If either size is zero or negative, nothing is drawn.
        If hP > 0 And tP > 0 Then

            ' (Xc, Yc) is the top-left corner, with tP as the width and hP as the height.
            ev.fillRectangle(Brush, Xc, Yc, DrawScale * tP, DrawScale * hP)

            ev.DrawRectangle(Pen, Xc, Yc, DrawScale * tP, DrawScale * hP)

        End If

    End Sub


    ''' <summary>
    ''' Takes tP before hP, the reverse of DrawPlateV.
    ''' </summary>
    Public Sub DrawPlateH(ev, Pen, DrawScale, Brush, Xc, Yc, tP, hP, Dimension)

        If hP > 0 And tP > 0 Then

            ev.fillRectangle(Brush, Xc, Yc, DrawScale * tP, DrawScale * hP)

            ev.DrawRectangle(Pen, Xc, Yc, DrawScale * tP, DrawScale * hP)

            If Dimension = "Yes" Then


                FontScale = 15 * DrawScale

                InCrement = 30 * DrawScale


                ' The width tP is dimensioned above the top edge, and the height hP to the left of
                ' the plate.
                Call DimensionH("", Str(tP), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, Xc, Yc, Xc + DrawScale * tP, Yc, FormatH)


                Call DimensionV("", Str(hP), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, Xc, Yc, Xc, Yc + DrawScale * hP, FormatV)


            End If


        End If

    End Sub

    ''' <summary>
    ''' A plate cut in section between two corners (x1, y1) and (x2, y2), given in either order, like
    ''' DrawPlateV; nothing is drawn when the plate has no thickness tP.
    ''' </summary>
    Public Sub DrawPlateSection1(ev, Pen, Brush, DrawScale, x1, y1, x2, y2, tP)

        If tP > 0 Then

            ' Min and Abs turn the corners into a top-left point and a positive size; tP only
            ' decides whether anything is drawn.
            ev.fillRectangle(Brush, Math.Min(x1, x2), Math.Min(y1, y2), Math.Abs(x2 - x1), Math.Abs(y2 - y1))

            ev.DrawRectangle(Pen, Math.Min(x1, x2), Math.Min(y1, y2), Math.Abs(x2 - x1), Math.Abs(y2 - y1))

        End If

    End Sub

    Public Sub DrawHidnPlateV(Grp, X, Y, Pen, DrawScale, L1, tPlate, Cut)

        Dim p11x, pm1x, p1y, p2y As Single

        If tPlate > 0 Then

            ' The line's start moves away from Y by half the thickness up to Cut, then by 2*Cut
            ' minus half the thickness, then not at all; tPlate=10 and Cut=4 give 3 units.
            If tPlate / 2 <= Cut Then

                p1y = Y + DrawScale * tPlate / 2

            ElseIf tPlate / 2 <= 2 * Cut Then

                p1y = Y + DrawScale * (2 * Cut - tPlate / 2)

            Else

                p1y = Y

            End If

            p2y = p1y + DrawScale * L1
      
            pm1x = X - DrawScale * tPlate / 2

            Grp.DrawLine(Pen, pm1x, p1y, pm1x, p2y)

            If tPlate / 2 <= Cut Then

                ' The right edge uses the same offset in the other direction, and each line runs
                ' L1 from its own start.
                p1y = Y - DrawScale * tPlate / 2

            ElseIf tPlate / 2 <= 2 * Cut Then

                p1y = Y - DrawScale * (2 * Cut - tPlate / 2)

            Else

                p1y = Y

            End If

            p2y = p1y + DrawScale * L1

            p11x = X + DrawScale * tPlate / 2

            Grp.DrawLine(Pen, p11x, p1y, p11x, p2y)

        End If

    End Sub

End Module
