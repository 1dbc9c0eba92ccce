' Draws one group of beam 1 connection parts, picked by the string TopBottom and the matching form
' control, at a position taken from Xc and Yc and scaled by DrawScale. Each block needs both its
' check box to be checked and its own TopBottom key, and the keys are distinct, so one call draws
' at most one group. Offsets are worked out in model units and multiplied by DrawScale. They are
' stored in the shared fields x, y, y1 and y2, then passed to DrawAngleViewRight, DrawPlate4030,
' DrawPlateH or the angle section routines. The plate and angle sizes come from form-level fields,
' and the parameters arrive as Object, so the string comparisons are late-bound.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Sub Connection000Beam1Tools23(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Pen As Object, ByVal Xc As Object,
                               ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, ByVal Dimension As Object, ByVal TopBottom As Object)
        If AngleBottomRightBeam1CheckBox.Checked Then
            If TopBottom = "AngleBottom" Then
                x = Xc
                y = Yc
                DrawAngleViewRight(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleBottomBeam1, s1LAngleBottomBeam1, AngleLengthBottomBeam1, "No")
            End If
        End If

        If Plate1Beam1CheckBox.Checked Then
            If TopBottom = "Plate1" Then
                DrawPlate4030(ev, Pen, DrawScale, Brush1, Xc, Yc, b1TopBeam1, b2TopBeam1, L1TopBeam1, L2TopBeam1, L3TopBeam1, t1TopBeam1, Dimension)
            End If
        End If

        If Plate0Beam1CheckBox.Checked Then
            If TopBottom = "Plate0" Then
                DrawPlate4030(ev, Pen, DrawScale, Brush0, Xc, Yc, b1BottomBeam1, b2BottomBeam1, L1BottomBeam1, L2BottomBeam1, L3BottomBeam1, t1BottomBeam1, Dimension)
            End If
        End If

        If Plate2Beam1CheckBox.Checked Then
            If TopBottom = "Plate2" Then
                If AngleBottomRightBeam1CheckBox.Checked Then
                    x = Xc + DrawScale * s1LAngleBottomBeam1
                Else
                    x = Xc
                End If
                If n1Sbeam1NumericUpDown.Value = 1 Then
                    y = Yc - DrawScale * t1Sbeam1 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                ElseIf n1Sbeam1NumericUpDown.Value = 2 Then
                    y = Yc - DrawScale * (t1Sbeam1 + b1BottomBeam1 / 6)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                    y = Yc + DrawScale * (b1BottomBeam1 / 6)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                ElseIf n1Sbeam1NumericUpDown.Value = 3 Then
                    y = Yc - DrawScale * t1Sbeam1 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                    y = Yc - DrawScale * (t1Sbeam1 + b1BottomBeam1 / 4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                    y = Yc + DrawScale * (b1BottomBeam1 / 4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam1, t1Sbeam1, "No")
                End If
            End If
        End If

        If Plate3Beam1CheckBox.Checked Then
            If TopBottom = "Plate3" Then
                x = Xc
                If IPBBeam1ToolStripButton2En.Checked Or IPEBeam1ToolStripButton2En.Checked Then
                    y = Yc + DrawScale * sPBeam1 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                End If
                If IPE2Beam1ToolStripButton2En.Checked Then
                    y = Yc + DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                    y = Yc - DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1 + t1pBeam1)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                End If
                If BoxBeam1ToolStripButton2En.Checked Then
                    y = Yc + DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                    y = Yc - DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                End If
                If IBeam1ToolStripButton2En.Checked Then
                    y = Yc + DrawScale * (tWboxImBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam1, t1pBeam1, "No")
                End If
            End If
        End If

        If AngleWebBeam1CheckBox.Checked Then
            If TopBottom = "AngleWeb" Then
                x = Xc
                If IPBBeam1ToolStripButton2En.Checked Or IPEBeam1ToolStripButton2En.Checked Then
                    If Plate3Beam1CheckBox.Checked Then
                        y1 = Yc - DrawScale * (sPBeam1 / 2 + tWPlateBeam1)
                        y2 = Yc + DrawScale * (sPBeam1 / 2 + t1pBeam1)
                    Else
                        y1 = Yc - DrawScale * (sPBeam1 / 2 + tWPlateBeam1)
                        y2 = Yc + DrawScale * (sPBeam1 / 2)
                    End If
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                End If
                If IPE2Beam1ToolStripButton2En.Checked Then
                    If Plate3Beam1CheckBox.Checked Then
                        y1 = Yc - DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1 + t1pBeam1)
                        y2 = Yc + DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1 + t1pBeam1)
                    Else
                        y1 = Yc - DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1)
                        y2 = Yc + DrawScale * ((a01 + sPBeam1) / 2 + tWPlateBeam1)
                    End If
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                End If
                If BoxBeam1ToolStripButton2En.Checked Then
                    If Plate3Beam1CheckBox.Checked Then
                        y1 = Yc - DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2)
                        y2 = Yc + DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2)
                    Else
                        y1 = Yc - DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2)
                        y2 = Yc + DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2)
                    End If
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                End If
                If IBeam1ToolStripButton2En.Checked Then
                    If Plate3Beam1CheckBox.Checked Then
                        y1 = Yc - DrawScale * (tWboxImBeam1 / 2)
                        y2 = Yc + DrawScale * (tWboxImBeam1 / 2 + t1pBeam1)
                    Else
                        y1 = Yc - DrawScale * (tWboxImBeam1 / 2)
                        y2 = Yc + DrawScale * (tWboxImBeam1 / 2)
                    End If
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
                End If
            End If
        End If

        If AngleTopRightBeam1CheckBox.Checked Then
            If TopBottom = "AngleTop" Then
                x = Xc
                y = Yc
                DrawAngleViewRight(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleTopBeam1, s1LAngleTopBeam1, AngleLengthTopBeam1, "Yes")
            End If
        End If
    End Sub

End Class
