' Draws one part of the Beam3 connection onto the graphics target passed as ev, and only when that
' part's checkbox is checked and TopBottom names it. Each block works out a position from the
' centre point Xc, Yc and DrawScale times the Beam3 dimension fields, then hands it to a plate or
' angle drawing helper. Every block tests a different TopBottom value, so one call draws only one
' kind of part, and the caller must call once for each part it wants. The x, y, x1 and x2
' positions are class-level fields that this method overwrites.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form
    Public Sub Connection000Beam3Tools23(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, ByVal Dimension As Object, ByVal TopBottom As Object)
        ''''Draw Beam3Type
        ''''AngleBottom
        If AngleBottomRightBeam3CheckBox.Checked = True Then
            If TopBottom = "AngleBottom" Then
                ' The bottom angle is drawn at Xc, Yc without any offset. It differs from the
                ' top-angle call below only in its Beam3 fields and the final "No" argument.
                ModuleConnections.DrawAngleViewTop(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleBottomBeam3, s1LAngleBottomBeam3, AngleLengthBottomBeam3, "No")
            End If
        End If
        ''''Beam3Plate1
        If Plate1Beam3CheckBox.Checked = True Then
            If TopBottom = "Plate1" Then
                ' Raises the plate origin above Yc by the scaled plate length. For example,
                ' Yc=300, DrawScale=2 and LTopPlate1Beam3=50 give y=200.
                y = Yc - DrawScale * LTopPlate1Beam3
                DrawPlate4031(ev, Pen, DrawScale, Brush1, Xc, y, b2TopBeam3, b1TopBeam3, L3TopBeam3, L2TopBeam3, L1TopBeam3, t1TopBeam3, Dimension)
            End If
        End If
        ''''Beam3Plate0
        If Plate0Beam3CheckBox.Checked = True Then
            If TopBottom = "Plate0" Then
                ' Uses the same placement as Plate1, but with the bottom-plate fields and Brush0.
                y = Yc - DrawScale * LBottomPlate0Beam3
                DrawPlate4031(ev, Pen, DrawScale, Brush0, Xc, y, b2BottomBeam3, b1BottomBeam3, L3BottomBeam3, L2BottomBeam3, L1BottomBeam3, t1BottomBeam3, Dimension)
            End If
        End If
        ''''Beam3Plate2
        If Plate2Beam3CheckBox.Checked = True Then
            If TopBottom = "Plate2" Then
                ' The height passed to DrawPlateV is b1Sbeam3, and y is raised by that same
                ' amount.
                y = Yc - DrawScale * b1Sbeam3
                ' Only the counts 1, 2 and 3 are handled. Any other value draws no Plate2.
                If n1Sbeam3NumericUpDown.Value = 1 Then
                    ' A single plate is offset by half its thickness. If DrawPlateV extends the
                    ' plate to the right of x, this centres it on Xc.
                    x = Xc - DrawScale * t1Sbeam3 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                End If
                If n1Sbeam3NumericUpDown.Value = 2 Then
                    ' The two plates mirror each other about Xc, and their facing sides are
                    ' b1BottomBeam3/6 from the centre. With Xc=0, DrawScale=1, b1BottomBeam3=120
                    ' and t1Sbeam3=10, the left plate gets x=-30 and the right plate gets x=20.
                    x = Xc - DrawScale * (t1Sbeam3 + b1BottomBeam3 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                    x = Xc + DrawScale * (b1BottomBeam3 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                End If
                If n1Sbeam3NumericUpDown.Value = 3 Then
                    ' With three plates, the middle one is centred as in the one-plate case. The
                    ' outer two mirror each other at b1BottomBeam3/4 from Xc.
                    x = Xc - DrawScale * t1Sbeam3 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                    x = Xc + DrawScale * b1BottomBeam3 / 4
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                    x = Xc - DrawScale * (b1BottomBeam3 / 4 + t1Sbeam3)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam3, t1Sbeam3)
                End If
            End If
        End If
        ''''Beam3Plate3
        If Plate3Beam3CheckBox.Checked = True Then
            If TopBottom = "Plate3" Then
                y = Yc - DrawScale * b1pBeam3
                ' The section buttons are tested in separate Ifs. If more than one is checked,
                ' each of them draws its own plates.
                If IPBBeam3ToolStripButton2En.Checked Or IPEBeam3ToolStripButton2En.Checked Then
                    ' Draws one plate to the left of the sPBeam3 gap.
                    x = Xc - DrawScale * (sPBeam3 / 2 + t1pBeam3)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                End If
                If IPE2Beam3ToolStripButton2En.Checked Then
                    ' The right plate starts outside the a03 plus sPBeam3 span and tWPlateBeam3.
                    ' The left x also subtracts t1pBeam3, so that plate ends at the mirrored
                    ' position.
                    x = Xc + DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                    x = Xc - DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3 + t1pBeam3)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                End If
                If BoxBeam3ToolStripButton2En.Checked Then
                    ' For the box section, the plates are set from half of bBeam3 less half of
                    ' tWboxIBeam3, which makes the two sides symmetric about Xc.
                    x = Xc + DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                    x = Xc - DrawScale * ((bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2))
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                End If
                If IBeam3ToolStripButton2En.Checked Then
                    ' Draws one plate to the left of tWboxImBeam3, as in the IPB/IPE case.
                    x = Xc - DrawScale * (tWboxImBeam3 / 2 + t1pBeam3)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam3, b1pBeam3, "No")
                End If

            End If
        End If
        ''''Beam3Angle    
        If AngleWebBeam3CheckBox.Checked = True Then
            If TopBottom = "AngleWeb" Then
                ' The web angles are drawn on the centre line Yc.
                y = Yc
                If IPBBeam3ToolStripButton2En.Checked Or IPEBeam3ToolStripButton2En.Checked Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * (sPBeam3 / 2 + t1pBeam3)
                        x2 = Xc + DrawScale * (sPBeam3 / 2 + tWPlateBeam3)
                    Else
                        x1 = Xc - DrawScale * (sPBeam3 / 2)
                        x2 = Xc + DrawScale * (sPBeam3 / 2 + tWPlateBeam3)
                    End If
                    ' Both helpers receive the same angle data, so the left and right angles
                    ' differ only in where they are placed.
                    ModuleConnections.DrawAngleSectionTopLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                    ModuleConnections.DrawAngleSectionTopRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                End If
                If IPE2Beam3ToolStripButton2En.Checked Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3 + t1pBeam3)
                        x2 = Xc + DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3 + t1pBeam3)
                    Else
                        x1 = Xc - DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3)
                        x2 = Xc + DrawScale * ((a03 + sPBeam3) / 2 + tWPlateBeam3)
                    End If
                    ModuleConnections.DrawAngleSectionTopLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                    ModuleConnections.DrawAngleSectionTopRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                End If
                If BoxBeam3ToolStripButton2En.Checked Then
                    ' The box case also puts Plate3 on both sides, so the angles shift
                    ' symmetrically by t1pBeam3.
                    If Plate3Beam3CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * (bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2)
                        x2 = Xc + DrawScale * (bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2)
                    Else
                        x1 = Xc - DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2)
                        x2 = Xc + DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2)
                    End If
                    ModuleConnections.DrawAngleSectionTopLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                    ModuleConnections.DrawAngleSectionTopRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                End If
                If IBeam3ToolStripButton2En.Checked Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        x1 = Xc - DrawScale * (tWboxImBeam3 / 2 + t1pBeam3)
                        x2 = Xc + DrawScale * (tWboxImBeam3 / 2)
                    Else
                        x1 = Xc - DrawScale * (tWboxImBeam3 / 2)
                        x2 = Xc + DrawScale * (tWboxImBeam3 / 2)
                    End If
                    ModuleConnections.DrawAngleSectionTopLeft(ev, ev, DrawScale, x1, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                    ModuleConnections.DrawAngleSectionTopRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
                End If
            End If
        End If
        ''''AngleTopRight 
        If AngleTopRightBeam3CheckBox.Checked = True Then
            If TopBottom = "AngleTop" Then
                ' The top angle uses the same call as the bottom angle, with the top fields and
                ' "Yes" as the final argument.
                ModuleConnections.DrawAngleViewTop(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleTopBeam3, s1LAngleTopBeam3, AngleLengthTopBeam3, "Yes")
            End If
        End If


    End Sub
End Class
