' Draws one beam-column connection detail onto the graphics object ev, scaled by DrawScale around
' the point Xc, Yc, with screen y growing downward. When ColumnTools is "Yes" and the
' plate-girder-plus-I column option is checked, it draws the column's stiffener plates. When
' BeamTools is "Yes", it draws the beam-side plates, angles and flange cover plates. Each part is
' drawn only if its checkbox is checked. Coordinates go through shared fields
' (ModuleBasePlate.x1/y1, x, y, x2 to x5, y2 to y4), so later steps read positions that earlier
' blocks wrote.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub Connection180Beam3Tools12b(ev, Brush0, Brush1, Brush2, Brush3, Brush4, Brush5, Pen, Xc, Yc, DrawScale, FontScale, Weld, ColumnTools, BeamTools)

        Dim xTop, xBottom As Single
        'Draw Beam-Column  connection/IKONH VARON-YPOSTILOMATON

        If ColumnTools = "Yes" Then
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                'FtoseInew
                If Plate5Beam3CheckBox.Checked = True Then
                    ' The top stiffener's upper edge sits its thickness above the beam top, Yc -
                    ' DrawScale*hBeam3/2, so its lower face lines up with the beam's top flange.
                    ModuleBasePlate.y1 = Yc - DrawScale * (t1SCTopBeam3Left + hBeam3 / 2)
                    y2 = Yc - DrawScale * (t1SCTopBeam3Left + hBeam3 / 2)
                    ModuleBasePlate.x1 = Xc + DrawScale * tFboxIColumn
                    ' x2 is the right end of the column web depth. The section pieces drawn lower
                    ' down read it, so this block must run before them.
                    x2 = ModuleBasePlate.x1 + DrawScale * hWboxIColumn

                    DrawPlateH(ev, Pen, DrawScale, Brush4, ModuleBasePlate.x1, ModuleBasePlate.y1, hWboxIColumn, t1SCTopBeam3Left, "No")
                End If

                'Ftoseknew
                If Plate4Beam3CheckBox.Checked = True Then
                    y3 = Yc + DrawScale * (hBeam3 / 2)
                    y4 = Yc + DrawScale * (hBeam3 / 2)
                    x3 = Xc + DrawScale * tFboxIColumn
                    ' x4 and x5 bound the column web inside the stiffener. For example, with
                    ' hWboxIColumn 300, tWboxImColumn 10 and DrawScale 1, x4 = x3 + 145 and x5 =
                    ' x3 + 155.
                    x4 = x3 + DrawScale * (hWboxIColumn - tWboxImColumn) / 2
                    x5 = x4 + DrawScale * tWboxImColumn

                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam3Left, "No")
                End If

                ' This overwrites the top-plate y1 with the beam top, which becomes the upper
                ' bound of the stiffener sections.
                ModuleBasePlate.y1 = Yc - DrawScale * (hBeam3 / 2)

                If Plate4Beam3CheckBox.Checked = True Then
                    If Plate5Beam3CheckBox.Checked = True Then
                        If Plate6Beam3CheckBox.Checked = True Then
                            ' The two sections fill the web depth on each side of the web, from x3
                            ' to x4 and from x5 to x2, between the beam bottom y3 and the beam
                            ' top. They are drawn only when all three plates are checked, because
                            ' x2, x3, x4, x5 and y3 come from the two blocks above.
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x3, y3, x4, ModuleBasePlate.y1, t1SCBeam3Left)
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x5, y3, x2, ModuleBasePlate.y1, t1SCBeam3Left)
                        End If
                    End If
                End If
            End If
        End If

        If BeamTools = "Yes" Then
            If Plate3Beam3CheckBox.Checked = True Then
                If t1pBeam3 > 0 Then
                    y = Yc - DrawScale * h1pBeam3 / 2
                    x = Xc - DrawScale * b1pBeam3
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, b1pBeam3, h1pBeam3, "No")

                    ' When the plate runs past the gap, a line is drawn with DoshPen03 at the gap
                    ' position Xc - DrawScale*GapXBeam3, across the plate height.
                    If b1pBeam3 > GapXBeam3 Then
                        x = Xc - DrawScale * GapXBeam3

                        ev.DrawLine(DoshPen03, x, Yc - DrawScale * h1pBeam3 / 2, x, Yc + DrawScale * h1pBeam3 / 2)
                    End If
                End If
            End If

            If AngleWebBeam3CheckBox.Checked = True Then
                x = Xc - DrawScale * a1LAngleWebBeam3

                ' The angle is placed one leg, a1LAngleWebBeam3, to the left of Xc. A line is
                ' added at the gap if the leg is longer than the gap.
                DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")

                If a1LAngleWebBeam3 > GapXBeam3 Then
                    'Left
                    x = Xc - DrawScale * GapXBeam3

                    ev.DrawLine(DoshPen03, x, Yc - DrawScale * AngleWebLengthBeam3 / 2, x, Yc + DrawScale * AngleWebLengthBeam3 / 2)
                End If
            End If

            If Plate2Beam3CheckBox.Checked = True Then
                If t1Sbeam3 > 0 Then
                    If n1Sbeam3 > 0 Then
                        If AngleBottomRightBeam3CheckBox.Checked = True Then
                            ' With a bottom angle, the plate shifts left by the angle thickness
                            ' and down below the angle. If a bottom cover plate is present, it
                            ' also drops by that plate's thickness.
                            x = Xc - DrawScale * (b1Sbeam3 + s1LAngleBottomBeam3)

                            If Plate0Beam3CheckBox.Checked = True Then
                                y = Yc + DrawScale * (hBeam3 / 2 + s1LAngleBottomBeam3 + t1BottomBeam3)
                            Else
                                y = Yc + DrawScale * (hBeam3 / 2 + s1LAngleBottomBeam3)
                            End If

                        Else
                            x = Xc - DrawScale * b1Sbeam3

                            If Plate0Beam3CheckBox.Checked = True Then
                                y = Yc + DrawScale * (hBeam3 / 2 + t1BottomBeam3)
                            Else
                                y = Yc + DrawScale * (hBeam3 / 2)
                            End If
                        End If

                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b1Sbeam3, h1Sbeam3, 0, 0, 0, 0, 0, 0, b2Sbeam3, h2Sbeam3, 0, "Yes", "No")
                    End If
                End If
            End If

            If AngleTopRightBeam3CheckBox.Checked = True Then
                If Plate1Beam3CheckBox.Checked = True Then
                    ' The top angle sits on the top cover plate when one is drawn; otherwise it
                    ' sits on the beam top.
                    y = Yc - DrawScale * (hBeam3 / 2 + t1TopBeam3)
                Else
                    y = Yc - DrawScale * (hBeam3 / 2)
                End If

                DrawAngleSectionTopLeft(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleTopBeam3, s1LAngleTopBeam3, r1LAngleTopBeam3, r2LAngleTopBeam3, e1LAngleTopBeam3)
            End If

            If AngleBottomRightBeam3CheckBox.Checked = True Then
                If Plate0Beam3CheckBox.Checked = True Then
                    y = Yc + DrawScale * (hBeam3 / 2 + t1BottomBeam3)
                Else
                    y = Yc + DrawScale * (hBeam3 / 2)
                End If

                DrawAngleSectionBattomLeft(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleBottomBeam3, s1LAngleBottomBeam3, r1LAngleBottomBeam3, r2LAngleBottomBeam3, e1LAngleBottomBeam3)
            End If


            'BeamTopFlanges
            xTop = Xc - DrawScale * (L1TopBeam3 + L2TopBeam3 + L3TopBeam3)
            ' xTop and xBottom are the left ends of the top and bottom cover plates, whose total
            ' lengths are L1 + L2 + L3.
            xBottom = Xc - DrawScale * (L1BottomBeam3 + L2BottomBeam3 + L3BottomBeam3)

            If Plate1Beam3CheckBox.Checked = True Then
                y = Yc - DrawScale * (t1TopBeam3 + hBeam3 / 2)

                ' The three rectangles share the start xTop and differ only in length (L1+L2+L3,
                ' L2+L3, L3), so their ends mark the segment boundaries. For example, with L1 =
                ' 100, L2 = 50, L3 = 30, xTop = Xc - 180.
                DrawPlateH(ev, Pen, DrawScale, Brush1, xTop, y, L1TopBeam3 + L2TopBeam3 + L3TopBeam3, t1TopBeam3, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush1, xTop, y, L2TopBeam3 + L3TopBeam3, t1TopBeam3, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush1, xTop, y, L3TopBeam3, t1TopBeam3, "No")
            End If


            If Plate0Beam3CheckBox.Checked = True Then
                y = Yc + DrawScale * hBeam3 / 2

                ' The bottom cover plate hangs below the beam bottom, and its three calls split it
                ' into segments the same way as the top plate.
                DrawPlateH(ev, Pen, DrawScale, Brush0, xBottom, y, L1BottomBeam3 + L2BottomBeam3 + L3BottomBeam3, t1BottomBeam3, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush0, xBottom, y, L2BottomBeam3 + L3BottomBeam3, t1BottomBeam3, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush0, xBottom, y, L3BottomBeam3, t1BottomBeam3, "No")
            End If
        End If
    End Sub

End Class
