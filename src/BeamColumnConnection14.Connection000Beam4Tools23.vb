' Draws one part of the beam 4 connection detail on a form, chosen by the TopBottom string and
' shown only when that part's check box is ticked. The parts are the bottom and top angles, two
' end plates, the vertical plates, the side plates and a pair of angle sections at the web. Each
' branch computes left-edge x positions from the centre Xc and the DrawScale factor, then hands
' them to shared drawing routines. The positions go through the class fields x, y and x2 and the
' module field ModuleBasePlate.x1, so any other code reading these after a call sees the last part
' drawn.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Call once per part, passing its tag. A tag that matches no branch, or whose check box is
    ''' clear, draws nothing. Because TopBottom is untyped, each "=" test is resolved at run time.
    ''' </summary>
    Public Sub Connection000Beam4Tools23(ByVal ev, ByVal Brush0, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal Dimension, ByVal TopBottom)

        ' The bottom and top angles share DrawAngleViewBottom. They differ only in their size
        ' fields and the final "No"/"Yes" argument.
        If AngleBottomLeftBeam4CheckBox.Checked = True Then
            If TopBottom = "AngleBottom" Then
                DrawAngleViewBottom(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleBottomBeam4, s1LAngleBottomBeam4, AngleLengthBottomBeam4, "No")
            End If
        End If
        ' Plate1 is drawn with the Top dimension fields and Brush1, and Plate0 with the Bottom
        ' fields and Brush0, through the same DrawPlate4031 routine.
        If Plate1Beam4CheckBox.Checked = True Then
            If TopBottom = "Plate1" Then
                DrawPlate4031(ev, Pen, DrawScale, Brush1, Xc, Yc, b1TopBeam4, b2TopBeam4, L1TopBeam4, L2TopBeam4, L3TopBeam4, t1TopBeam4, Dimension)
            End If
        End If
        If Plate0Beam4CheckBox.Checked = True Then
            If TopBottom = "Plate0" Then
                DrawPlate4031(ev, Pen, DrawScale, Brush0, Xc, Yc, b1BottomBeam4, b2BottomBeam4, L1BottomBeam4, L2BottomBeam4, L3BottomBeam4, t1BottomBeam4, Dimension)
            End If
        End If

        ' The vertical plates are laid out symmetrically about Xc according to the count selector.
        ' Any count other than 1, 2 or 3 draws no plate.
        If Plate2Beam4CheckBox.Checked = True Then
            If TopBottom = "Plate2" Then
                y = Yc
                ' Shifting left by half the thickness centres one plate on Xc. For example, with
                ' t1Sbeam4 = 10, DrawScale = 1 and Xc = 0, x = -5 and the plate spans -5 to 5.
                If n1Sbeam4NumericUpDown.Value = 1 Then
                    x = Xc - DrawScale * t1Sbeam4 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                End If
                ' With b1BottomBeam4 = 120 and t1Sbeam4 = 10, the left plate starts at -30 and
                ' spans to -20, while the right plate spans 20 to 30. Each inner face therefore
                ' sits b/6 from the centre.
                If n1Sbeam4NumericUpDown.Value = 2 Then
                    x = Xc - DrawScale * (t1Sbeam4 + b1BottomBeam4 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                    x = Xc + DrawScale * (b1BottomBeam4 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                End If
                ' This keeps the centred plate and adds two more whose inner faces are b/4 from
                ' Xc. With b = 120 and t = 10, the right plate spans 30 to 40 and the left plate
                ' spans -40 to -30.
                If n1Sbeam4NumericUpDown.Value = 3 Then
                    x = Xc - DrawScale * t1Sbeam4 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                    x = Xc + DrawScale * b1BottomBeam4 / 4
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                    x = Xc - DrawScale * (b1BottomBeam4 / 4 + t1Sbeam4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam4, t1Sbeam4)
                End If
            End If
        End If

        ' Side plate placement depends on which section-type button is checked. The tests are
        ' independent, so several checked buttons draw several layouts, and none checked draws
        ' nothing.
        If Plate3Beam4CheckBox.Checked = True Then
            If TopBottom = "Plate3" Then
                y = Yc
                ' For these two section types, only a single plate is drawn, on the left. Its
                ' right edge lies at half sPBeam4 from the centre.
                If IPBBeam4ToolStripButton2En.Checked = True Or IPEBeam4ToolStripButton2En.Checked = True Then
                    x = Xc - DrawScale * (sPBeam4 / 2 + t1pBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                End If
                ' The right plate starts outside the half-width (a04 + sPBeam4)/2 plus
                ' tWPlateBeam4. The left plate is mirrored by also subtracting its own thickness
                ' t1pBeam4.
                If IPE2Beam4ToolStripButton2En.Checked = True Then
                    x = Xc + DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                    x = Xc - DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4 + t1pBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                End If
                ' The plates sit at half the box width less half the wall thickness. The extra
                ' t1pBeam4 on the left makes the pair symmetric.
                If BoxBeam4ToolStripButton2En.Checked = True Then
                    x = Xc + DrawScale * (bBeam4 / 2 - tWboxIBeam4 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                    x = Xc - DrawScale * (bBeam4 / 2 + t1pBeam4 - tWboxIBeam4 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                End If
                If IBeam4ToolStripButton2En.Checked = True Then
                    x = Xc - DrawScale * (tWboxImBeam4 / 2 + t1pBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, t1pBeam4, b1pBeam4, "No")
                End If
            End If
        End If

        ' The two angle sections are placed just outside the side plates when Plate3 is shown,
        ' otherwise at the same base offsets without the plate thickness.
        If AngleWebBeam4CheckBox.Checked = True Then
            If TopBottom = "AngleWeb" Then
                y = Yc
                If IPBBeam4ToolStripButton2En.Checked = True Or IPEBeam4ToolStripButton2En.Checked = True Then
                    ' Here only the left edge moves out by t1pBeam4, matching the single left side
                    ' plate drawn above. x2 is the same in both cases.
                    If Plate3Beam4CheckBox.Checked = True Then
                        ModuleBasePlate.x1 = Xc - DrawScale * (sPBeam4 / 2 + t1pBeam4)
                        x2 = Xc + DrawScale * (sPBeam4 / 2 + tWPlateBeam4)
                    Else
                        ModuleBasePlate.x1 = Xc - DrawScale * (sPBeam4 / 2)
                        x2 = Xc + DrawScale * (sPBeam4 / 2 + tWPlateBeam4)
                    End If
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, ModuleBasePlate.x1, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                End If
                ' Both edges move out by t1pBeam4, because two side plates are drawn for this
                ' section type.
                If IPE2Beam4ToolStripButton2En.Checked = True Then
                    If Plate3Beam4CheckBox.Checked = True Then
                        ModuleBasePlate.x1 = Xc - DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4 + t1pBeam4)
                        x2 = Xc + DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4 + t1pBeam4)
                    Else
                        ModuleBasePlate.x1 = Xc - DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4)
                        x2 = Xc + DrawScale * ((a04 + sPBeam4) / 2 + tWPlateBeam4)
                    End If
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, ModuleBasePlate.x1, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                End If
                ' Both edges are offset by the plate thickness when Plate3 is shown, mirroring the
                ' two box side plates.
                If BoxBeam4ToolStripButton2En.Checked = True Then
                    If Plate3Beam4CheckBox.Checked = True Then
                        ModuleBasePlate.x1 = Xc - DrawScale * (bBeam4 / 2 + t1pBeam4 - tWboxIBeam4 / 2)
                        x2 = Xc + DrawScale * (bBeam4 / 2 + t1pBeam4 - tWboxIBeam4 / 2)
                    Else
                        ModuleBasePlate.x1 = Xc - DrawScale * (bBeam4 / 2 - tWboxIBeam4 / 2)
                        x2 = Xc + DrawScale * (bBeam4 / 2 - tWboxIBeam4 / 2)
                    End If
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, ModuleBasePlate.x1, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                End If
                ' As in the first layout, only the left edge moves when Plate3 is shown, because
                ' only a left side plate is drawn for this section type.
                If IBeam4ToolStripButton2En.Checked = True Then
                    If Plate3Beam4CheckBox.Checked = True Then
                        ModuleBasePlate.x1 = Xc - DrawScale * (tWboxImBeam4 / 2 + t1pBeam4)
                        x2 = Xc + DrawScale * (tWboxImBeam4 / 2)
                    Else
                        ModuleBasePlate.x1 = Xc - DrawScale * (tWboxImBeam4 / 2)
                        x2 = Xc + DrawScale * (tWboxImBeam4 / 2)
                    End If
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, ModuleBasePlate.x1, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x2, y, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
                End If
            End If
        End If

        ' This is the top counterpart of the bottom angle branch. It uses the Top size fields and
        ' passes "Yes" as the final argument.
        If AngleTopLeftBeam4CheckBox.Checked = True Then
            If TopBottom = "AngleTop" Then
                DrawAngleViewBottom(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleTopBeam4, s1LAngleTopBeam4, AngleLengthTopBeam4, "Yes")
            End If
        End If

    End Sub

End Class
