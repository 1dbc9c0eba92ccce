' Draws the extra plates, angles and stiffeners ticked for beam 4, placed around the point (Xc,
' Yc) and scaled by DrawScale. Sizes and the coordinate variables x, y and x1 to x5 are not
' declared in this method, so their values must be current before the call. Positions are written
' into those shared coordinates. The column group draws when ColumnTools is "Yes", then the beam
' group when BeamTools is "Yes". Each shape is passed to DrawPlateH, DrawPlateV, MainPlate or one
' of the DrawAngleView helpers.
Imports SteelConnections2012.ModuleConnections
Imports SteelConnections2012.ModuleBasePlate

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parameters have no declared type, so they arrive as Object and are used late-bound;
    ''' ColumnTools and BeamTools must equal the exact string "Yes" for their group to draw, and any
    ''' other value skips that group.
    ''' </summary>
    Sub Connection000Beam4Tools13(ByVal ev, ByVal Brush0, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Brush4, ByVal Brush5, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal ColumnTools, ByVal BeamTools)

        ' Gap, in the same units as hBeam4, taken off the plate-6 height and used again to offset
        ' its top so the plate stops short of both beam faces.
        Dim PlateGap As Single = 4
        Dim hPlate6Beam4 As Single

        If ColumnTools = "Yes" Then

            '' PLATE 5
            If Plate5Beam4CheckBox.Checked = True Then

                ' Screen y grows downward, so subtracting puts the reference edge t1SCTopBeam4Left
                ' above the beam's top face (Yc - DrawScale*hBeam4/2), the same amount passed to
                ' DrawPlateH as the thickness.
                y1 = Yc - DrawScale * (t1SCTopBeam4Left + hBeam4 / 2)
                y2 = Yc - DrawScale * (t1SCTopBeam4Left + hBeam4 / 2)

                ' In VB, = binds tighter than Or, so this reads A Or B Or (C = True), which tests
                ' the same three checks. Column types are separate Ifs, not ElseIf, so if more
                ' than one type were checked each would draw its own plate.
                If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                    ' For rolled sections the plate starts inside the column half-depth by
                    ' tPColumn plus tFPlateColumn, and its width is hPColumn - 2*tPColumn.
                    x1 = Xc - DrawScale * (hColumn / 2 - tPColumn - tFPlateColumn)
                    x2 = Xc + DrawScale * (hColumn / 2 - tPColumn - tFPlateColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hPColumn - 2 * tPColumn, t1SCTopBeam4Left, "No")
                End If

                ' The box girder uses DoshPen03 in place of the caller's Pen; its plate starts one
                ' flange thickness, tFboxIColumn, inside the column half-depth.
                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                    x1 = Xc - DrawScale * (hColumn / 2 - tFboxIColumn)
                    x2 = Xc + DrawScale * (hColumn / 2 - tFboxIColumn)
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam4Left, "No")
                End If
                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                    x1 = Xc - DrawScale * (hColumn / 2 - tFboxIColumn)
                    x2 = Xc + DrawScale * (hColumn / 2 - tFboxIColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam4Left, "No")
                End If
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    ' For the plus-shaped column the plate is centred on Xc: left edge at
                    ' -hWboxIColumn/2 and width hWboxIColumn.
                    x1 = Xc - DrawScale * hWboxIColumn / 2
                    x2 = Xc + DrawScale * hWboxIColumn / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam4Left, "No")
                End If
            End If

            '' PLATE 4
            If Plate4Beam4CheckBox.Checked = True Then

                ' Plate 4 starts at the beam's bottom face, Yc + DrawScale*hBeam4/2, with
                ' thickness t1SCBottomBeam4Left.
                y3 = Yc + DrawScale * (hBeam4 / 2)
                y4 = Yc + DrawScale * (hBeam4 / 2)
                If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                    x3 = Xc - DrawScale * (hColumn / 2 - tPColumn - tFPlateColumn)
                    x4 = Xc + DrawScale * (hColumn / 2 - tPColumn - tFPlateColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hPColumn - 2 * tPColumn, t1SCBottomBeam4Left, "No")
                End If

                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                    x3 = Xc - DrawScale * (hColumn / 2 - tFboxIColumn)
                    x4 = Xc + DrawScale * (hColumn / 2 - tFboxIColumn)
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam4Left, "No")
                End If
                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                    x3 = Xc - DrawScale * (hColumn / 2 - tFboxIColumn)
                    x4 = Xc + DrawScale * (hColumn / 2 - tFboxIColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam4Left, "No")
                End If
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    x3 = Xc - DrawScale * hWboxIColumn / 2
                    x4 = Xc - DrawScale * tWboxImColumn / 2
                    x5 = Xc + DrawScale * tWboxImColumn / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam4Left, "No")
                End If

            End If

            ' Plate 6 height is hBeam4 - PlateGap, and y puts its top PlateGap/2 below the beam's
            ' top face, so it is centred on Yc; e.g. hBeam4 = 300 and DrawScale = 0.5 give height
            ' 296 and y = Yc - 74.
            hPlate6Beam4 = hBeam4
            hPlate6Beam4 -= PlateGap
            y = Yc - DrawScale * (hBeam4 - PlateGap) / 2
            ' The plate-6 pair draws only when plates 4, 5 and 6 are all checked and the column is
            ' the plus-shaped girder.
            If Plate4Beam4CheckBox.Checked = True Then
                If Plate5Beam4CheckBox.Checked = True Then
                    If Plate6Beam4CheckBox.Checked = True Then
                        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                            ' x is the left plate's left edge, so the plate, bSCBeam4Left wide,
                            ' ends PlateGap short of the web face at -tWboxImColumn/2; the right
                            ' plate starts PlateGap past the other web face. The b1/h1 pairs go
                            ' into different argument slots for the left and right sides.
                            x = Xc - DrawScale * (tWboxImColumn / 2 + bSCBeam4Left + PlateGap)
                            MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCBeam4Left, hPlate6Beam4, 0, 0, b1SCBeam4Left, h1SCBeam4Left, b1SCBeam4Left, h1SCBeam4Left, 0, 0, 0, "Yes", "No")
                            x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                            MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCBeam4Right, hPlate6Beam4, b1SCBeam4Right, h1SCBeam4Right, 0, 0, 0, 0, b1SCBeam4Right, h1SCBeam4Right, 0, "Yes", "No")
                        End If
                    End If
                End If
            End If

        End If

        ' Beam-side parts; each checkbox draws on its own, but later parts read earlier checkboxes
        ' to stack beyond plates and angles already drawn.
        If BeamTools = "Yes" Then
            '' PLATE 1 TOP
            If Plate1Beam4CheckBox.Checked = True Then
                ' Plate 1 is drawn twice at the same y with widths b1TopBeam4 and b2TopBeam4, each
                ' centred on Xc, so the narrower outline shows inside the wider; y is t1TopBeam4
                ' above the top face.
                x = Xc - DrawScale * b1TopBeam4 / 2
                y = Yc - DrawScale * (t1TopBeam4 + hBeam4 / 2)
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b1TopBeam4, t1TopBeam4, "No")
                x = Xc - DrawScale * b2TopBeam4 / 2
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b2TopBeam4, t1TopBeam4, "No")
            End If

            '' PLATE 0 BOTTOM
            If Plate0Beam4CheckBox.Checked = True Then
                ' The same two-width pattern for the bottom plate, with y at the beam's bottom
                ' face.
                x = Xc - DrawScale * b1BottomBeam4 / 2
                y = Yc + DrawScale * hBeam4 / 2
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b1BottomBeam4, t1BottomBeam4, "No")
                x = Xc - DrawScale * b2BottomBeam4 / 2
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b2BottomBeam4, t1BottomBeam4, "No")
            End If
            '' PLATE PHIGADES 3
            If Plate3Beam4CheckBox.Checked = True Then
                ' Plate 3 is centred vertically on Yc over h1pBeam4, with t1pBeam4 passed as its
                ' width; its horizontal place follows the beam section button, and each checked
                ' button draws its own.
                y = Yc - DrawScale * h1pBeam4 / 2
                If IPBBeam4ToolStripButtonEn.Checked = True Then
                    ' For IPB and IPE one plate sits left of the half-gap, its right edge at
                    ' -sPBeam4/2.
                    x = Xc - DrawScale * (sPBeam4 / 2 + t1pBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
                End If
                If IPEBeam4ToolStripButtonEn.Checked = True Then
                    x = Xc - DrawScale * (sPBeam4 / 2 + t1pBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
                End If
                If IPE2Beam4ToolStripButtonEn.Checked = True Then
                    ' Two-IPE beam: the plates mirror about Xc beyond sPBeam4/2 + tWPlateBeam4 +
                    ' a04/2. E.g. sPBeam4 = 10, tWPlateBeam4 = 8, a04 = 20 and t1pBeam4 = 12 give
                    ' spans -35..-23 and 23..35 before scaling.
                    x = Xc - DrawScale * (sPBeam4 / 2 + tWPlateBeam4 + t1pBeam4 + a04 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
                    x = Xc + DrawScale * (sPBeam4 / 2 + tWPlateBeam4 + a04 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
                End If
                If BoxBeam4ToolStripButtonEn.Checked = True Then
                    ' Box beam: plates stand bFboxIBeam4/2 - tWboxIBeam4/2 from Xc, and the left x
                    ' also subtracts t1pBeam4 because x is that plate's left edge.
                    x = Xc - DrawScale * (bFboxIBeam4 / 2 - tWboxIBeam4 / 2 + t1pBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
                    x = Xc + DrawScale * (bFboxIBeam4 / 2 - tWboxIBeam4 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
                End If
                If IBeam4ToolStripButtonEn.Checked = True Then
                    x = Xc - DrawScale * (tWboxImBeam4 / 2 + t1pBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
                End If
            End If
            '' WEB STIFFENERS
            If AngleWebBeam4CheckBox.Checked = True Then
                ' Web angles are drawn at Yc with leg a1LAngleWebBeam4; when plate 3 is checked
                ' the left angle moves out by t1pBeam4 so it lies outside that plate.
                If IPBBeam4ToolStripButtonEn.Checked Or IPEBeam4ToolStripButtonEn.Checked = True Then
                    If Plate3Beam4CheckBox.Checked = True Then
                        x = Xc - DrawScale * (sPBeam4 / 2 + t1pBeam4 + a1LAngleWebBeam4)
                    Else
                        x = Xc - DrawScale * (sPBeam4 / 2 + a1LAngleWebBeam4)
                    End If
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")
                    x = Xc + DrawScale * (sPBeam4 / 2 + tWPlateBeam4)
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")
                End If
                If IPE2Beam4ToolStripButtonEn.Checked = True Then
                    If Plate3Beam4CheckBox.Checked = True Then
                        ' For two IPEs the left angle's right edge clears a04/2, the half-gap,
                        ' tWPlateBeam4 and plate 3 if checked; the right angle starts at the
                        ' mirrored distance, with no leg term because x is its inner edge.
                        x = Xc - DrawScale * (a04 / 2 + sPBeam4 / 2 + a1LAngleWebBeam4 + tWPlateBeam4 + t1pBeam4)
                    Else
                        x = Xc - DrawScale * (a04 / 2 + sPBeam4 / 2 + a1LAngleWebBeam4 + tWPlateBeam4)
                    End If
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")
                    If Plate3Beam4CheckBox.Checked = True Then
                        x = Xc + DrawScale * (a04 / 2 + sPBeam4 / 2 + tWPlateBeam4 + t1pBeam4)
                    Else
                        x = Xc + DrawScale * (a04 / 2 + sPBeam4 / 2 + tWPlateBeam4)
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")
                End If
                If BoxBeam4ToolStripButtonEn.Checked = True Then
                    If Plate3Beam4CheckBox.Checked = True Then
                        ' Box beam: angles are placed from bBeam4/2 less half the web thickness,
                        ' shifted by t1pBeam4 when plate 3 is present.
                        x = Xc - DrawScale * (bBeam4 / 2 + t1pBeam4 - tWboxIBeam4 / 2 + a1LAngleWebBeam4)
                    Else
                        x = Xc - DrawScale * (bBeam4 / 2 - tWboxIBeam4 / 2 + a1LAngleWebBeam4)
                    End If
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")
                    If Plate3Beam4CheckBox.Checked = True Then
                        x = Xc + DrawScale * (bBeam4 / 2 + t1pBeam4 - tWboxIBeam4 / 2 + 0)
                    Else
                        x = Xc + DrawScale * (bBeam4 / 2 - tWboxIBeam4 / 2 + 0)
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")
                End If
                If IBeam4ToolStripButtonEn.Checked = True Then
                    If Plate3Beam4CheckBox.Checked = True Then
                        x = Xc - DrawScale * (tWboxImBeam4 / 2 + a1LAngleWebBeam4 + t1pBeam4)
                    Else
                        x = Xc - DrawScale * (tWboxImBeam4 / 2 + a1LAngleWebBeam4)
                    End If
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")
                    x = Xc + DrawScale * (tWboxImBeam4 / 2)
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")
                End If

            End If
            '' ANGLE 1 TOP
            If AngleTopLeftBeam4CheckBox.Checked = True Then
                If Plate1Beam4CheckBox.Checked = True Then
                    ' The top angle sits on plate 1 when that is checked, otherwise on the beam's
                    ' top face.
                    y = Yc - DrawScale * (hBeam4 / 2 + t1TopBeam4)
                Else
                    y = Yc - DrawScale * (hBeam4 / 2)
                End If
                x = Xc
                DrawAngleViewTop(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleTopBeam4, s1LAngleTopBeam4, AngleLengthTopBeam4, "Yes")
            End If
            '' ANGLE 0 BOTTOM
            If AngleBottomLeftBeam4CheckBox.Checked = True Then
                x = Xc
                If Plate0Beam4CheckBox.Checked = True Then
                    ' The bottom angle hangs from plate 0's lower face when that is checked,
                    ' otherwise from the beam's bottom face.
                    y = Yc + DrawScale * (hBeam4 / 2 + t1BottomBeam4)
                Else
                    y = Yc + DrawScale * (hBeam4 / 2)
                End If
                DrawAngleViewBottom(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleBottomBeam4, s1LAngleBottomBeam4, AngleLengthBottomBeam4, "Yes")
            End If
            '' PLATE 2 STIFFENERS
            If Plate2Beam4CheckBox.Checked = True Then
                ' The stiffener top stacks below everything under the beam: the bottom face, plus
                ' t1BottomBeam4 for plate 0, plus s1LAngleBottomBeam4 for the bottom angle; e.g.
                ' hBeam4 = 300, t1BottomBeam4 = 10 and s1LAngleBottomBeam4 = 8 give y = Yc +
                ' DrawScale*168.
                If AngleBottomLeftBeam4CheckBox.Checked = True Then
                    If Plate0Beam4CheckBox.Checked = True Then
                        y = Yc + DrawScale * (hBeam4 / 2 + s1LAngleBottomBeam4 + t1BottomBeam4)
                    Else
                        y = Yc + DrawScale * (hBeam4 / 2 + s1LAngleBottomBeam4)
                    End If
                Else
                    If Plate0Beam4CheckBox.Checked = True Then
                        y = Yc + DrawScale * (hBeam4 / 2 + t1BottomBeam4)
                    Else
                        y = Yc + DrawScale * (hBeam4 / 2)
                    End If
                End If
                '' PLATE 1 STIFFENERS
                If n1Sbeam4NumericUpDown.Value = 1 Then
                    ' A single stiffener is centred on Xc, since x is its left edge, half its
                    ' thickness left of centre.
                    x = Xc - DrawScale * t1Sbeam4 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4 - h2Sbeam4, t1Sbeam4)
                End If
                If n1Sbeam4NumericUpDown.Value = 2 Then
                    ' Two stiffeners mirror about Xc with inner faces b1BottomBeam4/6 from it;
                    ' e.g. b1BottomBeam4 = 180 and t1Sbeam4 = 10 give spans -40..-30 and 30..40
                    ' before scaling.
                    x = Xc - DrawScale * (t1Sbeam4 + b1BottomBeam4 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4 - h2Sbeam4, t1Sbeam4)
                    x = Xc + DrawScale * (b1BottomBeam4 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4 - h2Sbeam4, t1Sbeam4)
                End If
                If n1Sbeam4NumericUpDown.Value = 3 Then
                    ' Three stiffeners: one centred, one with its left edge b1BottomBeam4/4 right
                    ' of Xc, and one with its right edge the same distance left.
                    x = Xc - DrawScale * t1Sbeam4 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4 - h2Sbeam4, t1Sbeam4)
                    x = Xc + DrawScale * b1BottomBeam4 / 4
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4 - h2Sbeam4, t1Sbeam4)
                    x = Xc - DrawScale * (b1BottomBeam4 / 4 + t1Sbeam4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4 - h2Sbeam4, t1Sbeam4)
                End If

            End If
        End If
    End Sub

End Class
