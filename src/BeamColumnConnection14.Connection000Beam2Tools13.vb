' Draws the beam-2 side of a beam-column connection detail onto the graphics object ev, with every
' position measured from the point (Xc, Yc) and scaled by DrawScale. When BeamTools is "Yes", the
' beam-side parts are drawn to the left of Xc: the end plate, the web angle, plate F, the top and
' bottom flange plates, and the flange angles. When ColumnTools is "Yes", the column stiffener
' plates are drawn to the right of Xc. Form check boxes and column-type menu items choose which
' parts appear. The stiffener blocks write the corner coordinates x1–x5 and y1–y4, and the last
' block reads them, so the order of those blocks matters.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With Option Strict Off the parameters are untyped Objects, so calls such as ev.DrawLine are
    ''' late-bound. x, y, x1–x5 and y1–y4 are not declared here, so Option Explicit On means they
    ''' are declared outside this method, and values assigned here stay after it returns.
    ''' </summary>
    Sub Connection000Beam2Tools13(ByVal ev, ByVal Brush0, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Brush4, ByVal Brush5, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, _
            ByVal FontScale, ByVal Weld, ByVal ColumnTools, ByVal BeamTools)

        ' These hold the lengths of the stepped flange plates in model units, before they are
        ' scaled by DrawScale.
        Dim L123 As Single
        Dim L23 As Single
        Dim L3 As Single


        Dim L1b23 As Single
        Dim L2b3 As Single
        Dim L3b As Single

        ' Each length ends at Xc and reaches further left as segments are added. For example, if
        ' the top segments are 100, 50 and 30, then L123 = 180, L23 = 80 and L3 = 30.
        L123 = L1TopBeam2 + L2TopBeam2 + L3TopBeam2
        L23 = L2TopBeam2 + L3TopBeam2
        L3 = L3TopBeam2


        L1b23 = L1BottomBeam2 + L2BottomBeam2 + L3BottomBeam2
        L2b3 = L2BottomBeam2 + L3BottomBeam2
        L3b = L3BottomBeam2


        ' The string test runs late-bound against the Object parameter, so only the exact text
        ' "Yes" turns on the beam-side drawing.
        If BeamTools = "Yes" Then

            If Plate3Beam2CheckBox.Checked = True Then

                ' The plate's left edge sits b1pBeam2 to the left of Xc, so its right edge falls
                ' on Xc.
                x = Xc - (DrawScale * b1pBeam2)

                If t1pBeam2 > 0 Then
                    ' The plate is centred on Yc, half of h1pBeam2 above it and half below.
                    y = Yc - (DrawScale * h1pBeam2 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, b1pBeam2, h1pBeam2, "No") 'Draw Plate PG 132
                    ' If the plate is wider than GapXBeam2, a vertical DoshPen03 line over the
                    ' plate's full height marks the gap position at Xc minus GapXBeam2.
                    If b1pBeam2 > GapXBeam2 Then
                        x = Xc - (DrawScale * GapXBeam2)
                        ev.DrawLine(DoshPen03, x, Yc - (DrawScale * h1pBeam2 / 2), x, Yc + (DrawScale * h1pBeam2 / 2))
                    End If
                End If
            End If

            If AngleWebBeam2CheckBox.Checked = True Then

                ' The angle's leg a1LAngleWebBeam2 extends left from Xc. The same gap line is
                ' drawn when that leg is longer than GapXBeam2, this time spanning
                ' AngleWebLengthBeam2.
                x = Xc - (DrawScale * a1LAngleWebBeam2)
                y = Yc


                DrawAngleViewLeft(ev, ev, DrawScale, x, y, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes") 'Draw Angle Web

                If a1LAngleWebBeam2 > GapXBeam2 Then
                    x = Xc - (DrawScale * GapXBeam2)
                    ev.DrawLine(DoshPen03, x, Yc - (DrawScale * AngleWebLengthBeam2 / 2), x, Yc + (DrawScale * AngleWebLengthBeam2 / 2))
                End If
            End If

            If Plate2Beam2CheckBox.Checked = True Then
                ' Plate F is drawn only when its thickness and n1Sbeam2 are both positive.
                If t1Sbeam2 > 0 Then

                    If n1Sbeam2 > 0 Then


                        ' Plate F sits below the beam's bottom edge and is pushed down and left
                        ' past any bottom angle and bottom plate. For example, with hBeam2 = 300,
                        ' s1 = 10 and t1Bottom = 15 and both boxes checked, y = Yc + 175·DrawScale
                        ' and x = Xc − (b1Sbeam2 + 10)·DrawScale.
                        If AngleBottomLeftBeam2CheckBox.Checked = True Then
                            x = Xc - (DrawScale * (b1Sbeam2 + s1LAngleBottomBeam2))
                            If Plate0Beam2CheckBox.Checked = True Then
                                y = Yc + (DrawScale * (hBeam2 / 2 + s1LAngleBottomBeam2 + t1BottomBeam2))
                            Else
                                y = Yc + (DrawScale * (hBeam2 / 2 + s1LAngleBottomBeam2))
                            End If
                        Else
                            x = Xc - (DrawScale * (b1Sbeam2))
                            If Plate0Beam2CheckBox.Checked = True Then
                                y = Yc + (DrawScale * (hBeam2 / 2 + t1BottomBeam2))
                            Else
                                y = Yc + (DrawScale * (hBeam2 / 2))
                            End If
                        End If
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b1Sbeam2, h1Sbeam2, 0, 0, 0, 0, 0, 0, b2Sbeam2, h2Sbeam2, 0, "Yes", "No") 'draw plate F


                    End If
                End If
            End If

            ' The top plate's upper edge lies t1TopBeam2 above the beam's top edge at Yc −
            ' hBeam2/2. All three plates start at the same x, the left end of the longest length.
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Or ColumnType2IPEToolStripMenuItemEn.Checked = True Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                If Plate1Beam2CheckBox.Checked = True Then

                    x = Xc - (DrawScale * L123)
                    y = Yc - (DrawScale * (t1TopBeam2 + hBeam2 / 2))
                    DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L123, t1TopBeam2, "No") 'Draw Plate PG 7

                    ' The shorter L23 and L3 outlines are added only when b1TopBeam2 and
                    ' b2TopBeam2 differ. All three are drawn from the same x, with lengths L123,
                    ' L23 and L3.
                    If b1TopBeam2 <> b2TopBeam2 Then

                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L23, t1TopBeam2, "No") 'Draw Plate PG 8
                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L3, t1TopBeam2, "No") 'Draw Plate PG 9
                    End If
                End If

                ' The bottom plate hangs from the beam's bottom edge at Yc + hBeam2/2 and uses the
                ' bottom lengths L1b23, L2b3 and L3b in the same way as the top plate.
                If Plate0Beam2CheckBox.Checked = True Then
                    x = Xc - (DrawScale * L1b23)
                    y = (Yc + (DrawScale * hBeam2 / 2))

                    DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L1b23, t1BottomBeam2, "No") 'Draw Plate PG 10

                    If b1BottomBeam2 <> b2BottomBeam2 Then

                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L2b3, t1BottomBeam2, "No") 'Draw Plate PG 11
                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L3b, t1BottomBeam2, "No") 'Draw Plate PG 12
                    End If
                End If
            End If
            ' The geometry here matches the IPB/2IPE/3IPE branch. Only the column types that
            ' enable it differ.
            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Or ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                If Plate1Beam2CheckBox.Checked = True Then

                    x = Xc - (DrawScale * L123)
                    y = Yc - (DrawScale * (t1TopBeam2 + (hBeam2 / 2)))

                    DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L123, t1TopBeam2, "No") 'Draw Plate PG 77

                    If b1TopBeam2 <> b2TopBeam2 Then

                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L23, t1TopBeam2, "No") 'Draw Plate PG 78
                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L3, t1TopBeam2, "No") 'Draw Plate PG 79
                    End If
                End If
                If Plate0Beam2CheckBox.Checked = True Then
                    x = Xc - (DrawScale * L1b23)
                    y = (Yc + (DrawScale * hBeam2 / 2))

                    DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L1b23, t1BottomBeam2, "No") 'Draw Plate PG 80

                    If b1BottomBeam2 <> b2BottomBeam2 Then

                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L2b3, t1BottomBeam2, "No") 'Draw Plate PG 81
                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L3b, t1BottomBeam2, "No") 'Draw Plate PG 82
                    End If
                End If
            End If
            ' The plus-I column type repeats the same top and bottom plate geometry.
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                If Plate1Beam2CheckBox.Checked = True Then

                    x = Xc - (DrawScale * L123)
                    y = Yc - (DrawScale * (t1TopBeam2 + (hBeam2 / 2)))

                    DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L123, t1TopBeam2, "No") 'Draw Plate PG 77

                    If b1TopBeam2 <> b2TopBeam2 Then

                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L23, t1TopBeam2, "No") 'Draw Plate PG 78
                        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, L3, t1TopBeam2, "No") 'Draw Plate PG 79
                    End If
                End If
                If Plate0Beam2CheckBox.Checked = True Then
                    x = Xc - (DrawScale * L1b23)
                    y = (Yc + (DrawScale * hBeam2 / 2))

                    DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L1b23, t1BottomBeam2, "No") 'Draw Plate PG 80

                    If b1BottomBeam2 <> b2BottomBeam2 Then

                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L2b3, t1BottomBeam2, "No") 'Draw Plate PG 81
                        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, L3b, t1BottomBeam2, "No") 'Draw Plate PG 82
                    End If
                End If

            End If
            ' The top angle's corner sits at Xc, resting on the top plate if one is drawn,
            ' otherwise on the beam's top edge.
            If AngleTopLeftBeam2CheckBox.Checked = True Then
                If Plate1Beam2CheckBox.Checked = True Then
                    y = Yc - (DrawScale * (hBeam2 / 2 + t1TopBeam2))
                Else
                    y = Yc - (DrawScale * (hBeam2 / 2))

                End If
                DrawAngleSectionTopLeft(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleTopBeam2, s1LAngleTopBeam2, r1LAngleTopBeam2, r2LAngleTopBeam2, e1LAngleTopBeam2)
            End If

            ' The bottom angle is placed as a mirror of the top angle, under the bottom plate if
            ' one is drawn, otherwise under the beam's bottom edge.
            If AngleBottomLeftBeam2CheckBox.Checked = True Then

                If Plate0Beam2CheckBox.Checked = True Then
                    y = Yc + (DrawScale * (hBeam2 / 2 + t1BottomBeam2))

                Else
                    y = Yc + (DrawScale * (hBeam2 / 2))

                End If
                DrawAngleSectionBattomLeft(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleBottomBeam2, s1LAngleBottomBeam2, r1LAngleBottomBeam2, r2LAngleBottomBeam2, e1LAngleBottomBeam2)
            End If
        End If
        ' The column stiffeners start to the right of Xc, inside the column, and their widths
        ' depend on the column type chosen.
        If ColumnTools = "Yes" Then

            If Plate5Beam2CheckBox.Checked = True Then
                'Draw Plate web Fb

                y1 = Yc - (DrawScale * (t1SCTopBeam2Left + hBeam2 / 2)) 'space from middle of beam
                ' y1 puts the top stiffener's lower edge on the beam's top edge line. For rolled
                ' and built-up IPE types, the plate starts past tPColumn + tFPlateColumn and spans
                ' hPColumn − 2·tPColumn; for example, 300 − 2·20 = 260.
                If ColumnTypeIPBToolStripMenuItemEn.Checked = True Or ColumnType2IPEToolStripMenuItemEn.Checked = True Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                    x1 = (Xc + (DrawScale * (tPColumn + tFPlateColumn))) 'Start point
                    x2 = x1 + (DrawScale * (hPColumn - (2 * tPColumn))) 'End point
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hPColumn - (2 * tPColumn), t1SCTopBeam2Left, "No")
                End If

                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                    x1 = (Xc + (DrawScale * tFboxIColumn)) 'Start point
                    x2 = x1 + (DrawScale * hWboxIColumn) 'End point
                    ' For the box girder, this call passes DoshPen03 instead of Pen, so the
                    ' stiffener outline is drawn with a different pen from the other column types.
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam2Left, "No")
                End If

                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                    x1 = (Xc + (DrawScale * tFboxIColumn)) 'Start point
                    x2 = x1 + (DrawScale * hWboxIColumn) 'End point
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam2Left, "No")
                End If
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    'Draw Plate web Fu

                    x1 = (Xc + (DrawScale * tFboxIColumn)) 'Start point
                    x2 = x1 + (DrawScale * hWboxIColumn) 'End point
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam2Left, "No")
                End If
                ' y1 is reset to the beam's top edge after the top stiffener is drawn, so the
                ' section drawn in the final block starts at the flange line, not at the
                ' stiffener's top.
                y1 = Yc - (DrawScale * hBeam2 / 2) 'space from middle of beam
                y2 = Yc - (DrawScale * hBeam2 / 2) 'space from middle of beam


            End If

            If Plate4Beam2CheckBox.Checked = True Then
                'Draw Plate web Fb

                y3 = Yc + (DrawScale * hBeam2 / 2) 'space from middle of beam
                ' y3 and y4 put the bottom stiffener's upper edge on the beam's bottom edge line.
                ' Its thickness runs downward from there.
                y4 = Yc + (DrawScale * hBeam2 / 2) 'space from middle of beam
                If ColumnTypeIPBToolStripMenuItemEn.Checked = True Or ColumnType2IPEToolStripMenuItemEn.Checked = True Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then

                    x3 = (Xc + (DrawScale * (tPColumn + tFPlateColumn))) 'Start point

                    x4 = x3 + (DrawScale * (hPColumn - (2 * tPColumn))) 'End point
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hPColumn - (2 * tPColumn), t1SCBottomBeam2Left, "No")

                End If


                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                    x3 = (Xc + (DrawScale * tFboxIColumn)) 'Start point
                    x4 = x3 + (DrawScale * hWboxIColumn) 'End point
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam2Left, "No")

                End If
                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                    x3 = (Xc + (DrawScale * tFboxIColumn)) 'Start point
                    x4 = x3 + (DrawScale * hWboxIColumn) 'End point
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam2Left, "No")

                End If

                ' The plus-I column has a central web of thickness tWboxImColumn, which splits the
                ' span. x4 is the web's left face and x5 its right face; for example, hW = 400 and
                ' tW = 10 give x4 = x3 + 195·DrawScale and x5 = x3 + 205·DrawScale.
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    x3 = (Xc + (DrawScale * tFboxIColumn)) 'Start point
                    x4 = x3 + (DrawScale * (hWboxIColumn / 2 - tWboxImColumn / 2)) 'End point

                    x5 = x4 + (DrawScale * tWboxImColumn) 'End point
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam2Left, "No")


                End If

            End If
            ' The plate section between the flange lines needs plates 4, 5 and 6 all checked. It
            ' reads the x1/x2 and y1 values set by the Plate5 block and the x4/x5 and y4 values
            ' set by the Plate4 block.
            If Plate4Beam2CheckBox.Checked = True Then
                If Plate5Beam2CheckBox.Checked = True Then
                    If Plate6Beam2CheckBox.Checked = True Then
                        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                            ' For plus-I columns, two sections are drawn, from x1 to x4 and from
                            ' x5 to x2, leaving the central web gap unfilled. Other types get one
                            ' section from x1 to x4.
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x1, y1, x4, y4, t1SCBeam2Left) 'OK
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x5, y1, x2, y4, t1SCBeam2Left) 'OK

                        Else
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x1, y1, x4, y4, t1SCBeam2Left) 'OK
                        End If
                    End If
                End If
            End If

        End If

    End Sub


End Class
