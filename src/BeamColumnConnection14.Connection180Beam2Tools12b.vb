Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the Beam2 side of the connection: column-side plates and stiffeners when ColumnTools
    ''' is "Yes", then beam-side plates, angles and stiffeners under the beam when BeamTools is
    ''' "Yes". Each part has its own check box and section-type menu items or buttons, and these are
    ''' tested independently, so two checked types draw two sets. Every position is Xc or Yc plus an
    ''' offset in drawing units times DrawScale. Vertical positions stack outward from the beam's
    ''' half-depth hBeam2/2. Both flags are compared with the string "Yes", so any other value skips
    ''' that half.
    ''' </summary>
    Sub Connection180Beam2Tools12b(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Brush4 As Object, ByVal Brush5 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, ByVal ColumnTools As Object, ByVal BeamTools As Object)

        ' x and y are not declared here. Every block sets both before it draws.
        Dim PlateGap As Single
        ' Assigned only inside the column stiffener block and read only there. When that block
        ' doesn't run it keeps the Single default of 0.
        Dim hPlate6Beam2 As Single

        ' Of the column types, only the plate-girder-plus one is handled here. With any other
        ' column type this block draws nothing.
        If ColumnTools = "Yes" Then
            'Beam2 plate stiffeners

            If Plate5Beam2CheckBox.Checked = True Then
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    ' The top plate is raised by hBeam2/2 plus its own thickness. For hBeam2 = 300
                    ' and t1SCTopBeam2Left = 20, y is Yc − 170 × DrawScale.
                    y = Yc - (DrawScale * (t1SCTopBeam2Left + hBeam2 / 2))
                    ' Starting half of hWboxIColumn to the left centres a plate of the full
                    ' hWboxIColumn width on Xc.
                    x = Xc - (DrawScale * hWboxIColumn / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x, y, hWboxIColumn, t1SCTopBeam2Left, "No")
                End If
            End If

            ' The bottom plate uses the same width and centring as the top plate, but with its own
            ' thickness t1SCBottomBeam2Left.
            If Plate4Beam2CheckBox.Checked = True Then
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    ' Unlike the top plate, no thickness term is added. The plate starts right at
                    ' the beam's lower edge, hBeam2/2 below Yc.
                    y = Yc + (DrawScale * hBeam2 / 2)
                    x = Xc - (DrawScale * hWboxIColumn / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x, y, hWboxIColumn, t1SCBottomBeam2Left, "No")
                End If

            End If

            ' The column side stiffeners are drawn only when plates 4, 5 and 6 are all checked.
            If Plate4Beam2CheckBox.Checked = True Then

                If Plate5Beam2CheckBox.Checked = True Then

                    If Plate6Beam2CheckBox.Checked = True Then

                        ' The stiffener is kept 4 short of the beam depth and centred on Yc. For
                        ' hBeam2 = 300 it is 296 deep and spans Yc ± 148 * DrawScale.
                        PlateGap = 4
                        hPlate6Beam2 = hBeam2 - PlateGap

                        ' This repeats the expression behind hPlate6Beam2, halved. If one is
                        ' changed without the other, the stiffener is no longer centred on Yc.
                        y = Yc - (DrawScale * (hBeam2 - PlateGap) / 2)

                        ' As with the plates above, only the plate-girder-plus column type gets
                        ' these stiffeners here.
                        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                            ' Subtracting the stiffener width bSCBeam2Right makes x its left end.
                            ' Its right end then stops PlateGap short of tWboxImColumn/2 left of
                            ' Xc.
                            x = Xc - (DrawScale * (tWboxImColumn / 2 + bSCBeam2Right + PlateGap))
                            ' The left-hand stiffener takes the …Right sizes and the right-hand
                            ' one the …Left sizes. This is the same swap the other column types
                            ' use in Connection180Beam2Tools12a.
                            MainPlate(ev, Pen, Brush4, DrawScale, x, y, bSCBeam2Right, hPlate6Beam2, 0, 0, b1SCBeam2Right, h1SCBeam2Right, b1SCBeam2Right, h1SCBeam2Right, 0, 0, 0, "Yes", "No")

                            x = Xc + (DrawScale * (tWboxImColumn / 2 + PlateGap))
                            ' The right stiffener starts PlateGap beyond tWboxImColumn/2 on the
                            ' right, mirroring the left one.
                            MainPlate(ev, Pen, Brush4, DrawScale, x, y, bSCBeam2Left, hPlate6Beam2, b1SCBeam2Left, h1SCBeam2Left, 0, 0, 0, 0, b1SCBeam2Left, h1SCBeam2Left, 0, "Yes", "No")

                        End If
                    End If
                End If
            End If


        End If

        'Beam2 plate stiffeners  
        If BeamTools = "Yes" Then

            PlateGap = 4

            If Plate1Beam2CheckBox.Checked = True Then
                ' The top plates are centred on Xc, each starting half its width to the left. y is
                ' raised by the plate thickness so the plate lies above the beam's top edge.
                x = Xc - (DrawScale * b1TopBeam2 / 2)
                y = Yc - (DrawScale * (t1TopBeam2 + hBeam2 / 2))
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b1TopBeam2, t1TopBeam2, "No")
                ' Both widths are drawn at the same y, so the two plate outlines overlap.
                x = Xc - (DrawScale * b2TopBeam2 / 2)
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b2TopBeam2, t1TopBeam2, "No")
            End If

            If Plate0Beam2CheckBox.Checked = True Then
                ' The bottom plates mirror the top pair, but start at the beam's lower edge. Both
                ' widths share the thickness t1BottomBeam2.
                x = Xc - (DrawScale * b1BottomBeam2 / 2)
                y = Yc + (DrawScale * hBeam2 / 2)
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b1BottomBeam2, t1BottomBeam2, "No")
                x = Xc - (DrawScale * b2BottomBeam2 / 2)
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b2BottomBeam2, t1BottomBeam2, "No")
            End If

            If Plate3Beam2CheckBox.Checked = True Then
                ' The web plate of height h1pBeam2 is centred vertically on Yc.
                y = Yc - (DrawScale * h1pBeam2 / 2)

                ' For IPB and IPE beams a single web plate is drawn, on the right of the web only.
                ' If both buttons are checked, the same plate is drawn twice at one place.
                If IPBBeam2ToolStripButtonEn.Checked = True Then
                    x = Xc + (DrawScale * (sPBeam2 / 2))
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
                If IPEBeam2ToolStripButtonEn.Checked = True Then
                    x = Xc + (DrawScale * (sPBeam2 / 2))
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
                If IPE2Beam2ToolStripButtonEn.Checked = True Then

                    ' The two plates mirror each other about Xc. The left plate's right edge and
                    ' the right plate's left edge both lie sPBeam2/2 + tWPlateBeam2 + a02/2 from
                    ' the centre.
                    x = Xc - (DrawScale * (sPBeam2 / 2 + tWPlateBeam2 + t1pBeam2 + a02 / 2))
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                    x = Xc + (DrawScale * (sPBeam2 / 2 + tWPlateBeam2 + a02 / 2))
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
                If BoxBeam2ToolStripButtonEn.Checked = True Then
                    ' These are mirror images about Xc. The left plate ends where the right plate
                    ' begins, each bFboxIBeam2/2 - tWboxIBeam2/2 from the centre.
                    x = Xc - (DrawScale * (bFboxIBeam2 / 2 - tWboxIBeam2 / 2 + t1pBeam2))
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                    x = Xc + (DrawScale * (bFboxIBeam2 / 2 - tWboxIBeam2 / 2))
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
                If IBeam2ToolStripButtonEn.Checked = True Then
                    x = Xc + (DrawScale * (tWboxImBeam2 / 2))
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
            End If

            If AngleWebBeam2CheckBox.Checked = True Then

                ' IPB and IPE sections share the same angle placement.
                If IPBBeam2ToolStripButtonEn.Checked = True Or IPEBeam2ToolStripButtonEn.Checked = True Then

                    ' Subtracting the leg a1LAngleWebBeam2 makes x the left end of the left angle.
                    ' It ends at sPBeam2/2 + tWPlateBeam2 from Xc, while the right angle's offset
                    ' below has no tWPlateBeam2 term.
                    x = Xc - (DrawScale * (sPBeam2 / 2 + tWPlateBeam2 + a1LAngleWebBeam2))
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes")

                    ' The IPB/IPE web plate exists only on the right, so only the right angle
                    ' moves out by t1pBeam2 when it is shown.
                    If Plate3Beam2CheckBox.Checked = True Then
                        x = Xc + (DrawScale * (sPBeam2 / 2 + t1pBeam2))
                    Else
                        x = Xc + (DrawScale * (sPBeam2 / 2))
                    End If

                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes")
                End If

                ' Here the web plates sit on both sides, so both angles shift outward by t1pBeam2
                ' when Plate3 is shown.
                If IPE2Beam2ToolStripButtonEn.Checked = True Then

                    If Plate3Beam2CheckBox.Checked = True Then
                        x = Xc - (DrawScale * (a02 / 2 + sPBeam2 / 2 + a1LAngleWebBeam2 + tWPlateBeam2 + t1pBeam2))
                    Else
                        x = Xc - (DrawScale * (a02 / 2 + sPBeam2 / 2 + a1LAngleWebBeam2 + tWPlateBeam2))
                    End If

                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes")
                    If Plate3Beam2CheckBox.Checked = True Then
                        x = Xc + (DrawScale * (a02 / 2 + sPBeam2 / 2 + tWPlateBeam2 + t1pBeam2))
                    Else
                        x = Xc + (DrawScale * (a02 / 2 + sPBeam2 / 2 + tWPlateBeam2))
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes")
                End If

                If BoxBeam2ToolStripButtonEn.Checked = True Then

                    If Plate3Beam2CheckBox.Checked = True Then
                        ' For box beams the angles are placed from bBeam2/2 − tWboxIBeam2/2, while
                        ' the web plates above use bFboxIBeam2. Plate3 adds t1pBeam2 on both sides
                        ' because the box has plates on both sides.
                        x = Xc - (DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2 + a1LAngleWebBeam2))
                    Else
                        x = Xc - (DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2 + a1LAngleWebBeam2))
                    End If

                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes")
                    If Plate3Beam2CheckBox.Checked = True Then
                        x = Xc + (DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2))
                    Else
                        x = Xc + (DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2))
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes")
                End If

                If IBeam2ToolStripButtonEn.Checked = True Then

                    ' The left angle always sits against the web. Only the right angle shifts,
                    ' since the I-section plate is drawn only on the right.
                    x = Xc - (DrawScale * (tWboxImBeam2 / 2 + a1LAngleWebBeam2))
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes")
                    If Plate3Beam2CheckBox.Checked = True Then
                        x = Xc + (DrawScale * (tWboxImBeam2 / 2 + t1pBeam2))
                    Else
                        x = Xc + (DrawScale * (tWboxImBeam2 / 2))
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes")
                End If

            End If

            If AngleTopLeftBeam2CheckBox.Checked = True Then

                ' The top angle is pushed up past the top plate when that plate is shown.
                If Plate1Beam2CheckBox.Checked = True Then
                    y = Yc - (DrawScale * (hBeam2 / 2 + t1TopBeam2))
                Else
                    y = Yc - (DrawScale * (hBeam2 / 2))
                End If

                x = Xc
                ' Both the top and bottom angles are passed Xc itself rather than a left edge.
                DrawAngleViewTop(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleTopBeam2, s1LAngleTopBeam2, AngleLengthTopBeam2, "Yes")

            End If
            If AngleBottomLeftBeam2CheckBox.Checked = True Then
                x = Xc

                ' Like the top angle, the bottom angle moves down past the bottom plate when that
                ' plate is shown.
                If Plate0Beam2CheckBox.Checked = True Then
                    y = Yc + (DrawScale * (hBeam2 / 2 + t1BottomBeam2))
                Else
                    y = Yc + (DrawScale * (hBeam2 / 2))
                End If
                DrawAngleViewBottom(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleBottomBeam2, s1LAngleBottomBeam2, AngleLengthBottomBeam2, "Yes")

            End If


            If Plate2Beam2CheckBox.Checked = True Then

                ' Stiffeners under the beam start below everything hung from the bottom flange:
                ' the bottom plate thickness, then the bottom angle leg s1LAngleBottomBeam2.
                If AngleBottomLeftBeam2CheckBox.Checked = True Then
                    If Plate0Beam2CheckBox.Checked = True Then
                        ' With hBeam2 = 300, s1LAngleBottomBeam2 = 10 and t1BottomBeam2 = 20, the
                        ' stiffeners start 180 × DrawScale below Yc.
                        y = Yc + (DrawScale * (hBeam2 / 2 + s1LAngleBottomBeam2 + t1BottomBeam2))
                    Else
                        y = Yc + (DrawScale * (hBeam2 / 2 + s1LAngleBottomBeam2))
                    End If
                Else
                    If Plate0Beam2CheckBox.Checked = True Then
                        y = Yc + (DrawScale * (hBeam2 / 2 + t1BottomBeam2))
                    Else
                        y = Yc + (DrawScale * (hBeam2 / 2))
                    End If
                End If

                ' Counts 1, 2 and 3 have layouts; any other count draws no stiffeners.
                If n1Sbeam2NumericUpDown.Value = 1 Then
                    ' A single stiffener is centred on Xc by starting half its thickness to the
                    ' left.
                    x = Xc - (DrawScale * t1Sbeam2 / 2)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                    ' A second, shorter outline is drawn at the same x and y, shortened by
                    ' h2Sbeam2.
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2 - h2Sbeam2, t1Sbeam2)
                End If

                ' The pair sits symmetric about Xc. For b1BottomBeam2 = 240 and t1Sbeam2 = 10, the
                ' left plate spans Xc-50..Xc-40 and the right Xc+40..Xc+50 (times DrawScale).
                If n1Sbeam2NumericUpDown.Value = 2 Then
                    x = Xc - (DrawScale * (t1Sbeam2 + b1BottomBeam2 / 6))
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2 - h2Sbeam2, t1Sbeam2)
                    ' The right plate starts b1BottomBeam2/6 right of Xc, and the left one ends
                    ' the same distance to the left. For b1BottomBeam2 = 240 the clear gap between
                    ' them is 80.
                    x = Xc + (DrawScale * (b1BottomBeam2 / 6))
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2 - h2Sbeam2, t1Sbeam2)
                End If

                ' One plate is centred and two are set b1BottomBeam2/4 out. For b1BottomBeam2 =
                ' 240 the outer plates start 60 from the centre.
                If n1Sbeam2NumericUpDown.Value = 3 Then
                    ' The middle plate is placed exactly as in the single-stiffener case.
                    x = Xc - (DrawScale * t1Sbeam2 / 2)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2 - h2Sbeam2, t1Sbeam2)
                    x = Xc + (DrawScale * b1BottomBeam2 / 4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2 - h2Sbeam2, t1Sbeam2)
                    ' Subtracting t1Sbeam2 makes the left outer plate end b1BottomBeam2/4 left of
                    ' Xc, mirroring the right plate that starts at +b1BottomBeam2/4.
                    x = Xc - (DrawScale * (b1BottomBeam2 / 4 + t1Sbeam2))
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2 - h2Sbeam2, t1Sbeam2)
                End If
            End If

        End If

    End Sub


End Class
