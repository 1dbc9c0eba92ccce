' Draws the right-hand beam connection for Beam4 onto the supplied graphics object, in two
' independent stages selected by the ColumnTools and BeamTools strings. The column stage runs only
' for the plate-girder-plus-I column type and draws stiffener plates and their web sections. The
' beam stage, anchored at Xc, draws the web plate or web angle, the bottom cleat, stepped flange
' plates and flange angles. The coordinate fields x1–x5 and y1–y4 are shared across branches, so
' later drawing calls depend on values set earlier in the same call.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Sub Connection180Beam4Tools12b(ByVal ev, _
                                  ByVal Brush0, _
                                  ByVal Brush1, _
                                  ByVal Brush2, _
                                  ByVal Brush3, _
                                  ByVal Brush4, _
                                  ByVal Brush5, _
                                  ByVal Pen, _
                                  ByVal Xc, _
                                  ByVal Yc, _
                                  ByVal DrawScale, _
                                  ByVal FontScale, _
                                  ByVal Weld, _
                                  ByVal ColumnTools, _
                                  ByVal BeamTools)
        'Column web plates and angles 

        If ColumnTools = "Yes" Then

            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                If Plate5Beam4CheckBox.Checked = True Then

                    ' Screen y grows downward, so subtracting places the plate above centre. For
                    ' example, Yc=300, DrawScale=0.5, t1SCTopBeam4Right=20 and hBeam4=400 give y1
                    ' = 300 − 0.5·220 = 190.
                    y1 = Yc - DrawScale * (t1SCTopBeam4Right + hBeam4 / 2)
                    y2 = Yc - DrawScale * (t1SCTopBeam4Right + hBeam4 / 2)
                    ' x1 and x2 bound the plate width across the column web and are reused as
                    ' section limits below.
                    x1 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    x2 = x1 + DrawScale * hWboxIColumn
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam4Right, "No")

                End If

                If Plate4Beam4CheckBox.Checked = True Then
                    y3 = Yc + DrawScale * hBeam4 / 2
                    y4 = Yc + DrawScale * hBeam4 / 2
                    ' x3 to x5 split the plate width at the column web. x4 is the left web face,
                    ' found by centring tWboxImColumn within hWboxIColumn, and x5 is the right web
                    ' face.
                    x3 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    x4 = x3 + DrawScale * (hWboxIColumn - tWboxImColumn) / 2
                    x5 = x4 + DrawScale * tWboxImColumn
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam4Right, "No")

                End If

                ' y1 is overwritten with the beam's top edge. This gives the upper end of the web
                ' sections drawn between the two stiffener plates.
                y1 = Yc - DrawScale * (hBeam4 / 2)
                If Plate4Beam4CheckBox.Checked = True Then
                    ' All three plates must be checked. This ensures x2, x3, x4, x5 and y3 were
                    ' set in this call and not left from an earlier paint.
                    If Plate5Beam4CheckBox.Checked = True Then
                        If Plate6Beam4CheckBox.Checked = True Then
                            ' The two calls fill the spaces on either side of the column web: x3
                            ' to x4 on the left and x5 to x2 on the right.
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x3, y3, x4, y1, t1SCBeam4Left)
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x5, y3, x2, y1, t1SCBeam4Left)
                        End If
                    End If
                End If
            End If

        End If
        'Beam web plate
        x = Xc
        ' Every beam-side part is positioned from x, which starts at the column face Xc.
        If BeamTools = "Yes" Then

            If Plate3Beam4CheckBox.Checked = True Then

                If t1pBeam4 > 0 Then

                    y = Yc - DrawScale * h1pBeam4 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, b1pBeam4, h1pBeam4, "No")

                    ' A dashed line marks the gap position only when the plate reaches past it.
                    ' For example, GapXBeam4=20 and DrawScale=0.5 put the line at Xc+10.
                    If b1pBeam4 > GapXBeam4 Then
                        x1 = x + DrawScale * GapXBeam4
                        ev.DrawLine(MainModule.DoshPen03, x1, Yc - DrawScale * h1pBeam4 / 2, x1, Yc + DrawScale * h1pBeam4 / 2)

                    End If

                End If

            End If
            If AngleWebBeam4CheckBox.Checked = True Then

                y = Yc

                DrawAngleViewRight(ev, ev, DrawScale, x, y, Pen, Brush3, _
                     a1LAngleWebBeam4, s1LAngleWebBeam4, AngleWebLengthBeam4, "Yes")

                ' The same gap rule is applied to the angle leg length.
                If a1LAngleWebBeam4 > GapXBeam4 Then

                    x1 = x + DrawScale * GapXBeam4
                    ev.DrawLine(MainModule.DoshPen03, x1, Yc - DrawScale * AngleWebLengthBeam4 / 2, x1, Yc + DrawScale * AngleWebLengthBeam4 / 2)

                End If

            End If

            ' BotCleat
            If Plate2Beam4CheckBox.Checked = True Then

                If t1Sbeam4 > 0 Then
                    If n1Sbeam4 > 0 Then

                        ' A bottom angle pushes the cleat right by the angle thickness and down by
                        ' the same amount. A bottom flange plate also adds its thickness.
                        If AngleBottomLeftBeam4CheckBox.Checked = True Then

                            x1 = x + DrawScale * s1LAngleBottomBeam4

                            If Plate0Beam4CheckBox.Checked = True Then
                                ' For example, Yc=300, DrawScale=0.5, hBeam4=400, s1L=10 and
                                ' t1Bottom=12 give y1 = 300 + 0.5·222 = 411.
                                y1 = Yc + DrawScale * (hBeam4 / 2 + s1LAngleBottomBeam4 + t1BottomBeam4)
                            Else
                                y1 = Yc + DrawScale * (hBeam4 / 2 + s1LAngleBottomBeam4)
                            End If

                        Else
                            x1 = x
                            If Plate0Beam4CheckBox.Checked = True Then
                                y1 = Yc + DrawScale * (hBeam4 / 2 + t1BottomBeam4)
                            Else
                                y1 = Yc + DrawScale * (hBeam4 / 2)
                            End If
                        End If

                        MainPlate(ev, Pen, Brush2, DrawScale, x1, y1, b1Sbeam4, h1Sbeam4, 0, 0, 0, 0, b2Sbeam4, h2Sbeam4, 0, 0, 0, "Yes", "No")


                    End If

                End If

            End If


            'Beam top plate
            If Plate1Beam4CheckBox.Checked = True Then
                ' The three lengths are drawn longest first, so each shorter plate is painted over
                ' the longer one and the step boundaries stay visible.
                y = Yc - DrawScale * (t1TopBeam4 + hBeam4 / 2)
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L1TopBeam4 + L2TopBeam4 + L3TopBeam4, t1TopBeam4, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L1TopBeam4 + L2TopBeam4, t1TopBeam4, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L1TopBeam4, t1TopBeam4, "No")
            End If

            'Beam bottom plate
            If Plate0Beam4CheckBox.Checked = True Then

                ' The bottom plate is stacked the same way, but it hangs below the beam's lower
                ' edge.
                y = Yc + DrawScale * hBeam4 / 2
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L1BottomBeam4 + L2BottomBeam4 + L3BottomBeam4, t1BottomBeam4, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L1BottomBeam4 + L2BottomBeam4, t1BottomBeam4, "No")
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L1BottomBeam4, t1BottomBeam4, "No")

            End If
            If AngleTopLeftBeam4CheckBox.Checked = True Then
                ' The angle sits on the outer face of the top plate when that plate is drawn,
                ' otherwise on the beam flange itself.
                If Plate1Beam4CheckBox.Checked = True Then
                    y = Yc - DrawScale * (hBeam4 / 2 + t1TopBeam4)
                Else
                    y = Yc - DrawScale * (hBeam4 / 2)
                End If

                DrawAngleSectionTopRight(ev, ev, DrawScale, x, y, Pen, Brush5, _
                             a1LAngleTopBeam4, s1LAngleTopBeam4, r1LAngleTopBeam4, r2LAngleTopBeam4, e1LAngleTopBeam4)

            End If

            If AngleBottomLeftBeam4CheckBox.Checked = True Then
                ' The bottom angle mirrors this rule, placed below the bottom plate if it is
                ' present.
                If Plate0Beam4CheckBox.Checked = True Then
                    y = Yc + DrawScale * (hBeam4 / 2 + t1BottomBeam4)
                Else
                    y = Yc + DrawScale * (hBeam4 / 2)
                End If

                DrawAngleSectionBattomRight(ev, ev, DrawScale, x, y, Pen, Brush5, _
                             a1LAngleBottomBeam4, s1LAngleBottomBeam4, r1LAngleBottomBeam4, r2LAngleBottomBeam4, e1LAngleBottomBeam4)


            End If


        End If

    End Sub

End Class
