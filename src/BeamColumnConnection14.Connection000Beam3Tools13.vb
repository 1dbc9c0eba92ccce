' Draws, through the paint event passed in as ev, the extra plates, angles and stiffeners ticked
' for beam 3, placed around the centre point (Xc, Yc) and scaled by DrawScale. The work is split
' into two independent blocks: column-side parts when ColumnTools is "Yes", and beam-side parts
' when BeamTools is "Yes". Inside each block, the checked column type menu items and beam type
' buttons choose the offsets. The shapes themselves are drawn by the DrawPlateH, DrawPlateV,
' MainPlate and DrawAngleView helpers. The non-local coordinates x, y, x1, y1, x3 and y3 are
' overwritten as drawing proceeds, so on return they hold the last positions used.
Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parameters are Object, so the arithmetic on Xc, Yc and DrawScale and the "Yes" tests are
    ''' late bound. Brush0 fills the bottom plate, Brush1 the top plate, Brush2 the plate 6 pieces
    ''' and stiffeners, Brush3 the web plates and web angles, Brush4 the column-side plates and
    ''' Brush5 the flange angles. FontScale and Weld are not read here.
    ''' </summary>
    Public Sub Connection000Beam3Tools13(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Brush4 As Object, ByVal Brush5 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, ByVal ColumnTools As Object, ByVal BeamTools As Object)
        ' Clearance in the same units as hBeam3, kept between the plate 6 pieces and both the beam
        ' depth and the column web.
        Dim PlateGap As Single = 4
        Dim hPlate6Beam3 As Single
        ' Any value other than "Yes" skips the whole column-side block, and BeamTools works the
        ' same way for the beam-side block below.
        If ColumnTools = "Yes" Then
            If Plate5Beam3CheckBox.Checked = True Then
                ' Plate 5 rests on the beam's top face. With DrawScale = 1, hBeam3 = 300 and
                ' t1SCTopBeam3Right = 12, y1 = Yc - 162, so a 12-deep plate drawn down from y1
                ' ends at Yc - 150.
                y1 = Yc - DrawScale * ((hBeam3 / 2) + t1SCTopBeam3Right)
                ' For these column types the plate starts tPColumn + tFPlateColumn inside the
                ' column edge at Xc - hColumn/2, and it is hPColumn - 2*tPColumn wide.
                If ColumnTypeIPBToolStripMenuItemEn.Checked = True _
         Or ColumnType2IPEToolStripMenuItemEn.Checked = True _
         Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                    x1 = Xc - DrawScale * ((hColumn / 2) - tPColumn - tFPlateColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hPColumn - 2 * tPColumn, t1SCTopBeam3Right, "No")
                End If

                ' The type tests are separate Ifs rather than ElseIf, so every checked column type
                ' draws its own plate. The box girder variant draws with DoshPen03 instead of the
                ' Pen argument.
                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                    x1 = Xc - DrawScale * ((hColumn / 2) - tFboxIColumn)
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam3Right, "No")
                End If

                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                    x1 = Xc - DrawScale * ((hColumn / 2) - tFboxIColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam3Right, "No")
                End If

                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    ' For the plus-shaped girder the plate is centred on Xc and is hWboxIColumn
                    ' wide.
                    x1 = Xc - DrawScale * hWboxIColumn / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam3Right, "No")
                End If
            End If
            If Plate4Beam3CheckBox.Checked = True Then
                ' Plate 4 starts at the beam's lower face and extends downward by
                ' t1SCBottomBeam3Right. It uses the same per-column-type x offsets as plate 5.
                y3 = Yc + DrawScale * (hBeam3 / 2)

                If ColumnTypeIPBToolStripMenuItemEn.Checked = True _
         Or ColumnType2IPEToolStripMenuItemEn.Checked = True _
         Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                    x3 = Xc - DrawScale * ((hColumn / 2) - tPColumn - tFPlateColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hPColumn - 2 * tPColumn, t1SCBottomBeam3Right, "No")
                End If

                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                    x3 = Xc - DrawScale * ((hColumn / 2) - tFboxIColumn)
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam3Right, "No")
                End If

                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                    x3 = Xc - DrawScale * ((hColumn / 2) - tFboxIColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam3Right, "No")
                End If

                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    x3 = Xc - DrawScale * hWboxIColumn / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam3Right, "No")
                End If

            End If
            ' This is computed whenever the column block runs, but only the MainPlate calls below
            ' use it.
            hPlate6Beam3 = hBeam3 - PlateGap
            ' hPlate6Beam3 is the beam depth less PlateGap, and y centres it on Yc, leaving
            ' PlateGap/2 clear at top and bottom. With hBeam3 = 300, hPlate6Beam3 = 296 and the top
            ' sits at Yc - 148*DrawScale.
            y = Yc - DrawScale * (hBeam3 - PlateGap) / 2
            ' Plate 6 pieces are drawn only when plates 4, 5 and 6 are all ticked and the column
            ' is the plus-shaped girder. In every other case nothing is drawn here.
            If Plate4Beam3CheckBox.Checked = True Then
                If Plate5Beam3CheckBox.Checked = True Then
                    If Plate6Beam3CheckBox.Checked = True Then
                        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                            ' The left plate of width bSCBeam3Left ends PlateGap short of the web
                            ' face, so its right edge is at Xc - DrawScale*(tWboxImColumn/2 +
                            ' PlateGap); the right plate mirrors this.
                            x = Xc - DrawScale * (tWboxImColumn / 2 + bSCBeam3Left + PlateGap)
                            ' The left piece passes its b1/h1 sizes in the third and fourth size
                            ' pairs, and the right piece passes its own in the first and fifth
                            ' pairs. MainPlate's parameter order decides which corners each pair
                            ' affects.
                            MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCBeam3Left, hPlate6Beam3, 0, 0, b1SCBeam3Left, h1SCBeam3Left, b1SCBeam3Left, h1SCBeam3Left, 0, 0, 0, "Yes", "No")
                            ' The right piece begins PlateGap beyond the web face at Xc +
                            ' tWboxImColumn/2.
                            x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                            MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCBeam3Right, hPlate6Beam3, b1SCBeam3Right, h1SCBeam3Right, 0, 0, 0, 0, b1SCBeam3Right, h1SCBeam3Right, 0, "Yes", "No")
                        End If
                    End If
                End If
            End If
        End If

        If BeamTools = "Yes" Then
            If Plate1Beam3CheckBox.Checked = True Then
                ' Plate 1 is centred on Xc and its lower edge lies on the beam's top face at Yc -
                ' hBeam3/2.
                x = Xc - DrawScale * b1TopBeam3 / 2
                y = Yc - DrawScale * (t1TopBeam3 + hBeam3 / 2)
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b1TopBeam3, t1TopBeam3, "No")
            End If
            If Plate0Beam3CheckBox.Checked = True Then
                x = Xc - DrawScale * b1BottomBeam3 / 2
                ' Plate 0 starts at the beam's lower face and extends t1BottomBeam3 downward.
                y = Yc + DrawScale * hBeam3 / 2
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b1BottomBeam3, t1BottomBeam3, "No")
            End If
            If Plate3Beam3CheckBox.Checked = True Then
                ' Web plates are centred vertically on Yc. DrawPlateH receives the thickness
                ' t1pBeam3 as the width and h1pBeam3 as the height.
                y = Yc - DrawScale * h1pBeam3 / 2
                If IPBBeam3ToolStripButtonEn.Checked = True Then
                    ' For IPB and IPE beams a single plate lies against the left web face, with
                    ' its right edge at Xc - sPBeam3/2.
                    x = Xc - DrawScale * (sPBeam3 / 2 + t1pBeam3)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If
                If IPEBeam3ToolStripButtonEn.Checked = True Then
                    x = Xc - DrawScale * (sPBeam3 / 2 + t1pBeam3)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If
                If IPE2Beam3ToolStripButtonEn.Checked = True Then
                    ' The two IPE2 plates mirror each other about Xc, with inner edges at
                    ' ±(sPBeam3/2 + tWPlateBeam3 + a03/2). With sPBeam3 = 8, tWPlateBeam3 = 6 and
                    ' a03 = 20, the inner edges sit 20 units on either side of centre.
                    x = Xc - DrawScale * (sPBeam3 / 2 + tWPlateBeam3 + t1pBeam3 + a03 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                    x = Xc + DrawScale * (sPBeam3 / 2 + tWPlateBeam3 + a03 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If
                If BoxBeam3ToolStripButtonEn.Checked = True Then
                    ' The box plates sit outside the two webs, with inner edges at ±(bFboxIBeam3/2
                    ' - tWboxIBeam3/2) from Xc.
                    x = Xc - DrawScale * (bFboxIBeam3 / 2 - tWboxIBeam3 / 2 + t1pBeam3)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                    x = Xc + DrawScale * (bFboxIBeam3 / 2 - tWboxIBeam3 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If
                If IBeam3ToolStripButtonEn.Checked = True Then
                    x = Xc - DrawScale * (tWboxImBeam3 / 2 + t1pBeam3)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If


            End If
            If AngleWebBeam3CheckBox.Checked = True Then
                If IPBBeam3ToolStripButtonEn.Checked = True Or IPEBeam3ToolStripButtonEn.Checked = True Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        ' The left angle's x is its outer leg tip: the face position less
                        ' a1LAngleWebBeam3, pushed out a further t1pBeam3 when plate 3 covers the
                        ' web. Every web angle is centred on Yc with length AngleWebLengthBeam3.
                        x = Xc - DrawScale * (sPBeam3 / 2 + t1pBeam3 + a1LAngleWebBeam3)
                    Else
                        x = Xc - DrawScale * (sPBeam3 / 2 + a1LAngleWebBeam3)
                    End If
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, 0, AngleWebLengthBeam3, "Yes")
                    x = Xc + DrawScale * (sPBeam3 / 2 + tWPlateBeam3)
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, 0, AngleWebLengthBeam3, "Yes")
                End If
                If IPE2Beam3ToolStripButtonEn.Checked = True Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        ' The IPE2 angles go outside the outer faces at a03/2 + sPBeam3/2 +
                        ' tWPlateBeam3 from Xc, plus t1pBeam3 when plate 3 is ticked.
                        x = Xc - DrawScale * (a03 / 2 + sPBeam3 / 2 + a1LAngleWebBeam3 + tWPlateBeam3 + t1pBeam3)
                    Else
                        x = Xc - DrawScale * (a03 / 2 + sPBeam3 / 2 + a1LAngleWebBeam3 + tWPlateBeam3)
                    End If

                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, 0, AngleWebLengthBeam3, "Yes")
                    If Plate3Beam3CheckBox.Checked = True Then
                        x = Xc + DrawScale * (a03 / 2 + sPBeam3 / 2 + tWPlateBeam3 + t1pBeam3)
                    Else
                        x = Xc + DrawScale * (a03 / 2 + sPBeam3 / 2 + tWPlateBeam3)
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, 0, AngleWebLengthBeam3, "Yes")
                End If
                If BoxBeam3ToolStripButtonEn.Checked = True Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        ' The box reference face is bBeam3/2 - tWboxIBeam3/2 from Xc. With
                        ' DrawScale = 1, bBeam3 = 200, tWboxIBeam3 = 10, a1LAngleWebBeam3 = 60 and
                        ' plate 3 unticked, the left x is Xc - 155 and the right x is Xc + 95.
                        x = Xc - DrawScale * (bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2 + a1LAngleWebBeam3)
                    Else
                        x = Xc - DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2 + a1LAngleWebBeam3)
                    End If
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, 0, AngleWebLengthBeam3, "Yes")
                    If Plate3Beam3CheckBox.Checked = True Then
                        x = Xc + DrawScale * (bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2)
                    Else
                        x = Xc + DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2)
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, 0, AngleWebLengthBeam3, "Yes")
                End If
                If IBeam3ToolStripButtonEn.Checked = True Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        x = Xc - DrawScale * (tWboxImBeam3 / 2 + a1LAngleWebBeam3 + t1pBeam3)
                    Else
                        x = Xc - DrawScale * (tWboxImBeam3 / 2 + a1LAngleWebBeam3)
                    End If
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, 0, AngleWebLengthBeam3, "Yes")
                    x = Xc + DrawScale * (tWboxImBeam3 / 2)
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, 0, AngleWebLengthBeam3, "Yes")
                End If
            End If
            If AngleTopRightBeam3CheckBox.Checked = True Then
                ' The top angle is drawn at Xc. It sits on top of plate 1 when plate 1 is ticked,
                ' and otherwise on the beam's top face.
                If Plate1Beam3CheckBox.Checked = True Then
                    y = Yc - DrawScale * (hBeam3 / 2 + t1TopBeam3)
                Else
                    y = Yc - DrawScale * (hBeam3 / 2)
                End If
                x = Xc
                DrawAngleViewTop(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleTopBeam3, 0, AngleLengthTopBeam3, "Yes")
            End If
            ' Stiffeners are drawn only when plate 2 is ticked. Their top y stacks below plate 0
            ' and below the bottom angle's s1LAngleBottomBeam3 when those are ticked. For example,
            ' hBeam3 = 300, t1BottomBeam3 = 10 and s1LAngleBottomBeam3 = 8 give y = Yc + 168.
            If Plate2Beam3CheckBox.Checked = True Then
                If AngleBottomRightBeam3CheckBox.Checked = True Then
                    If Plate0Beam3CheckBox.Checked = True Then
                        y = Yc + DrawScale * (hBeam3 / 2 + s1LAngleBottomBeam3 + t1BottomBeam3)
                    Else
                        y = Yc + DrawScale * (hBeam3 / 2 + s1LAngleBottomBeam3)
                    End If
                Else
                    If Plate0Beam3CheckBox.Checked = True Then
                        y = Yc + DrawScale * (hBeam3 / 2 + t1BottomBeam3)
                    Else
                        y = Yc + DrawScale * (hBeam3 / 2)
                    End If
                End If
                ' Counts other than 1, 2 or 3 draw no stiffeners. With a count of 1, the single
                ' stiffener is centred on Xc.
                If n1Sbeam3NumericUpDown.Value = 1 Then
                    x = Xc - DrawScale * t1Sbeam3 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                End If
                If n1Sbeam3NumericUpDown.Value = 2 Then
                    ' The two stiffeners are symmetric: the left one's right edge is at Xc -
                    ' b1BottomBeam3/6 and the right one's left edge at Xc + b1BottomBeam3/6. With
                    ' b1BottomBeam3 = 180 they leave a 60-unit gap.
                    x = Xc - DrawScale * (t1Sbeam3 + b1BottomBeam3 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                    x = Xc + DrawScale * (b1BottomBeam3 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                End If
                If n1Sbeam3NumericUpDown.Value = 3 Then
                    ' Three stiffeners means a centred one plus two whose inner edges are
                    ' b1BottomBeam3/4 from Xc, which is ±45 for b1BottomBeam3 = 180.
                    x = Xc - DrawScale * t1Sbeam3 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                    x = Xc + DrawScale * b1BottomBeam3 / 4
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                    x = Xc - DrawScale * (b1BottomBeam3 / 4 + t1Sbeam3)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                End If


            End If
            ' The bottom angle is drawn at Xc, below plate 0 when plate 0 is ticked and otherwise
            ' at the beam's lower face. It is tested separately from the plate 2 block.
            If AngleBottomRightBeam3CheckBox.Checked = True Then
                x = Xc
                If Plate0Beam3CheckBox.Checked = True Then
                    y = Yc + DrawScale * (hBeam3 / 2 + t1BottomBeam3)
                Else
                    y = Yc + DrawScale * (hBeam3 / 2)
                End If

                DrawAngleViewBottom(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleBottomBeam3, 0, AngleLengthBottomBeam3, "Yes")
            End If
        End If
    End Sub

End Class
