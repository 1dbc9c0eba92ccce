' Draws the plates, angles and stiffeners around the second beam of a beam-column connection,
' picking each piece from checkboxes and toolstrip toggles on the form. Two independent groups
' run: column-side plates when ColumnTools is "Yes", then beam-side plates, web angles, flange
' angles and stiffeners when BeamTools is "Yes". For each piece a corner point is computed from
' the centre Xc, Yc, scaled member dimensions and DrawScale, written into the x and y members and
' passed straight to DrawPlateH, DrawPlateV, MainPlate or a DrawAngleView helper. Earlier choices
' change later positions, so a flange plate pushes the angle beside it further out.
Partial Public Class BeamColumnConnection14
    Inherits Form

    ''' <summary>
    ''' All arguments are Object and are used late-bound, so ColumnTools and BeamTools are compared
    ''' as strings with "Yes". Each Brush argument colours one family of pieces, while Pen outlines
    ''' all of them. The x and y being assigned are not local to this method, and every step
    ''' overwrites them just before the call that reads them.
    ''' </summary>
    Public Sub Connection000Beam2Tools12b(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Brush4 As Object, ByVal Brush5 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, ByVal ColumnTools As Object, ByVal BeamTools As Object)

        Dim PlateGap As Single
        Dim hPlate6Beam2 As Single

        If ColumnTools = "Yes" Then

            If Plate5Beam2CheckBox.Checked Then
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then

                    ' The plate's y sits above the centre by half the beam depth plus its own
                    ' thickness t1SCTopBeam2Left; for example, hBeam2 = 300, thickness = 10 and
                    ' DrawScale = 0.5 give y = Yc - 80. The width spans the full hWboxIColumn
                    ' centred on Xc.
                    y = Yc - DrawScale * (t1SCTopBeam2Left + hBeam2 / 2)
                    x = Xc - DrawScale * hWboxIColumn / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x, y, hWboxIColumn, t1SCTopBeam2Left, "No")

                End If
            End If
            If Plate4Beam2CheckBox.Checked Then
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                    ' Mirror of the top plate: y starts at the beam's lower face, Yc plus half the
                    ' scaled depth, with no thickness offset.
                    y = Yc + DrawScale * hBeam2 / 2
                    x = Xc - DrawScale * hWboxIColumn / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x, y, hWboxIColumn, t1SCBottomBeam2Left, "No")

                End If
            End If
            ' The pair of web plates is drawn only when plates 4, 5 and 6 are all checked and the
            ' plate-girder-plus-I column type is selected.
            If Plate4Beam2CheckBox.Checked Then
                If Plate5Beam2CheckBox.Checked Then
                    If Plate6Beam2CheckBox.Checked Then
                        ' The plate is 4 units shorter than the beam and centred on Yc, leaving 2
                        ' units at top and bottom; with hBeam2 = 300 the height is 296 and y = Yc
                        ' - DrawScale * 148.
                        PlateGap = 4.0!
                        hPlate6Beam2 = hBeam2 - PlateGap
                        y = Yc - DrawScale * (hBeam2 - PlateGap) / 2
                        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                            ' The left plate's x is moved out by its own width plus the gap, and
                            ' the right plate's x starts the same gap past the web face. The two
                            ' plates are therefore mirror images about Xc.
                            x = Xc - DrawScale * (tWboxImColumn / 2 + bSCBeam2Left + PlateGap)
                            ' The b1SC/h1SC dimension pairs go into different argument positions
                            ' for the left and right calls, so the two calls cannot be swapped
                            ' without also swapping those positions.
                            MainPlate(ev, Pen, Brush4, DrawScale, x, y, bSCBeam2Left, hPlate6Beam2, 0, 0, b1SCBeam2Left, h1SCBeam2Left, b1SCBeam2Left, h1SCBeam2Left, 0, 0, 0, "Yes", "No")
                            x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                            MainPlate(ev, Pen, Brush4, DrawScale, x, y, bSCBeam2Right, hPlate6Beam2, b1SCBeam2Right, h1SCBeam2Right, 0, 0, 0, 0, b1SCBeam2Right, h1SCBeam2Right, 0, "Yes", "No")

                        End If

                    End If
                End If
            End If

        End If

        If BeamTools = "Yes" Then
            PlateGap = 4.0!
            If Plate1Beam2CheckBox.Checked Then
                x = Xc - DrawScale * b1TopBeam2 / 2
                y = Yc - DrawScale * (t1TopBeam2 + hBeam2 / 2)
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b1TopBeam2, t1TopBeam2, "No")
            End If
            If Plate0Beam2CheckBox.Checked Then
                x = Xc - DrawScale * b1BottomBeam2 / 2
                y = Yc + DrawScale * hBeam2 / 2
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b1BottomBeam2, t1BottomBeam2, "No")
            End If
            If Plate3Beam2CheckBox.Checked Then
                ' Every web plate below shares this y, which centres a plate of height h1pBeam2 on
                ' Yc. The section toggles are tested one after another, so each one that is
                ' checked draws its own plates.
                y = Yc - DrawScale * (h1pBeam2) / 2
                If IPBBeam2ToolStripButtonEn.Checked Then
                    x = Xc - DrawScale * (sPBeam2 / 2 + t1pBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
                If IPEBeam2ToolStripButtonEn.Checked Then
                    x = Xc - DrawScale * (sPBeam2 / 2 + t1pBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
                If IPE2Beam2ToolStripButtonEn.Checked Then
                    ' For the double-IPE section, the plates sit outside each web plate, with the
                    ' gap a02 split evenly between the two sides.
                    x = Xc - DrawScale * (sPBeam2 / 2 + tWPlateBeam2 + t1pBeam2 + a02 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                    x = Xc + DrawScale * (sPBeam2 / 2 + tWPlateBeam2 + a02 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
                If BoxBeam2ToolStripButtonEn.Checked Then
                    ' For the box section, both plates are placed on the box webs, whose centre
                    ' lines lie at bFboxIBeam2 / 2 - tWboxIBeam2 / 2 from Xc.
                    x = Xc - DrawScale * (bFboxIBeam2 / 2 - tWboxIBeam2 / 2 + t1pBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                    x = Xc + DrawScale * (bFboxIBeam2 / 2 - tWboxIBeam2 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
                If IBeam2ToolStripButtonEn.Checked Then
                    x = Xc - DrawScale * (tWboxImBeam2 / 2 + t1pBeam2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam2, h1pBeam2, "No")
                End If
            End If
            If AngleWebBeam2CheckBox.Checked Then
                If IPBBeam2ToolStripButtonEn.Checked Or IPEBeam2ToolStripButtonEn.Checked Then
                    If Plate3Beam2CheckBox.Checked Then
                        ' When the web plate is present, the left angle moves further out by
                        ' t1pBeam2 so that it sits outside that plate. The right angle's x below
                        ' keeps no such term.
                        x = Xc - DrawScale * (sPBeam2 / 2 + t1pBeam2 + a1LAngleWebBeam2)
                    Else
                        x = Xc - DrawScale * (sPBeam2 / 2 + a1LAngleWebBeam2)
                    End If

                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, 0, AngleWebLengthBeam2, "Yes")
                    x = Xc + DrawScale * (sPBeam2 / 2 + tWPlateBeam2)
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, 0, AngleWebLengthBeam2, "Yes")
                End If

                If IPE2Beam2ToolStripButtonEn.Checked Then
                    If Plate3Beam2CheckBox.Checked Then
                        ' Both double-IPE angles add t1pBeam2 when plate 3 is checked, so the pair
                        ' stays symmetric about Xc.
                        x = Xc - DrawScale * (a02 / 2 + sPBeam2 / 2 + a1LAngleWebBeam2 + tWPlateBeam2 + t1pBeam2)
                    Else
                        x = Xc - DrawScale * (a02 / 2 + sPBeam2 / 2 + a1LAngleWebBeam2 + tWPlateBeam2)
                    End If

                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, 0, AngleWebLengthBeam2, "Yes")
                    If Plate3Beam2CheckBox.Checked Then
                        x = Xc + DrawScale * (a02 / 2 + sPBeam2 / 2 + tWPlateBeam2 + t1pBeam2)
                    Else
                        x = Xc + DrawScale * (a02 / 2 + sPBeam2 / 2 + tWPlateBeam2)
                    End If

                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, 0, AngleWebLengthBeam2, "Yes")
                End If

                If BoxBeam2ToolStripButtonEn.Checked Then
                    If Plate3Beam2CheckBox.Checked Then
                        x = Xc - DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2 + a1LAngleWebBeam2)
                    Else
                        x = Xc - DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2 + a1LAngleWebBeam2)
                    End If

                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, 0, AngleWebLengthBeam2, "Yes")
                    If Plate3Beam2CheckBox.Checked Then
                        x = Xc + DrawScale * (bBeam2 / 2 + t1pBeam2 - tWboxIBeam2 / 2)
                    Else
                        x = Xc + DrawScale * (bBeam2 / 2 - tWboxIBeam2 / 2)
                    End If

                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, 0, AngleWebLengthBeam2, "Yes")
                End If

                If IBeam2ToolStripButtonEn.Checked Then
                    If Plate3Beam2CheckBox.Checked Then
                        x = Xc - DrawScale * (tWboxImBeam2 / 2 + a1LAngleWebBeam2 + t1pBeam2)
                    Else
                        x = Xc - DrawScale * (tWboxImBeam2 / 2 + a1LAngleWebBeam2)
                    End If

                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, 0, AngleWebLengthBeam2, "Yes")
                    x = Xc + DrawScale * (tWboxImBeam2 / 2)
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam2, 0, AngleWebLengthBeam2, "Yes")
                End If

            End If

            If AngleTopLeftBeam2CheckBox.Checked Then
                ' The top angle is lifted by the top plate's thickness when plate 1 exists, so it
                ' rests on that plate rather than on the flange.
                If Plate1Beam2CheckBox.Checked Then
                    y = Yc - DrawScale * (hBeam2 / 2 + t1TopBeam2)
                Else
                    y = Yc - DrawScale * (hBeam2 / 2)
                End If
                x = Xc
                DrawAngleViewTop(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleTopBeam2, 0, AngleLengthTopBeam2, "Yes")
            End If


            If Plate2Beam2CheckBox.Checked Then
                ' The stiffener's top edge starts below everything already under the flange; for
                ' example, hBeam2 = 300, s1LAngleBottomBeam2 = 80, t1BottomBeam2 = 10 and
                ' DrawScale = 0.5 give y = Yc + 120.
                If AngleBottomLeftBeam2CheckBox.Checked Then
                    If Plate0Beam2CheckBox.Checked Then
                        y = Yc + DrawScale * (hBeam2 / 2 + s1LAngleBottomBeam2 + t1BottomBeam2)
                    Else
                        y = Yc + DrawScale * (hBeam2 / 2 + s1LAngleBottomBeam2)
                    End If
                Else
                    If Plate0Beam2CheckBox.Checked Then
                        y = Yc + DrawScale * (hBeam2 / 2 + t1BottomBeam2)
                    Else
                        y = Yc + DrawScale * (hBeam2 / 2)
                    End If
                End If

                ' Only counts of 1, 2 and 3 draw stiffeners; any other value draws none.
                If n1Sbeam2NumericUpDown.Value = 1 Then
                    x = Xc - DrawScale * t1Sbeam2 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                End If
                If n1Sbeam2NumericUpDown.Value = 2 Then
                    ' With two stiffeners, the x values place them mirror-image about Xc, with
                    ' their inner edges b1BottomBeam2 / 6 from the centre (40 units when the width
                    ' is 240), assuming each one extends rightward from x by t1Sbeam2.
                    x = Xc - DrawScale * (t1Sbeam2 + b1BottomBeam2 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                    x = Xc + DrawScale * (b1BottomBeam2 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                End If
                If n1Sbeam2NumericUpDown.Value = 3 Then
                    ' With three stiffeners, one is centred on Xc and the other two sit
                    ' mirror-image at b1BottomBeam2 / 4 on each side.
                    x = Xc - DrawScale * t1Sbeam2 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                    x = Xc + DrawScale * b1BottomBeam2 / 4
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                    x = Xc - DrawScale * (b1BottomBeam2 / 4 + t1Sbeam2)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam2, t1Sbeam2)
                End If

            End If


            If AngleBottomLeftBeam2CheckBox.Checked Then
                x = Xc
                ' The bottom angle hangs from the bottom plate when plate 0 exists; otherwise it
                ' hangs directly from the lower flange face.
                If Plate0Beam2CheckBox.Checked Then
                    y = Yc + DrawScale * (hBeam2 / 2 + t1BottomBeam2)
                Else
                    y = Yc + DrawScale * (hBeam2 / 2)
                End If
                DrawAngleViewBottom(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleBottomBeam2, 0, AngleLengthBottomBeam2, "Yes")
            End If

        End If

    End Sub

End Class
