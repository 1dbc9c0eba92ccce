' Draws one part of the first beam's connection onto the paint surface passed in ev, picked by the
' TopBottom string: the bottom or top angle, plate 0, plate 1, plate 2, plate 3 or the web angles.
' Each block draws only when its check box is ticked and TopBottom holds its own keyword, and no
' two blocks share a keyword, so a call draws one part at most. Positions are built from the
' origin Xc, Yc plus model sizes times DrawScale, using size fields kept on the form. Where the
' section type matters, the checked beam-type button picks the vertical offsets.
Imports System.Math

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    'The First Beam Tools
    Sub Connection180Beam1Tools23(ev, Brush0, Brush1, Brush2, Brush3, Pen, Xc, Yc, DrawScale, FontScale, Weld, Dimension, TopBottom)
        Dim PlTopPosition, PlBottomPosition As Single
        ' Each angle sits at the outer end of its plate, whose length is the sum of its three
        ' segments; with segments 100, 50 and 30 the top plate ends at 180, so a 60 wide angle
        ' starts at Xc + DrawScale * 120.
        PlTopPosition = L1TopBeam1 + L2TopBeam1 + L3TopBeam1
        PlBottomPosition = L1BottomBeam1 + L2BottomBeam1 + L3BottomBeam1
        'Bottom angle Right
        If AngleBottomRightBeam1CheckBox.Checked = True Then
            If TopBottom = "AngleBottom" Then
                ' The left edge is set back by the angle width a1 so that the angle ends flush
                ' with the bottom plate's end.
                x = Xc + DrawScale * (PlBottomPosition - a1LAngleBottomBeam1)
                y = Yc
                DrawAngleViewLeft(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleBottomBeam1, s1LAngleBottomBeam1, AngleLengthBottomBeam1, "No")
            End If
        End If

        ' Plate 1 and plate 0 use the same routine; they differ only in brush and in taking the
        ' top or bottom size set.
        If Plate1Beam1CheckBox.Checked = True Then
            If TopBottom = "Plate1" Then
                DrawPlate4030(ev, Pen, DrawScale, Brush1, Xc, Yc, b2TopBeam1, b1TopBeam1, L3TopBeam1, L2TopBeam1, L1TopBeam1, t1TopBeam1, Dimension)
            End If
        End If

        If Plate0Beam1CheckBox.Checked = True Then
            If TopBottom = "Plate0" Then
                DrawPlate4030(ev, Pen, DrawScale, Brush0, Xc, Yc, b2BottomBeam1, b1BottomBeam1, L3BottomBeam1, L2BottomBeam1, L1BottomBeam1, t1BottomBeam1, Dimension)
            End If
        End If
        'PlateH Bottom Right
        If Plate2Beam1CheckBox.Checked = True Then
            If TopBottom = "Plate2" Then
                ' When the bottom angle is also drawn, these plates move left by the angle's leg
                ' thickness so the two parts do not overlap.
                If AngleBottomRightBeam1CheckBox.Checked = True Then
                    x = Xc - DrawScale * s1LAngleBottomBeam1
                Else
                    x = Xc
                End If

                ' Only counts of 1, 2 and 3 are handled; any other spinner value draws no plate
                ' here.
                If n1Sbeam1NumericUpDown.Value = 1 Then
                    ' A single plate is centred on Yc, so its y sits half a thickness above.
                    y = Yc - DrawScale * t1Sbeam1 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                End If
                If n1Sbeam1NumericUpDown.Value = 2 Then
                    ' Two plates are spaced b1BottomBeam1 / 6 from the centre line; with b1 = 120
                    ' and t1 = 10 at scale 1 the two y values are Yc - 30 and Yc + 20.
                    y = Yc - DrawScale * (t1Sbeam1 + b1BottomBeam1 / 6)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                    y = Yc + DrawScale * (b1BottomBeam1 / 6)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                End If
                If n1Sbeam1NumericUpDown.Value = 3 Then
                    ' Three plates place one on the centre line and the other two b1BottomBeam1 /
                    ' 4 above and below it.
                    y = Yc - DrawScale * t1Sbeam1 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                    y = Yc - DrawScale * (t1Sbeam1 + b1BottomBeam1 / 4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                    y = Yc + DrawScale * (b1BottomBeam1 / 4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                End If

            End If
        End If
        'Plate3
        If Plate3Beam1CheckBox.Checked = True Then
            If TopBottom = "Plate3" Then
                ' Plate 3 extends to the left of Xc by its own width b1pBeam1.
                x = Xc - DrawScale * b1pBeam1
                If IPBBeam1ToolStripButton2En.Checked = True Or IPEBeam1ToolStripButton2En.Checked = True Then
                    ' For IPB and IPE sections a single plate 3 lies just below the web, half the
                    ' web thickness under Yc.
                    y = Yc + DrawScale * (sPBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                End If
                If IPE2Beam1ToolStripButton2En.Checked = True Then
                    ' The paired section needs a plate on each side, spaced past half of a01 plus
                    ' the web and the web plate thickness; the upper one also moves up by its own
                    ' thickness.
                    y = Yc + DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                    y = Yc - DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1 + t1pBeam1)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                End If
                If BoxBeam1ToolStripButton2En.Checked = True Then
                    ' For the box section the plates sit on the inner side of each wall, the half
                    ' wall thickness being taken off the half depth.
                    y = Yc + DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                    y = Yc - DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                End If
                If IBeam1ToolStripButton2En.Checked = True Then
                    y = Yc - DrawScale * (tWboxImBeam1 / 2 + t1pBeam1)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                End If
            End If
        End If
        'Web Angles
        If AngleWebBeam1CheckBox.Checked = True Then
            If TopBottom = "AngleWeb" Then
                ' Web angles always start at Xc; only the vertical position depends on section
                ' type and on plate 3.
                x = Xc
                'IPE
                If IPBBeam1ToolStripButton2En.Checked = True Or IPEBeam1ToolStripButton2En.Checked = True Then
                    ' For IPB and IPE, plate 3 lies below the web, so only the lower angle moves
                    ' down by the plate thickness.
                    If Plate3Beam1CheckBox.Checked = True Then
                        y1 = Yc - DrawScale * (sPBeam1 / 2 + tWPlateBeam1)
                        y2 = Yc + DrawScale * (sPBeam1 / 2 + t1pBeam1)
                    Else
                        y1 = Yc - DrawScale * (sPBeam1 / 2 + tWPlateBeam1)
                        y2 = Yc + DrawScale * (sPBeam1 / 2)
                    End If
                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                End If
                If IPE2Beam1ToolStripButton2En.Checked = True Then
                    If Plate3Beam1CheckBox.Checked = True Then
                        ' For the paired section, plate 3 sits on both sides, so both angles move
                        ' outward by its thickness.
                        y1 = Yc - DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1 + t1pBeam1)
                        y2 = Yc + DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1 + t1pBeam1)
                    Else
                        y1 = Yc - DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1)
                        y2 = Yc + DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1)
                    End If
                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                End If
                'BOX
                If BoxBeam1ToolStripButton2En.Checked = True Then
                    If Plate3Beam1CheckBox.Checked = True Then
                        ' For the box section, both angles move outward by the plate thickness
                        ' when plate 3 is present, matching the two plates drawn at the box walls.
                        y1 = Yc - DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2)
                        y2 = Yc + DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2)
                    Else
                        y1 = Yc - DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2)
                        y2 = Yc + DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2)
                    End If
                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                End If
                'I
                If IBeam1ToolStripButton2En.Checked = True Then
                    If Plate3Beam1CheckBox.Checked = True Then
                        y1 = Yc - DrawScale * (tWboxImBeam1 / 2 + t1pBeam1)
                        y2 = Yc + DrawScale * (tWboxImBeam1 / 2)
                    Else
                        y1 = Yc - DrawScale * (tWboxImBeam1 / 2)
                        y2 = Yc + DrawScale * (tWboxImBeam1 / 2)
                    End If
                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                End If
            End If
        End If
        'Top angle&Plate
        If AngleTopRightBeam1CheckBox.Checked = True Then
            If TopBottom = "AngleTop" Then
                ' The top angle uses the same end-of-plate placement as the bottom angle, based on
                ' the top plate length.
                x = Xc + DrawScale * (PlTopPosition - a1LAngleTopBeam1)
                y = Yc
                ' Apart from the top sizes, this call differs from the bottom angle call only in
                ' passing "Yes" instead of "No" as the last argument.
                DrawAngleViewLeft(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleTopBeam1, s1LAngleTopBeam1, AngleLengthTopBeam1, "Yes")
            End If
        End If

    End Sub

End Class
