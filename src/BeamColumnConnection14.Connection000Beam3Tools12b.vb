' Draws the beam-3 side of the connection view onto ev, scaled by DrawScale about the centre point
' (Xc, Yc). When ColumnTools is "Yes" and the plate-girder-plus-I column type is chosen, it first
' draws the column's stiffener plates at the beam flange levels, and the filled section between
' them when all three stiffener boxes are ticked. When BeamTools is "Yes", it then draws the
' beam's own plates and angles. Every vertical offset is stacked from the beam half-depth
' hBeam3/2, so each item checks which neighbouring plates are ticked before choosing its y.
' Positions pass between steps through the shared fields x, y, x1..x5 and y1..y4.
Imports SteelConnections2012.ModuleConnections


Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form


    Sub Connection000Beam3Tools12b(ByVal ev, _
                             ByVal Brush0, _
                             ByVal Brush1, _
                             ByVal Brush2, _
                             ByVal Brush3, _
                             ByVal Brush4, _
                             ByVal Brush5, _
                             ByVal Pen, _
                             ByVal Xc, _
                             ByVal Yc, _
                             ByVal DrawScale, _
                             ByVal FontScale, _
                             ByVal Weld, _
                             ByVal ColumnTools, _
                             ByVal BeamTools)


        If ColumnTools = "Yes" Then
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                If Plate5Beam3CheckBox.Checked Then
                    ' The top stiffener sits above the beam's top face by its own thickness; for
                    ' example, Yc=400, DrawScale=0.5, hBeam3=300 and t1SCTopBeam3Right=10 give y1
                    ' = 400 - 0.5*160 = 320.
                    y1 = Yc - DrawScale * (t1SCTopBeam3Right + hBeam3 / 2)
                    y2 = Yc - DrawScale * (t1SCTopBeam3Right + hBeam3 / 2)
                    ' x1 is measured back from Xc by the column depth less the flange thickness,
                    ' and x2 is one box width further right; the section fill below reuses both.
                    x1 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    x2 = x1 + DrawScale * hWboxIColumn
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam3Right, "No")
                End If
                If Plate4Beam3CheckBox.Checked Then
                    y3 = Yc + DrawScale * (hBeam3) / 2
                    y4 = Yc + DrawScale * (hBeam3) / 2
                    x3 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    ' x4 and x5 bound the web gap in the middle of the box: x4 is half of (box
                    ' width minus web thickness) right of x3, and x5 is one web thickness further.
                    x4 = x3 + DrawScale * (hWboxIColumn - tWboxImColumn) / 2
                    x5 = x4 + DrawScale * tWboxImColumn
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam3Right, "No")
                End If
                'top s.c.
                y1 = Yc - DrawScale * (hBeam3 / 2)
                ' The fill reads x1 and x2 from the Plate5 branch and x4, x5 and y4 from the
                ' Plate4 branch, so it is drawn only when both of those boxes and Plate6 are
                ' ticked. Its two pieces leave the web gap between x4 and x5 open.
                If Plate4Beam3CheckBox.Checked Then
                    If Plate5Beam3CheckBox.Checked Then
                        If Plate6Beam3CheckBox.Checked Then
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x1, y1, x4, y4, t1SCBeam3Left)
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x5, y1, x2, y4, t1SCBeam3Left)
                        End If
                    End If
                End If
            End If
        End If

        ' Every beam item is drawn from Xc, the origin that all the offsets below are measured
        ' from.
        x = Xc
        If BeamTools = "Yes" Then
            If Plate3Beam3CheckBox.Checked = True Then
                If t1pBeam3 > 0 Then
                    y = Yc - DrawScale * h1pBeam3 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, b1pBeam3, h1pBeam3, "No")

                    ' The plate is centred vertically on Yc; when it is wider than GapXBeam3, a
                    ' line at the gap distance marks where it crosses the gap.
                    If b1pBeam3 > GapXBeam3 Then
                        x1 = x + DrawScale * GapXBeam3
                        ev.DrawLine(DoshPen03, x1, Yc - DrawScale * h1pBeam3 / 2, x1, Yc + DrawScale * h1pBeam3 / 2)
                    End If
                End If
            End If
            If AngleWebBeam3CheckBox.Checked = True Then
                y = Yc
                DrawAngleViewRight(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")
                If a1LAngleWebBeam3 > GapXBeam3 Then
                    x1 = x + DrawScale * GapXBeam3
                    ev.DrawLine(DoshPen03, x1, Yc - DrawScale * AngleWebLengthBeam3 / 2, x1, Yc + DrawScale * AngleWebLengthBeam3 / 2)
                End If
            End If

            If Plate2Beam3CheckBox.Checked = True Then
                If t1Sbeam3 > 0 Then
                    If n1Sbeam3 > 0 Then
                        ' With a bottom angle, the plate moves right and down by the angle
                        ' thickness, and a bottom plate pushes it t1BottomBeam3 further below the
                        ' flange.
                        If AngleBottomRightBeam3CheckBox.Checked = True Then
                            x1 = x + DrawScale * (s1LAngleBottomBeam3)
                            If Plate0Beam3CheckBox.Checked = True Then
                                y1 = Yc + DrawScale * (hBeam3 / 2 + s1LAngleBottomBeam3 + t1BottomBeam3)

                            Else
                                y1 = Yc + DrawScale * (hBeam3 / 2 + s1LAngleBottomBeam3)
                            End If
                        Else
                            x1 = x
                            If Plate0Beam3CheckBox.Checked Then
                                y1 = Yc + DrawScale * (hBeam3 / 2 + t1BottomBeam3)
                            Else
                                y1 = Yc + DrawScale * (hBeam3 / 2)
                            End If
                        End If
                        MainPlate(ev, Pen, Brush2, DrawScale, x1, y1, b1Sbeam3, h1Sbeam3, 0, 0, 0, 0, b2Sbeam3, h2Sbeam3, 0, 0, 0, "Yes", "No")
                    End If
                End If
            End If


            If Plate1Beam3CheckBox.Checked = True Then


                ' The three outlines share one origin and are drawn longest first, so the shorter
                ' ones overlay it and show where the L1, L2 and L3 segments end.
                y = Yc - DrawScale * (t1TopBeam3 + hBeam3 / 2)
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, (L1TopBeam3 + L2TopBeam3 + L3TopBeam3), t1TopBeam3, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, (L1TopBeam3 + L2TopBeam3), t1TopBeam3, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, (L1TopBeam3), t1TopBeam3, "No")
            End If
            If Plate0Beam3CheckBox.Checked = True Then


                ' The bottom plate starts at the beam's underside and repeats the same
                ' three-segment overlay.
                y = Yc + DrawScale * (hBeam3) / 2
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, (L1BottomBeam3 + L2BottomBeam3 + L3BottomBeam3), t1BottomBeam3, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, (L1BottomBeam3 + L2BottomBeam3), t1BottomBeam3, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, (L1BottomBeam3), t1BottomBeam3, "No")
            End If

            If AngleTopRightBeam3CheckBox.Checked = True Then

                ' The top angle rests on the top plate when one is drawn, otherwise directly on
                ' the beam's top face.
                If Plate1Beam3CheckBox.Checked Then
                    y = Yc - DrawScale * (hBeam3 / 2 + t1TopBeam3)
                Else
                    y = Yc - DrawScale * (hBeam3 / 2)
                End If
                DrawAngleSectionTopRight(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleTopBeam3, s1LAngleTopBeam3, r1LAngleTopBeam3, r2LAngleTopBeam3, e1LAngleTopBeam3)
            End If


            If AngleBottomRightBeam3CheckBox.Checked = True Then
                ' The bottom angle hangs below the bottom plate when one is ticked, otherwise from
                ' the beam's underside.
                If Plate0Beam3CheckBox.Checked Then
                    y = Yc + DrawScale * (hBeam3 / 2 + t1BottomBeam3)
                Else
                    y = Yc + DrawScale * (hBeam3 / 2)
                End If
                DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleBottomBeam3, s1LAngleBottomBeam3, r1LAngleBottomBeam3, r2LAngleBottomBeam3, e1LAngleBottomBeam3)
            End If
        End If

    End Sub

End Class
