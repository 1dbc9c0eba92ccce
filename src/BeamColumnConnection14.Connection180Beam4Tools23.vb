' Draws one selected part of the beam 4 connection onto the paint surface per call: the TopBottom
' string names the part, and its checkbox must also be ticked, so a single call draws at most one
' part group. Each branch turns member dimensions into screen positions by multiplying them by
' DrawScale and offsetting from the centre point Xc, Yc, then passes them to the shared drawing
' helpers. The checked section toolbar button (IPB/IPE, IPE2, box or I) chooses the horizontal
' offsets of the plates and web angles. The coordinates x, y, x1 and x2 are not declared here, so
' they are class-level state and keep the last values written.
Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub Connection180Beam4Tools23(ev, Brush0, Brush1, Brush2, Brush3, Pen, Xc, Yc, DrawScale, FontScale, Weld, Dimension, TopBottom)

        If AngleBottomLeftBeam4CheckBox.Checked = True Then

            If TopBottom = "AngleBottom" Then
                ' The bottom angle is drawn straight at the centre point; the top angle uses the
                ' same helper and the same position but passes "Yes" instead of "No".
                DrawAngleViewTop(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleBottomBeam4, s1LAngleBottomBeam4, AngleLengthBottomBeam4, "No")

            End If
        End If

        If Plate1Beam4CheckBox.Checked = True Then
            If TopBottom = "Plate1" Then
                ' The plate's y is moved up from Yc by its scaled length, e.g. LTopPlate1Beam4 =
                ' 200 and DrawScale = 0.5 give y = Yc - 100.
                y = Yc - DrawScale * LTopPlate1Beam4
                DrawPlate4031(ev, Pen, DrawScale, Brush1, Xc, y, b2TopBeam4, b1TopBeam4, L3TopBeam4, L2TopBeam4, L1TopBeam4, t1TopBeam4, Dimension)
            End If
        End If

        If Plate0Beam4CheckBox.Checked = True Then
            If TopBottom = "Plate0" Then
                y = Yc - DrawScale * LBottomPlate0Beam4
                DrawPlate4031(ev, Pen, DrawScale, Brush0, Xc, y, b2BottomBeam4, b1BottomBeam4, L3BottomBeam4, L2BottomBeam4, L1BottomBeam4, t1BottomBeam4, Dimension)
            End If
        End If


        If Plate2Beam4CheckBox.Checked = True Then
            If TopBottom = "Plate2" Then
                y = Yc - DrawScale * b1Sbeam4

                ' Only counts 1, 2 and 3 are handled; any other value draws no plates.
                If n1Sbeam4NumericUpDown.Value = 1 Then
                    ' One plate is shifted left by half its scaled thickness, e.g. t1Sbeam4 = 10
                    ' at scale 1 gives x = Xc - 5.
                    x = Xc - DrawScale * t1Sbeam4 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                End If

                If n1Sbeam4NumericUpDown.Value = 2 Then
                    ' Two plates are mirrored about Xc with a gap of b1BottomBeam4/3. With
                    ' b1BottomBeam4 = 120, t1Sbeam4 = 10 and scale 1, the left plate starts at Xc
                    ' - 30 and the right at Xc + 20, so both inner faces are 20 from the centre.
                    x = Xc - DrawScale * (t1Sbeam4 + b1BottomBeam4 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                    x = Xc + DrawScale * (b1BottomBeam4 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                End If

                If n1Sbeam4NumericUpDown.Value = 3 Then
                    ' Three plates: one at the centre and two whose inner edges sit
                    ' b1BottomBeam4/4 either side of Xc, the left one moved further by its own
                    ' thickness so the pair is mirrored.
                    x = Xc - DrawScale * t1Sbeam4 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                    x = Xc + DrawScale * b1BottomBeam4 / 4
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                    x = Xc - DrawScale * (b1BottomBeam4 / 4 + t1Sbeam4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                End If
            End If
        End If

        If Plate3Beam4CheckBox.Checked = True Then
            If TopBottom = "Plate3" Then
                y = Yc - DrawScale * b1pBeam4
                ' The section-type tests are independent Ifs, so if more than one button is
                ' checked, plates for each checked type are drawn. IPB/IPE gets a single plate on
                ' the right face, half of sPBeam4 from the centre.
                If IPBBeam4ToolStripButton2En.Checked = True Or IPEBeam4ToolStripButton2En.Checked = True Then
                    x = Xc + DrawScale * (sPBeam4 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                End If
                If IPE2Beam4ToolStripButton2En.Checked = True Then
                    ' IPE2 gets two mirrored plates beyond (a04 + sPBeam4)/2 + tWPlateBeam4; the
                    ' left x also subtracts t1pBeam4 because the plate's x is its left edge.
                    x = Xc + DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                    x = Xc - DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4 + t1pBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                End If
                If BoxBeam4ToolStripButton2En.Checked = True Then
                    ' For the box section the plates sit at half the width bBeam4, pulled in by
                    ' half the wall thickness tWboxIBeam4.
                    x = Xc + DrawScale * (bBeam4 / 2 - tWboxIBeam4 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                    x = Xc - DrawScale * (bBeam4 / 2 + t1pBeam4 - tWboxIBeam4 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                End If
                If IBeam4ToolStripButton2En.Checked = True Then
                    x = Xc + DrawScale * (tWboxImBeam4 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                End If
            End If
        End If

        If AngleWebBeam4CheckBox.Checked = True Then
            If TopBottom = "AngleWeb" Then
                y = Yc
                If IPBBeam4ToolStripButton2En.Checked = True Or IPEBeam4ToolStripButton2En.Checked = True Then
                    ' When Plate3 is ticked, the angle positions move outward by the plate
                    ' thickness so the angles sit beside the plates drawn in the Plate3 branch.
                    ' For IPB/IPE only x2 moves, matching the single right-hand plate.
                    If Plate3Beam4CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * (sPBeam4 / 2 + tWPlateBeam4)
                        x2 = Xc + DrawScale * (sPBeam4 / 2 + t1pBeam4)
                    Else
                        x1 = Xc - DrawScale * (sPBeam4 / 2 + tWPlateBeam4)
                        x2 = Xc + DrawScale * (sPBeam4 / 2)
                    End If

                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                End If

                If IPE2Beam4ToolStripButton2En.Checked = True Then
                    ' Both sides shift by t1pBeam4 here because the IPE2 branch draws a plate on
                    ' each side.
                    If Plate3Beam4CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4 + t1pBeam4)
                        x2 = Xc + DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4 + t1pBeam4)
                    Else
                        x1 = Xc - DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4)
                        x2 = Xc + DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4)
                    End If

                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                End If

                If BoxBeam4ToolStripButton2En.Checked = True Then
                    If Plate3Beam4CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * (bBeam4 / 2 + t1pBeam4 - tWboxIBeam4 / 2)
                        x2 = Xc + DrawScale * (bBeam4 / 2 + t1pBeam4 - tWboxIBeam4 / 2)
                    Else
                        x1 = Xc - DrawScale * (bBeam4 / 2 - tWboxIBeam4 / 2)
                        x2 = Xc + DrawScale * (bBeam4 / 2 - tWboxIBeam4 / 2)
                    End If

                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                End If

                If IBeam4ToolStripButton2En.Checked = True Then
                    If Plate3Beam4CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * (tWboxImBeam4 / 2)
                        x2 = Xc + DrawScale * (tWboxImBeam4 / 2 + t1pBeam4)
                    Else
                        x1 = Xc - DrawScale * (tWboxImBeam4 / 2)
                        x2 = Xc + DrawScale * (tWboxImBeam4 / 2)
                    End If

                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                End If

            End If


        End If

        If AngleTopLeftBeam4CheckBox.Checked = True Then
            If TopBottom = "AngleTop" Then
                ' Same position as the bottom angle, but with the top angle's dimensions and "Yes"
                ' as the last argument.
                DrawAngleViewTop(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleTopBeam4, s1LAngleTopBeam4, AngleLengthTopBeam4, "Yes")

            End If
        End If

    End Sub

End Class
