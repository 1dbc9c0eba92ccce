' Draws one elevation view of a beam-to-column connection onto the Graphics passed as ev.
' Beam-side parts (web angle, seat plate, stepped flange plates and flange angles) are placed
' leftward from the column face at Xc, and column stiffener plates rightward from it. Each part's
' position is derived from Yc, the beam depth and the thicknesses of the parts it sits on. The
' column plate blocks share the class-level corner fields x1 to x5 and y1 to y4, so the plate 4
' and plate 5 blocks must run before the plate 6 block that reads them.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class BeamColumnConnection14
    Inherits Form

    ''' <summary>
    ''' Parts are drawn only when BeamTools or ColumnTools is the string "Yes" and the matching
    ''' check box is ticked. Brush0, Brush1, Brush2, Brush4 and Brush5 fill the bottom flange plate,
    ''' top flange plate, seat plate, column plates and flange angles, and Brush3 is passed to the
    ''' web angle.
    ''' </summary>
    Sub Connection180Beam1Tools13(ByVal ev, ByVal Brush0, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Brush4, ByVal Brush5, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal ColumnTools, ByVal BeamTools)

        ' Partial sums of the three flange plate segment lengths. For example, top lengths of 100,
        ' 50 and 30 give L123 = 180, L23 = 80 and L3 = 30.
        Dim L123, L23, L3, L1b23, L2b3, L3b As Single
        L123 = L1TopBeam1 + L2TopBeam1 + L3TopBeam1
        L23 = L2TopBeam1 + L3TopBeam1
        L3 = L3TopBeam1
        L1b23 = L1BottomBeam1 + L2BottomBeam1 + L3BottomBeam1
        L2b3 = L2BottomBeam1 + L3BottomBeam1
        L3b = L3BottomBeam1

        If BeamTools = "Yes" Then
            If AngleWebBeam1CheckBox.Checked = True Then
                ' The web angle starts its leg length a1 to the left of the column face, at beam
                ' mid-height.
                x = Xc - DrawScale * a1LAngleWebBeam1
                y = Yc
                DrawAngleViewLeft(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")
                ' When the angle leg is longer than the beam gap, a dashed line is drawn at the
                ' gap distance, spanning the angle length centred on Yc.
                If a1LAngleWebBeam1 > GapXBeam1 Then
                    x = Xc - DrawScale * GapXBeam1
                    'Dash Line
                    ev.DrawLine(DoshPen03, x, Yc - ((DrawScale * AngleWebLengthBeam1) / 2), x, Yc + ((DrawScale * AngleWebLengthBeam1) / 2))
                End If
            End If
            If Plate2Beam1CheckBox.Checked = True Then
                ' The seat plate is drawn only when its thickness and its count are both positive.
                If t1Sbeam1 > 0 Then
                    If n1Sbeam1 > 0 Then
                        If AngleBottomRightBeam1CheckBox.Checked = True Then
                            ' The seat plate is shifted left by the bottom angle thickness and
                            ' down by that thickness. It is also moved down by the bottom flange
                            ' plate thickness when that plate is present. For example, hBeam1 =
                            ' 300, s1 = 12 and t1Bottom = 10 give y = Yc + DrawScale*(150+12+10).
                            x = Xc - DrawScale * (b1Sbeam1 + s1LAngleBottomBeam1)
                            If Plate0Beam1CheckBox.Checked = True Then
                                y = Yc + (DrawScale * (hBeam1 / 2 + s1LAngleBottomBeam1 + t1BottomBeam1))
                            Else 'Plate 0 is not present
                                y = Yc + (DrawScale * (hBeam1 / 2 + s1LAngleBottomBeam1))
                            End If
                        Else 'The bottom angle is not present then
                            ' Without a bottom angle, the plate sits directly at the flange plate
                            ' underside or at the beam bottom.
                            x = Xc - DrawScale * (b1Sbeam1)
                            If Plate0Beam1CheckBox.Checked = True Then
                                y = Yc + (DrawScale * (hBeam1 / 2 + t1BottomBeam1))
                            Else 'Plate 0 is not present
                                y = Yc + (DrawScale * (hBeam1 / 2))
                            End If
                        End If
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b1Sbeam1, h1Sbeam1, 0, 0, 0, 0, 0, 0, b2Sbeam1, h2Sbeam1, 0, "Yes", "No")
                    End If
                End If
            End If
            '----------------------------------------------B-------------------------------------------------------------------------
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Or ColumnType2IPEToolStripMenuItemEn.Checked = True Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                If Plate1Beam1CheckBox.Checked = True Then
                    x = Xc - DrawScale * L123
                    ' The top plate sits on the top flange, so its upper edge is one plate
                    ' thickness above hBeam1/2.
                    y = Yc - DrawScale * (t1TopBeam1 + hBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L123, t1TopBeam1, "No")
                    ' When the plate's two widths differ, two shorter outlines are drawn from the
                    ' same start point, using L23 and L3 to mark where the segments change.
                    If b1TopBeam1 <> b2TopBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L23, t1TopBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L3, t1TopBeam1, "No")
                    End If
                End If
                If Plate0Beam1CheckBox.Checked = True Then
                    x = Xc - DrawScale * L1b23
                    ' The bottom plate's top edge lies on the beam's lower face, and the plate is
                    ' drawn downward from there.
                    y = Yc + (DrawScale * hBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L1b23, t1BottomBeam1, "No")
                    If b1BottomBeam1 <> b2BottomBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L2b3, t1BottomBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L3b, t1BottomBeam1, "No")
                    End If
                End If
            End If
            '----------------------------------------------B-------------------------------------------------------------------------
            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Or ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                If Plate1Beam1CheckBox.Checked = True Then
                    x = Xc - DrawScale * L123
                    y = Yc - DrawScale * (t1TopBeam1 + hBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L123, t1TopBeam1, "No")
                    If b1TopBeam1 <> b2TopBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L23, t1TopBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L3, t1TopBeam1, "No")
                    End If
                End If
                If Plate0Beam1CheckBox.Checked = True Then
                    x = Xc - DrawScale * L1b23
                    y = Yc + (DrawScale * hBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L1b23, t1BottomBeam1, "No")
                    If b1BottomBeam1 <> b2BottomBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L2b3, t1BottomBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L3b, t1BottomBeam1, "No")
                    End If
                End If
            End If
            '----------------------------------------------B-------------------------------------------------------------------------
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                If Plate1Beam1CheckBox.Checked = True Then
                    x = Xc - DrawScale * L123
                    y = Yc - DrawScale * (t1TopBeam1 + hBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L123, t1TopBeam1, "No")
                    If b1TopBeam1 <> b2TopBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L23, t1TopBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L3, t1TopBeam1, "No")
                    End If
                End If
                If Plate0Beam1CheckBox.Checked = True Then
                    x = Xc - DrawScale * L1b23
                    y = Yc + (DrawScale * hBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L1b23, t1BottomBeam1, "No")
                    If b1BottomBeam1 <> b2BottomBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L2b3, t1BottomBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L3b, t1BottomBeam1, "No")
                    End If
                End If
            End If
            ' The top angle sits on the top flange plate when present, otherwise on the beam
            ' flange, with its corner at the column face.
            If AngleTopRightBeam1CheckBox.Checked = True Then
                If Plate1Beam1CheckBox.Checked = True Then
                    y = Yc - DrawScale * (hBeam1 / 2 + t1TopBeam1)
                Else
                    y = Yc - DrawScale * (hBeam1 / 2)
                End If
                DrawAngleSectionTopLeft(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleTopBeam1, s1LAngleTopBeam1, r1LAngleTopBeam1, r2LAngleTopBeam1, e1LAngleTopBeam1)
            End If
            ' The bottom angle is placed in the same way below the beam, allowing for the bottom
            ' flange plate thickness.
            If AngleBottomRightBeam1CheckBox.Checked = True Then
                If Plate0Beam1CheckBox.Checked = True Then
                    y = Yc + DrawScale * (hBeam1 / 2 + t1BottomBeam1)
                Else
                    y = Yc + DrawScale * (hBeam1 / 2)
                End If
                DrawAngleSectionBattomLeft(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleBottomBeam1, s1LAngleBottomBeam1, r1LAngleBottomBeam1, r2LAngleBottomBeam1, e1LAngleBottomBeam1)
            End If
        End If
        '---------------------------------Column Plates-----------------------------------------------------------------
        If ColumnTools = "Yes" Then
            If Plate5Beam1CheckBox.Checked = True Then
                ' The top stiffener's upper edge is its own thickness above the top flange level.
                y1 = Yc - DrawScale * (t1SCTopBeam1Left + hBeam1 / 2)
                If ColumnTypeIPBToolStripMenuItemEn.Checked = True Or ColumnType2IPEToolStripMenuItemEn.Checked = True Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                    ' For rolled or built-up column types, the stiffener spans the clear depth
                    ' between the flanges, starting past the flange and facing plate thicknesses.
                    ' For example, hPColumn = 300 and tPColumn = 15 give a width of 270, ending at
                    ' x2.
                    x1 = Xc + DrawScale * (tPColumn + tFPlateColumn)
                    x2 = x1 + DrawScale * (hPColumn - 2 * tPColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hPColumn - 2 * tPColumn, t1SCTopBeam1Left, "No")
                End If
                ' The box girder stiffener is drawn with the dashed pen instead of Pen.
                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                    x1 = Xc + DrawScale * (tFboxIColumn)
                    x2 = x1 + DrawScale * (hWboxIColumn)
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam1Left, "No")
                End If
                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                    x1 = Xc + DrawScale * (tFboxIColumn)
                    x2 = x1 + DrawScale * (hWboxIColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam1Left, "No")
                End If
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    x1 = Xc + DrawScale * (tFboxIColumn)
                    x2 = x1 + DrawScale * (hWboxIColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam1Left, "No")
                End If
                ' After plate 5 is drawn, y1 and y2 are reset to the top flange level, so plate 6
                ' starts there rather than at the top of plate 5.
                y1 = Yc - DrawScale * (hBeam1 / 2)
                y2 = Yc - DrawScale * (hBeam1 / 2)
            End If
            If Plate4Beam1CheckBox.Checked = True Then
                ' The bottom stiffener starts at the bottom flange level and is drawn downward
                ' with its own thickness.
                y3 = Yc + DrawScale * (hBeam1 / 2)
                y4 = Yc + DrawScale * (hBeam1 / 2)
                If ColumnTypeIPBToolStripMenuItemEn.Checked = True Or ColumnType2IPEToolStripMenuItemEn.Checked = True Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                    x3 = Xc + DrawScale * (tPColumn + tFPlateColumn)
                    x4 = x3 + DrawScale * (hPColumn - 2 * tPColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hPColumn - 2 * tPColumn, t1SCBottomBeam1Left, "No")
                End If
                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                    x3 = Xc + DrawScale * (tFboxIColumn)
                    x4 = x3 + DrawScale * (hWboxIColumn)
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam1Left, "No")
                End If
                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                    x3 = Xc + DrawScale * (tFboxIColumn)
                    x4 = x3 + DrawScale * (hWboxIColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam1Left, "No")
                End If
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    ' For the plus-shaped girder, x4 and x5 mark the two faces of the middle web.
                    ' For example, hWboxIColumn = 300 and tWboxImColumn = 10 give x4 = x3 +
                    ' 145*DrawScale and x5 = x4 + 10*DrawScale.
                    x3 = Xc + DrawScale * (tFboxIColumn)
                    x4 = x3 + DrawScale * (hWboxIColumn / 2 - tWboxImColumn / 2)
                    x5 = x4 + DrawScale * (tWboxImColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam1Left, "No")
                End If
            End If
            ' Plate 6 is drawn only when plates 4, 5 and 6 are all ticked. Its corners come from
            ' the x and y fields set by the blocks above in this call, so a column type not
            ' covered there leaves older field values in use.
            If Plate4Beam1CheckBox.Checked = True Then
                If Plate5Beam1CheckBox.Checked = True Then
                    If Plate6Beam1CheckBox.Checked = True Then
                        ' The plus-shaped girder gets two sections, one on each side of the middle
                        ' web: x3 to x4 and x5 to x2. Other types get one section from x2, y2 to
                        ' x3, y3.
                        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x4, y1, x3, y4, t1SCBeam1Left)
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x2, y1, x5, y4, t1SCBeam1Left)
                        Else
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x2, y2, x3, y3, t1SCBeam1Left)
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Class
