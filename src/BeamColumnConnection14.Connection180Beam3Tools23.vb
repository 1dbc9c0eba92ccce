' Draws one part of the third beam's connection detail onto the paint target ev, chosen by the
' TopBottom key: the bottom or top angle, plate 0 or 1, web stiffener plates, side plates or web
' angles. A part is drawn only when its check box is ticked and the key matches its name, so a
' call draws a single kind of part and the caller passes one key per part to build the full view.
' Every position is measured from the centre Xc, Yc, scaled by DrawScale, and handed to the
' drawing routines of ModuleConnections. The x, y, x1 and x2 written here are not declared in this
' method, so their values live on outside the call.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub Connection180Beam3Tools23(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, ByVal Dimension As Object, ByVal TopBottom As Object)


        ' The bottom and top angles both go through DrawAngleViewBottom at Xc, Yc; they differ in
        ' which leg, thickness and length fields they read and in the final flag, "No" here and
        ' "Yes" for the top angle.
        If AngleBottomRightBeam3CheckBox.Checked = True Then
            If TopBottom = "AngleBottom" Then
                Call ModuleConnections.DrawAngleViewBottom(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleBottomBeam3, s1LAngleBottomBeam3, AngleLengthBottomBeam3, "No")
            End If
        End If

        ' Plate1 and Plate0 share DrawPlate4031 but read the Top and Bottom field sets, drawn with
        ' Brush1 and Brush0 respectively.
        If Plate1Beam3CheckBox.Checked = True Then
            If TopBottom = "Plate1" Then
                Call ModuleConnections.DrawPlate4031(ev, Pen, DrawScale, Brush1, Xc, Yc, b1TopBeam3, b2TopBeam3, L1TopBeam3, L2TopBeam3, L3TopBeam3, t1TopBeam3, Dimension)
            End If
        End If

        If Plate0Beam3CheckBox.Checked = True Then
            If TopBottom = "Plate0" Then
                Call ModuleConnections.DrawPlate4031(ev, Pen, DrawScale, Brush0, Xc, Yc, b1BottomBeam3, b2BottomBeam3, L1BottomBeam3, L2BottomBeam3, L3BottomBeam3, t1BottomBeam3, Dimension)
            End If
        End If

        If Plate2Beam3CheckBox.Checked = True Then
            If TopBottom = "Plate2" Then

                ' All stiffener plates share this vertical centre; only x changes per plate.
                y = Yc


                ' Only counts of 1, 2 or 3 draw anything; any other value leaves this block
                ' without drawing.
                If n1Sbeam3NumericUpDown.Value = 1 Then
                    ' With DrawScale 2 and t1Sbeam3 10, x = Xc - 10.
                    x = Xc - ((DrawScale * t1Sbeam3) / 2)
                    Call ModuleConnections.DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                End If

                If n1Sbeam3NumericUpDown.Value = 2 Then
                    ' The left plate's x is moved left by an extra plate thickness. With DrawScale
                    ' 2, t1Sbeam3 10 and b1BottomBeam3 180, the two x values are Xc - 2*(10+30) =
                    ' Xc - 80 and Xc + 2*30 = Xc + 60.
                    x = Xc - (DrawScale * (t1Sbeam3 + (b1BottomBeam3 / 6)))
                    Call ModuleConnections.DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                    x = Xc + (DrawScale * (b1BottomBeam3 / 6))
                    Call ModuleConnections.DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                End If

                If n1Sbeam3NumericUpDown.Value = 3 Then
                    ' Three plates are the single centre plate plus a pair at a quarter of
                    ' b1BottomBeam3; with the numbers above the pair sits at Xc + 90 and Xc -
                    ' 2*(45+10) = Xc - 110.
                    x = Xc - ((DrawScale * t1Sbeam3) / 2)
                    Call ModuleConnections.DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                    x = Xc + ((DrawScale * b1BottomBeam3) / 4)
                    Call ModuleConnections.DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                    x = Xc - (DrawScale * ((b1BottomBeam3 / 4) + t1Sbeam3))
                    Call ModuleConnections.DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                End If

            End If
        End If

        If Plate3Beam3CheckBox.Checked = True Then
            If TopBottom = "Plate3" Then

                y = Yc

                ' The section buttons are tested one after another, not as Else branches, so if
                ' more than one is checked each draws its plates over the last.
                If IPBBeam3ToolStripButton2En.Checked = True Or IPEBeam3ToolStripButton2En.Checked = True Then
                    ' IPB and IPE get one plate only, placed on the right at half of sPBeam3 from
                    ' the centre.
                    x = Xc + DrawScale * (sPBeam3 / 2)
                    Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                End If

                If IPE2Beam3ToolStripButton2En.Checked = True Then
                    ' IPE2 gets a pair placed past (a03 + sPBeam3)/2 + tWPlateBeam3; the left one
                    ' subtracts an extra t1pBeam3.
                    x = Xc + DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3)
                    Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                    x = Xc - DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3 + t1pBeam3)
                    Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")

                End If

                If BoxBeam3ToolStripButton2En.Checked = True Then
                    ' The box pair sits half a box web in from bBeam3/2 on each side, the left
                    ' again shifted by t1pBeam3.
                    x = Xc + DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2)
                    Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                    x = Xc - DrawScale * (bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2)
                    Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                End If


                If IBeam3ToolStripButton2En.Checked = True Then
                    x = Xc + DrawScale * (tWboxImBeam3 / 2)
                    Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                End If

            End If
        End If

        If AngleWebBeam3CheckBox.Checked = True Then
            If TopBottom = "AngleWeb" Then
                ' The angle pair is placed at x1 on the left and x2 on the right, both at the
                ' shared centre y.
                y = Yc
                If IPBBeam3ToolStripButton2En.Checked = True Or IPEBeam3ToolStripButton2En.Checked = True Then

                    ' When Plate3 is also drawn, the right angle moves out by t1pBeam3 to clear
                    ' the plate; the left x does not change because only a right plate is drawn
                    ' for these sections.
                    If Plate3Beam3CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * (sPBeam3 / 2 + tWPlateBeam3)
                        x2 = Xc + DrawScale * (sPBeam3 / 2 + t1pBeam3)
                    Else
                        x1 = Xc - DrawScale * (sPBeam3 / 2 + tWPlateBeam3)
                        x2 = Xc + DrawScale * (sPBeam3 / 2)

                    End If

                    Call ModuleConnections.DrawAngleSectionBattomLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                    Call ModuleConnections.DrawAngleSectionBattomRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)

                End If


                If IPE2Beam3ToolStripButton2En.Checked = True Then
                    ' Both angles move out by t1pBeam3 here, matching the IPE2 plates on both
                    ' sides.
                    If Plate3Beam3CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3 + t1pBeam3)
                        x2 = Xc + DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3 + t1pBeam3)
                    Else
                        x1 = Xc - DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3)
                        x2 = Xc + DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3)
                    End If

                    Call ModuleConnections.DrawAngleSectionBattomLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                    Call ModuleConnections.DrawAngleSectionBattomRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)

                End If

                If BoxBeam3ToolStripButton2En.Checked = True Then
                    ' As with IPE2, the box has plates on both sides, so both angle positions
                    ' shift by t1pBeam3.
                    If Plate3Beam3CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * (bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2)
                        x2 = Xc + DrawScale * (bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2)
                    Else
                        x1 = Xc - DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2)
                        x2 = Xc + DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2)

                    End If
                    Call ModuleConnections.DrawAngleSectionBattomLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                    Call ModuleConnections.DrawAngleSectionBattomRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)

                End If

                If IBeam3ToolStripButton2En.Checked = True Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * (tWboxImBeam3 / 2)
                        x2 = Xc + DrawScale * (tWboxImBeam3 / 2 + t1pBeam3)

                    Else
                        x1 = Xc - DrawScale * (tWboxImBeam3 / 2)
                        x2 = Xc + DrawScale * (tWboxImBeam3 / 2)

                    End If

                    Call ModuleConnections.DrawAngleSectionBattomLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                    Call ModuleConnections.DrawAngleSectionBattomRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)

                End If

            End If
        End If


        ' Same routine as the bottom angle, reading the top angle's fields with the flag "Yes".
        If AngleTopRightBeam3CheckBox.Checked = True Then
            If TopBottom = "AngleTop" Then
                Call ModuleConnections.DrawAngleViewBottom(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleTopBeam3, s1LAngleTopBeam3, AngleLengthTopBeam3, "Yes")

            End If
        End If


    End Sub

End Class
