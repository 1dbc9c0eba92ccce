' Draws the beam-4 side of a beam-to-column connection cross-section onto the graphics surface ev,
' scaling every dimension by DrawScale around the centre point Xc, Yc. The column part runs only
' when ColumnTools is "Yes" and the plate-girder-plus-I column type is checked; it adds plates
' above and below the beam depth and two side sections between them. The beam part runs only when
' BeamTools is "Yes"; it adds a web plate or angles, bottom flange plates, top and bottom angles,
' and stepped flange plates, each gated by its own check box. Coordinates set in one step (x1, x2,
' x4, x5, y4) are reused by later steps, so the order of the blocks matters.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub Connection000Beam4Tools12b(ByVal ev, ByVal Brush0, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Brush4, ByVal Brush5, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal ColumnTools, ByVal BeamTools)
        'COLUMN SECTION ----------------------------------------------
        'L-SHAPED PLATES
        If ColumnTools = "Yes" Then
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                If Plate5Beam4CheckBox.Checked Then
                    ' The top plate sits directly above the beam depth, so its top edge is
                    ' hBeam4/2 plus its thickness above Yc. For example, hBeam4=300, thickness 15
                    ' and DrawScale 1 give Yc-165.
                    y1 = Yc - (DrawScale * (t1SCTopBeam4Left + hBeam4 / 2))
                    y2 = Yc - (DrawScale * (t1SCTopBeam4Left + hBeam4 / 2))

                    x1 = Xc + (DrawScale * tFboxIColumn)
                    x2 = x1 + (DrawScale * hWboxIColumn)

                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam4Left, "No") 'top plate
                End If
                If Plate4Beam4CheckBox.Checked Then
                    y3 = Yc + (DrawScale * (hBeam4 / 2))
                    y4 = Yc + (DrawScale * (hBeam4 / 2))

                    x3 = Xc + (DrawScale * tFboxIColumn)
                    ' x4 and x5 bound the inner web thickness, centred in the box width. For
                    ' example, hWboxIColumn=200 and tWboxImColumn=10 put x4 at x3+95 and x5 at
                    ' x3+105, leaving a 10-unit gap between the two side sections drawn below.
                    x4 = x3 + (DrawScale * (hWboxIColumn - tWboxImColumn) / 2)
                    x5 = x4 + (DrawScale * tWboxImColumn)

                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam4Left, "No") 'bottom plate
                End If
                'column L-shaped welding
                y1 = Yc - (DrawScale * (hBeam4 / 2))
                ' y1 is reset to the beam's top face, so each side section spans from there down
                ' to y4, the bottom face. The sections need x1 and x2 from the top-plate step and
                ' x4, x5 and y4 from the bottom-plate step, which is why both of those boxes must
                ' be checked as well as Plate6.
                If Plate4Beam4CheckBox.Checked Then
                    If Plate5Beam4CheckBox.Checked Then
                        If Plate6Beam4CheckBox.Checked Then
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x1, y1, x4, y4, t1SCBeam4Left) 'left
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x5, y1, x2, y4, t1SCBeam4Left) 'right
                        End If
                    End If
                End If
            End If
        End If
        'BEAM SECCTION ------------------------------------------------
        'center web plate 
        If BeamTools = "Yes" Then
            ' These block-local x1 and x2 hide the same names used in the column part, so values
            ' set below never reach the column code above.
            Dim x1, x2 As Single
            If Plate3Beam4CheckBox.Checked Then
                If t1pBeam4 > 0 Then
                    ' The web plate is centred vertically on Yc and extends b1pBeam4 to the left
                    ' of Xc, ending at Xc.
                    y = Yc - ((DrawScale * h1pBeam4) / 2)
                    x = Xc - (DrawScale * b1pBeam4)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, b1pBeam4, h1pBeam4, "No")
                    ' The line marking the gap distance from Xc is drawn only when the plate
                    ' reaches past that gap.
                    If b1pBeam4 > GapXBeam4 Then
                        x = Xc - (DrawScale * GapXBeam4)
                        ev.DrawLine(DoshPen03, x, Yc - ((DrawScale * h1pBeam4) / 2), x, Yc + ((DrawScale * h1pBeam4) / 2))
                    End If
                End If
            End If
            If AngleWebBeam4CheckBox.Checked Then
                'center web angles
                x = Xc - (DrawScale * a1LAngleWebBeam4)
                ' The angle is placed so that its a1L leg ends at Xc. The same gap line is added
                ' when the leg is wider than GapXBeam4.
                DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")
                If a1LAngleWebBeam4 > GapXBeam4 Then
                    x = Xc - (DrawScale * GapXBeam4)
                    ev.DrawLine(DoshPen03, x, Yc - ((DrawScale * AngleWebLengthBeam4) / 2), x, Yc + ((DrawScale * AngleWebLengthBeam4) / 2))
                End If
            End If
            If Plate2Beam4CheckBox.Checked Then
                'bottom flange plates
                If t1Sbeam4 > 0 Then
                    ' Flange plates are drawn only when both their thickness and their count are
                    ' above zero.
                    If n1Sbeam4 > 0 Then
                        If AngleBottomLeftBeam4CheckBox.Checked Then
                            ' With a bottom angle present, the plate shifts left by the angle
                            ' thickness and down by it. A bottom flange plate adds its own
                            ' thickness too. For example, hBeam4=300, s1L=10 and t1Bottom=12 give
                            ' y=Yc+322 at DrawScale 1.
                            x = Xc - (DrawScale * (b1Sbeam4 + s1LAngleBottomBeam4))
                            If Plate0Beam4CheckBox.Checked Then
                                y = Yc + (DrawScale * (hBeam4 / 2 + s1LAngleBottomBeam4 + t1BottomBeam4))
                            Else
                                y = Yc + (DrawScale * (hBeam4 / 2 + s1LAngleBottomBeam4))
                            End If
                        Else
                            x = Xc - (DrawScale * b1Sbeam4)
                            If Plate0Beam4CheckBox.Checked Then
                                y = Yc + (DrawScale * (hBeam4 / 2 + t1BottomBeam4))
                            Else
                                y = Yc + (DrawScale * (hBeam4 / 2))
                            End If
                        End If
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b1Sbeam4, h1Sbeam4, 0, 0, 0, 0, 0, 0, b2Sbeam4, h2Sbeam4, 0, "Yes", "No")
                    End If
                End If
            End If
            'TOP CNX TEE NO BACKING BAR
            If AngleTopLeftBeam4CheckBox.Checked Then
                ' The top angle sits on the beam's top face, or on top of the top flange plate
                ' when Plate1 is checked.
                If Plate1Beam4CheckBox.Checked Then
                    y = Yc - (DrawScale * (hBeam4 / 2 + t1TopBeam4))
                Else
                    y = Yc - (DrawScale * (hBeam4 / 2))
                End If
                DrawAngleSectionTopLeft(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleTopBeam4, s1LAngleTopBeam4, r1LAngleTopBeam4, r2LAngleTopBeam4, e1LAngleTopBeam4)
            End If
            'BOTTOM CNX TEE NO BRACING BAR
            If AngleBottomLeftBeam4CheckBox.Checked Then
                If Plate0Beam4CheckBox.Checked Then
                    y = Yc + (DrawScale * ((hBeam4 / 2) + t1BottomBeam4))
                Else
                    y = Yc + (DrawScale * (hBeam4 / 2))
                End If
                DrawAngleSectionBattomLeft(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleBottomBeam4, s1LAngleBottomBeam4, r1LAngleBottomBeam4, r2LAngleBottomBeam4, e1LAngleBottomBeam4)
            End If
            ' x1 and x2 are the left ends of the top and bottom stepped plates, each placed the
            ' sum of its three lengths to the left of Xc.
            x1 = Xc - (DrawScale * (L1TopBeam4 + L2TopBeam4 + L3TopBeam4))
            x2 = Xc - (DrawScale * (L1BottomBeam4 + L2BottomBeam4 + L3BottomBeam4))
            If Plate1Beam4CheckBox.Checked Then
                'TOP L-shaped PLATES CONNECTION
                y = Yc - (DrawScale * (t1TopBeam4 + hBeam4 / 2))
                ' All three calls share the left edge x1 and shrink in length, which outlines the
                ' steps. For example, L1=50, L2=30 and L3=20 give lengths of 100, 50 and 20, all
                ' starting at x1. The top plate lies above the top face because y is raised by its
                ' thickness.
                DrawPlateH(ev, Pen, DrawScale, Brush1, x1, y, L1TopBeam4 + L2TopBeam4 + L3TopBeam4, t1TopBeam4, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush1, x1, y, L2TopBeam4 + L3TopBeam4, t1TopBeam4, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush1, x1, y, L3TopBeam4, t1TopBeam4, "No")
            End If
            If Plate0Beam4CheckBox.Checked Then
                'BOTTOM L-shaped PLATES CONNECTION
                y = Yc + (DrawScale * hBeam4 / 2)
                ' The bottom plate hangs from the beam's bottom face. It uses the same nested
                ' lengths, all starting at x2.
                DrawPlateH(ev, Pen, DrawScale, Brush0, x2, y, L1BottomBeam4 + L2BottomBeam4 + L3BottomBeam4, t1BottomBeam4, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush0, x2, y, L2BottomBeam4 + L3BottomBeam4, t1BottomBeam4, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush0, x2, y, L3BottomBeam4, t1BottomBeam4, "No")
            End If
        End If

    End Sub


End Class
