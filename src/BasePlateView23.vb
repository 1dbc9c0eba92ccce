' Renders one view of a steel base plate onto a supplied graphics surface: the plate first, then
' optional secondary stiffeners, main stiffeners and bracings, then anchor bolt holes, with the
' column drawn last. The shared fields xC and yC carry the scaled screen origin for each part;
' every group resets them before its draw calls because earlier calls move them. Each option is
' drawn only when its menu or toolbar item is checked. Drawing order matters because later output
' is painted over earlier output where they overlap.
Imports System.Math
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    Public Sub BasePlatView23(ByVal grp23 As Object, ByVal DrawPlatForm As Object, ByVal DrawScale As Object, ByVal StartPointDrawX As Object, ByVal StartPointDrawY As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Pen0 As Object, ByVal Pen1 As Object, ByVal Pen2 As Object, ByVal Pen3 As Object, ByVal Pen4 As Object, ByVal xHolepen1 As Object, ByVal Pen03 As Object, ByVal yHolepen1 As Object, ByVal yHolepen2 As Object, ByVal WeldScale As Object, ByVal FillDraw As Object)
        ' The plate outline goes down first so that every stiffener, bracing and the column land
        ' on top of it.
        DrawingBasePlate23(1, grp23, DrawPlatForm, DrawScale, StartPointDrawX, StartPointDrawY, Brush1, Pen0, Pen1, FillDraw)
        ' Plate Y is measured upward while screen Y grows downward, so the column offset is
        ' flipped against dPlate. For example, dPlate 500, yColumn 200 and DrawScale 0.5 give yC =
        ' StartPointDrawY + 150.
        xC = StartPointDrawX + DrawScale * xColumn
        yC = StartPointDrawY + DrawScale * (dPlate - yColumn)
        If SecondaryStiffnerToolStripEn.Checked Then
            DrawSecondaryStiffnerLview23(grp23, DrawPlatForm, bp1s3, hp1s3, tp1s3, b1s3, h1s3, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
            DrawSecondaryStiffnerRview23(grp23, DrawPlatForm, bp2s3, hp2s3, tp2s3, b2s3, h2s3, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
            If TopAndBottomStiffnerToolStripButtonEn.Checked Then
                ' Centres the top/bottom stiffener across the plate width. For example, bPlate
                ' 400, bp1s3b 200 and DrawScale 0.5 give xC = StartPointDrawX + 50.
                xC = StartPointDrawX + DrawScale * (bPlate - bp1s3b) / 2
                yC = StartPointDrawY + DrawScale * tp1s3b
                DrawSecondaryStiffnerTBview23(grp23, DrawPlatForm, bp1s3b, tp1s3b, b1s3b, h1s3b, b2s3b, h2s3b, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
                ' Same routine and same xC as the stiffener above, moved down to dPlate - 2*tp1s3b
                ' for the second copy.
                yC = StartPointDrawY + DrawScale * (dPlate - 2 * tp1s3b)
                DrawSecondaryStiffnerTBview23(grp23, DrawPlatForm, bp1s3b, tp1s3b, b1s3b, h1s3b, b2s3b, h2s3b, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
            End If
        End If
        ' Restores the column origin, since the top/bottom stiffener block may have overwritten xC
        ' and yC.
        xC = StartPointDrawX + DrawScale * xColumn
        yC = StartPointDrawY + DrawScale * (dPlate - yColumn)
        ' Picks the painting order by height. When the main stiffener (hs2) is at least as tall as
        ' the left bracing, the bracing is drawn first and the stiffener covers it; otherwise the
        ' stiffener goes first and the bracing covers it.
        If hs2 >= br1h Then
            If MenuItemBracingLeftEn.Checked Then
                yC = StartPointDrawY + DrawScale * (dPlate - yColumn)
                DrawBracingLeft23(grp23, DrawPlatForm, br1b, br1h, br1t, br1b1, br1b2, br1h1, br1h2, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
            End If
            If MainStiffnerToolStripEn.Checked Then
                yC = StartPointDrawY + DrawScale * dPlate / 2
                DrawMainStiffnerLeftView23(grp23, DrawPlatForm, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
                If LeftAndRigthStiffnerToolStripButtonEn.Checked Then
                    yC = StartPointDrawY + DrawScale * (dPlate - bs2) / 2
                    ' Left side stiffener sits ts2 in from the plate's left edge, centred
                    ' vertically on (dPlate - bs2)/2.
                    xC = StartPointDrawX + DrawScale * ts2
                    DrawMainStiffnerLRview23(grp23, DrawPlatForm, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
                    ' Mirror of the left copy, placed 2*ts2 in from the right edge.
                    xC = StartPointDrawX + DrawScale * (bPlate - 2 * ts2)
                    DrawMainStiffnerLRview23(grp23, DrawPlatForm, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
                End If
            End If
        Else
            If MainStiffnerToolStripEn.Checked Then
                yC = StartPointDrawY + DrawScale * dPlate / 2
                DrawMainStiffnerLeftView23(grp23, DrawPlatForm, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
                If LeftAndRigthStiffnerToolStripButtonEn.Checked Then
                    yC = StartPointDrawY + DrawScale * (dPlate - bs2) / 2
                    xC = StartPointDrawX + DrawScale * ts2
                    DrawMainStiffnerLRview23(grp23, DrawPlatForm, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
                    xC = StartPointDrawX + DrawScale * (bPlate - 2 * ts2)
                    DrawMainStiffnerLRview23(grp23, DrawPlatForm, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
                End If
            End If
            ' Resets xC, which the left/right stiffener calls above may have moved away from the
            ' column.
            xC = StartPointDrawX + DrawScale * xColumn
            If MenuItemBracingLeftEn.Checked Then
                yC = StartPointDrawY + DrawScale * (dPlate - yColumn)
                DrawBracingLeft23(grp23, DrawPlatForm, br1b, br1h, br1t, br1b1, br1b2, br1h1, br1h2, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
            End If
        End If
        xC = StartPointDrawX + DrawScale * xColumn
        yC = StartPointDrawY + DrawScale * (dPlate - yColumn)
        ' The same height comparison as on the left, using the right bracing height br2h to choose
        ' the order.
        If hs2 >= br2h Then
            If MenuItemBracingRightEn.Checked Then
                yC = StartPointDrawY + DrawScale * (dPlate - yColumn)
                DrawBracingRight23(grp23, DrawPlatForm, br2b, br2h, br2t, br2b1, br2b2, br2h1, br2h2, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
            End If
            If MainStiffnerToolStripEn.Checked Then
                yC = StartPointDrawY + DrawScale * dPlate / 2
                DrawMainStiffnerRightView23(grp23, DrawPlatForm, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
            End If
        Else
            If MainStiffnerToolStripEn.Checked Then
                yC = StartPointDrawY + DrawScale * dPlate / 2
                DrawMainStiffnerRightView23(grp23, DrawPlatForm, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
            End If
            If MenuItemBracingRightEn.Checked Then
                yC = StartPointDrawY + DrawScale * (dPlate - yColumn)
                DrawBracingRight23(grp23, DrawPlatForm, br2b, br2h, br2t, br2b1, br2b2, br2h1, br2h2, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
            End If
        End If
        ' Top and bottom bracings use the column origin. xC still holds the column X set before
        ' the right-side block, which does not change it.
        yC = StartPointDrawY + DrawScale * (dPlate - yColumn)
        If MenuItemBracingTopEn.Checked Then
            DrawBracingTop23(grp23, DrawPlatForm, br3b, br3h, br3t, br3b1, br3b2, br3h1, br3h2, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
        End If
        If MenuItemBracingBottomEn.Checked Then
            DrawBracingBottom23(grp23, DrawPlatForm, br4b, br4h, br4t, br4b1, br4b2, br4h1, br4h2, Pen3, Brush0, xC, yC, DrawScale, WeldScale)
        End If
        xC = StartPointDrawX + DrawScale * xColumn
        yC = StartPointDrawY + DrawScale * (dPlate - yColumn)
        ' Bolt holes are placed from the plate start point and scale, not from xC/yC.
        DrawAnchorBoltHole23(grp23, xHolepen1, Pen03, yHolepen1, yHolepen2, StartPointDrawX, StartPointDrawY, DrawScale)
        ' The column is drawn last so that it covers the plate, the stiffeners and the bracings it
        ' sits on.
        DrawColumn23(grp23, Brush0, Brush0, Pen2, xC, yC, DrawScale, 0, WeldScale)

    End Sub
End Class
