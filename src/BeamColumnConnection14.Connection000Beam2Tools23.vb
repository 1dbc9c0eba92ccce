' Draws one part of the second beam's connection detail, chosen by the TopBottom text, onto the
' graphics passed in ev. Each block runs only when its checkbox is checked and TopBottom equals
' that part's exact name, so a caller draws a full view by calling this once per part, and any
' other text draws nothing. Positions are found by scaling member dimensions by DrawScale and
' offsetting them from the centre point Xc, Yc, and the shapes themselves are drawn by
' DrawAngleViewLeft, DrawPlate4030, DrawPlateH and the angle section routines. The coordinates x,
' y, y1 and y2 are not declared in this method, so they are shared with the rest of the class and
' overwritten here.
Imports System.Math
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

#Region "Draw Beam2"

    ''' <summary>
    ''' Parameters carry no types, so they are passed as Object and converted late when used in
    ''' arithmetic or handed on to the drawing routines.
    ''' </summary>
    Sub Connection000Beam2Tools23(ev, Brush0, Brush1, Brush2, Brush3, Pen, Xc, Yc, DrawScale, FontScale, Weld, Dimension, TopBottom)

        Dim PlTopPosition, PlBottomPosition As Single

        ' Each position is the sum of the plate's three lengths, e.g. 100 + 50 + 30 = 180, and the
        ' matching angle is placed against that end.
        PlTopPosition = L1TopBeam2 + L2TopBeam2 + L3TopBeam2
        PlBottomPosition = L1BottomBeam2 + L2BottomBeam2 + L3BottomBeam2

        'Angle Bottom Left
        If AngleBottomLeftBeam2CheckBox.Checked = True Then
            If TopBottom = "AngleBottom" Then
                ' Subtracting the angle leg puts the angle's far edge on the plate end: with a
                ' bottom position of 180 and a leg of 80, x = Xc + 100 * DrawScale.
                x = Xc + (DrawScale * (PlBottomPosition - a1LAngleBottomBeam2))
                y = Yc
                DrawAngleViewLeft(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleBottomBeam2, s1LAngleBottomBeam2, AngleLengthBottomBeam2, "No")
            End If
        End If

        'Plate1
        If Plate1Beam2CheckBox.Checked = True Then
            If TopBottom = "Plate1" Then
                ' Plate1 is drawn from the top plate dimensions with Brush1, and Plate0 below uses
                ' the bottom plate dimensions with Brush0.
                DrawPlate4030(ev, Pen, DrawScale, Brush1, Xc, Yc, b2TopBeam2, b1TopBeam2, L3TopBeam2, L2TopBeam2, L1TopBeam2, t1TopBeam2, Dimension)
            End If
        End If

        'Plate0
        If Plate0Beam2CheckBox.Checked = True Then
            If TopBottom = "Plate0" Then
                DrawPlate4030(ev, Pen, DrawScale, Brush0, Xc, Yc, b2BottomBeam2, b1BottomBeam2, L3BottomBeam2, L2BottomBeam2, L1BottomBeam2, t1BottomBeam2, Dimension)
            End If
        End If

        'Plate2
        If Plate2Beam2CheckBox.Checked = True Then
            If TopBottom = "Plate2" Then
                ' When the bottom angle is shown, the plates start further left by the angle's
                ' thickness s1LAngleBottomBeam2.
                If AngleBottomLeftBeam2CheckBox.Checked = True Then
                    x = Xc - DrawScale * s1LAngleBottomBeam2
                Else
                    x = Xc
                End If
                ' The control value sets how many plates are drawn, and only 1, 2 and 3 draw
                ' anything. One plate is centred on Yc by lifting it half its thickness.
                If n1Sbeam2NumericUpDown.Value = 1 Then
                    y = Yc - (DrawScale * t1Sbeam2) / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No")
                End If
                If n1Sbeam2NumericUpDown.Value = 2 Then
                    ' Two plates are spaced by b1BottomBeam2 / 6 either side of Yc. The upper one
                    ' is also lifted by its own thickness, so if y is a plate's upper edge the
                    ' pair mirrors about Yc: with t = 10 and b1 = 120, they span -30 to -20 and 20
                    ' to 30.
                    y = Yc - (DrawScale * (t1Sbeam2 + b1BottomBeam2 / 6))
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No")
                    y = Yc + (DrawScale * (b1BottomBeam2 / 6))
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No")
                End If
                If n1Sbeam2NumericUpDown.Value = 3 Then
                    ' Three plates are one centred plate plus a pair at b1BottomBeam2 / 4 either
                    ' side of Yc.
                    y = Yc - (DrawScale * t1Sbeam2 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No")
                    y = Yc - (DrawScale * (t1Sbeam2 + b1BottomBeam2 / 4))
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No")
                    y = Yc + (DrawScale * (b1BottomBeam2 / 4))
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1Sbeam2, t1Sbeam2, "No")
                End If
            End If
        End If
        'Plate3

        If Plate3Beam2CheckBox.Checked = True Then
            If TopBottom = "Plate3" Then
                ' Starting b1pBeam2 to the left makes each plate end exactly at Xc.
                x = Xc - DrawScale * b1pBeam2
                If IPBBeam2ToolStripButton2En.Checked Or IPEBeam2ToolStripButton2En.Checked Then 'IPE I 
                    ' For the IPB or IPE section, a single plate is drawn just below half of
                    ' sPBeam2.
                    y = Yc + DrawScale * (sPBeam2 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")

                End If

                If IPE2Beam2ToolStripButton2En.Checked Then       'IPE T 
                    ' For the two-part IPE section, plates sit outside a02 and sPBeam2 plus
                    ' tWPlateBeam2 on each side, and the upper plate is lifted by its own
                    ' thickness.
                    y = Yc + DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                    y = Yc - DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2 + t1pBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                End If

                If BoxBeam2ToolStripButton2En.Checked Then 'Box
                    ' For the box section, plates are drawn at half of bBeam2 less half of
                    ' tWboxIBeam2, above and below Yc.
                    y = Yc + DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                    y = Yc - DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                End If

                If IBeam2ToolStripButton2En.Checked Then 'I Beam
                    y = Yc + DrawScale * (tWboxImBeam2 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b1pBeam2, t1pBeam2, "No")
                End If
            End If
        End If

        'AngleWebBeam2
        If AngleWebBeam2CheckBox.Checked = True Then
            If TopBottom = "AngleWeb" Then
                x = Xc
                If IPBBeam2ToolStripButton2En.Checked Or IPEBeam2ToolStripButton2En.Checked Then 'IPE I 
                    If Plate3Beam2CheckBox.Checked = True Then
                        ' With Plate3 shown, only the lower angle moves down by t1pBeam2, because
                        ' for this section Plate3 is drawn below Yc only.
                        y1 = Yc - DrawScale * (sPBeam2 / 2 + tWPlateBeam2)
                        y2 = Yc + DrawScale * (sPBeam2 / 2 + t1pBeam2)
                    Else
                        y1 = Yc - DrawScale * (sPBeam2 / 2 + tWPlateBeam2)
                        y2 = Yc + DrawScale * (sPBeam2 / 2)
                    End If
                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                End If
                If IPE2Beam2ToolStripButton2En.Checked Then       'IPE T 
                    If Plate3Beam2CheckBox.Checked = True Then
                        ' Plate3 lies on both sides here, so both angles move out by t1pBeam2.
                        y1 = Yc - DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2 + t1pBeam2)
                        y2 = Yc + DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2 + t1pBeam2)
                    Else
                        y1 = Yc - DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2)
                        y2 = Yc + DrawScale * ((a02 + sPBeam2) / 2 + tWPlateBeam2)
                    End If
                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                End If
                If BoxBeam2ToolStripButton2En.Checked Then       ' Box 
                    If Plate3Beam2CheckBox.Checked = True Then
                        ' The box case also moves both angles out by t1pBeam2 when Plate3 is drawn
                        ' on both sides.
                        y1 = Yc - DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2)
                        y2 = Yc + DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2)
                    Else
                        y1 = Yc - DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2)
                        y2 = Yc + DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2)
                    End If
                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                End If
                If IBeam2ToolStripButton2En.Checked Then       'I Beam 
                    If Plate3Beam2CheckBox.Checked = True Then
                        ' As with the IPB or IPE case, only the lower angle clears the single
                        ' plate below Yc.
                        y1 = Yc - DrawScale * (tWboxImBeam2 / 2)
                        y2 = Yc + DrawScale * (tWboxImBeam2 / 2 + t1pBeam2)
                    Else
                        y1 = Yc - DrawScale * (tWboxImBeam2 / 2)
                        y2 = Yc + DrawScale * (tWboxImBeam2 / 2)
                    End If
                    DrawAngleSectionTopLeft(ev, ev, DrawScale, x, y1, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                    DrawAngleSectionBattomLeft(ev, ev, DrawScale, x, y2, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
                End If
            End If
        End If

        'AngleTopLeft Top
        If AngleTopLeftBeam2CheckBox.Checked = True Then
            If TopBottom = "AngleTop" Then
                ' The top angle is placed like the bottom one but against the summed top plate
                ' lengths, and it passes "Yes" where the bottom angle passes "No".
                x = Xc + (DrawScale * (PlTopPosition - a1LAngleTopBeam2))
                y = Yc
                DrawAngleViewLeft(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleTopBeam2, s1LAngleTopBeam2, AngleLengthTopBeam2, "Yes")
            End If
        End If

    End Sub

#End Region


End Class
