' Draws, for the second beam of the connection, one selected part of a sectional view onto the
' graphics passed in as ev, at a reference point (Xc, Yc) and scale DrawScale. The caller picks
' the part with the TopBottom string ("AngleBottom", "Plate0", "Plate1", "Plate2", "Plate3",
' "AngleWeb" or "AngleTop"); each part is drawn only if its form checkbox is also ticked.
' Positions come from the form's beam dimension variables and the checked section-type toolbar
' button. The coordinates go through the variables x, y, y1 and y2, which are declared outside
' this method, so they keep the last values set here after it returns.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every block compares TopBottom with a different literal, so at most one part is drawn per
    ''' call. An unknown string draws nothing. The parameters are typed Object, so the comparisons
    ''' and the arithmetic on DrawScale are late-bound.
    ''' </summary>
    Public Sub Connection180Beam2Tools23(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, ByVal Dimension As Object, ByVal TopBottom As Object)


        If AngleBottomLeftBeam2CheckBox.Checked = True Then
            If TopBottom = "AngleBottom" Then x = Xc : y = Yc : DrawAngleViewRight(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleBottomBeam2, s1LAngleBottomBeam2, AngleLengthBottomBeam2, "No")
        End If


        If Plate1Beam2CheckBox.Checked = True Then
            ' Plate1 uses the top plate dimensions and Brush1, while Plate0 below uses the bottom
            ' dimensions and Brush0. Dimension is passed straight through.
            If TopBottom = "Plate1" Then DrawPlate4030(ev, Pen, DrawScale, Brush1, Xc, Yc, b1TopBeam2, b2TopBeam2, L1TopBeam2, L2TopBeam2, L3TopBeam2, t1TopBeam2, Dimension)
        End If
        If Plate0Beam2CheckBox.Checked = True Then
            If TopBottom = "Plate0" Then DrawPlate4030(ev, Pen, DrawScale, Brush0, Xc, Yc, b1BottomBeam2, b2BottomBeam2, L1BottomBeam2, L2BottomBeam2, L3BottomBeam2, t1BottomBeam2, Dimension)
        End If

        If Plate2Beam2CheckBox.Checked = True Then
            If TopBottom = "Plate2" Then
                ' When the bottom angle is shown, the plates move right by the angle's leg
                ' thickness s1LAngleBottomBeam2 so they sit beside it.
                If AngleBottomLeftBeam2CheckBox.Checked = True Then : x = Xc + DrawScale * s1LAngleBottomBeam2 : Else : x = Xc : End If
                ' Assuming each plate covers t1Sbeam2 downward from its y, a single plate is
                ' centred on Yc.
                If n1Sbeam2NumericUpDown.Value = 1 Then : y = Yc - DrawScale * t1Sbeam2 / 2 : DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No") : End If
                ' Two plates mirror each other about Yc, each b1BottomBeam2/6 from it. With
                ' DrawScale=1, t1Sbeam2=10 and b1BottomBeam2=120, the y values are Yc-30 and
                ' Yc+20, giving spans of -30..-20 and 20..30. A count other than 1, 2 or 3 draws
                ' no plate.
                If n1Sbeam2NumericUpDown.Value = 2 Then : y = Yc - DrawScale * (t1Sbeam2 + b1BottomBeam2 / 6) : DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No") : y = Yc + DrawScale * (b1BottomBeam2 / 6) : DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No") : End If
                ' Three plates: one centred on Yc, plus a mirrored pair at b1BottomBeam2/4 on each
                ' side.
                If n1Sbeam2NumericUpDown.Value = 3 Then : y = Yc - DrawScale * t1Sbeam2 / 2 : DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No") : y = Yc - DrawScale * (t1Sbeam2 + b1BottomBeam2 / 4) : DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No") : y = Yc + DrawScale * (b1BottomBeam2 / 4) : DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No") : End If
            End If
        End If
        If Plate3Beam2CheckBox.Checked = True Then
            If TopBottom = "Plate3" Then
                x = Xc
                ' For IPB or IPE sections, a single plate is drawn with its lower edge at
                ' sPBeam2/2 above Yc.
                If IPBBeam2ToolStripButton2En.Checked Or IPEBeam2ToolStripButton2En.Checked Then
                    y = Yc - DrawScale * (sPBeam2 / 2 + t1pBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                End If

                If IPE2Beam2ToolStripButton2En.Checked Then
                    ' For IPE2, two plates are mirrored about Yc, just outside the half-span
                    ' (a02+sPBeam2)/2 plus tWPlateBeam2.
                    y = Yc + DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                    y = Yc - DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2 + t1pBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                End If
                If BoxBeam2ToolStripButton2En.Checked Then
                    ' Box pair: with DrawScale=1, bBeam2=200, tWboxIBeam2=10 and t1pBeam2=12, the
                    ' lower y is Yc+95 and the upper y is Yc-107. This gives spans of 95..107 and
                    ' -107..-95, symmetric about Yc.
                    y = Yc + DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                    y = Yc - DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                End If

                If IBeam2ToolStripButton2En.Checked Then
                    y = Yc - DrawScale * (tWboxImBeam2 / 2 + t1pBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                End If
            End If
        End If

        If AngleWebBeam2CheckBox.Checked = True Then
            If TopBottom = "AngleWeb" Then
                x = Xc
                If IPBBeam2ToolStripButton2En.Checked Or IPEBeam2ToolStripButton2En.Checked Then
                    ' When Plate3 is shown, the upper angle moves up by the plate thickness
                    ' t1pBeam2 to sit on it. y2 is the same in both branches.
                    If Plate3Beam2CheckBox.Checked Then : y1 = Yc - DrawScale * (sPBeam2 / 2 + t1pBeam2) : y2 = Yc + DrawScale * (sPBeam2 / 2 + tWPlateBeam2) : Else : y1 = Yc - DrawScale * (sPBeam2 / 2) : y2 = Yc + DrawScale * (sPBeam2 / 2 + tWPlateBeam2) : End If
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                End If

                If IPE2Beam2ToolStripButton2En.Checked Then
                    ' For IPE2, both angles shift outward by t1pBeam2 when Plate3 is present, so
                    ' the pair stays symmetric about Yc.
                    If Plate3Beam2CheckBox.Checked Then : y1 = Yc - DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2 + t1pBeam2) : y2 = Yc + DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2 + t1pBeam2) : Else : y1 = Yc - DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2) : y2 = Yc + DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2) : End If
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                End If

                If BoxBeam2ToolStripButton2En.Checked Then
                    If Plate3Beam2CheckBox.Checked Then : y1 = Yc - DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2) : y2 = Yc + DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2) : Else : y1 = Yc - DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2) : y2 = Yc + DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2) : End If
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                End If

                If IBeam2ToolStripButton2En.Checked Then
                    If Plate3Beam2CheckBox.Checked Then : y1 = Yc - DrawScale * (tWboxImBeam2 / 2 + t1pBeam2) : y2 = Yc + DrawScale * (tWboxImBeam2 / 2) : Else : y1 = Yc - DrawScale * (tWboxImBeam2 / 2) : y2 = Yc + DrawScale * (tWboxImBeam2 / 2) : End If
                    DrawAngleSectionTopRight(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                    DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                End If
            End If
        End If
        If AngleTopLeftBeam2CheckBox.Checked = True Then
            ' The top angle is drawn at the reference point like the bottom angle, using the top
            ' dimensions and "Yes" as the last argument instead of "No".
            If TopBottom = "AngleTop" Then x = Xc : y = Yc : DrawAngleViewRight(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleTopBeam2, s1LAngleTopBeam2, AngleLengthTopBeam2, "Yes")
        End If
    End Sub

End Class
