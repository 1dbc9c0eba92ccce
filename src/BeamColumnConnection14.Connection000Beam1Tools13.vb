' Draws the Beam1 connection's detail parts onto ev: the beam-side plates and angles when
' BeamTools is "Yes", and the column stiffener plates when ColumnTools is "Yes". Every position is
' Xc or Yc plus a dimension times DrawScale, with the beam's mid-depth at Yc. Plates above the
' beam are therefore offset by half of hBeam1 plus their own thickness, and plates below start at
' half of hBeam1. Form check boxes and the checked column-type menu items choose which parts
' appear, and DrawPlateH, MainPlate, DrawPlateSection1 and the angle routines draw the shapes. The
' column section step at the end reads corner coordinates x1, x2, x4, x5, y1 and y4 that the
' stiffener steps before it assign, so those steps must run first.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub Connection000Beam1Tools13(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal _
    Brush3 As Object, ByVal Brush4 As Object, ByVal Brush5 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, _
    ByVal FontScale As Object, ByVal Weld As Object, ByVal ColumnTools As Object, ByVal BeamTools As Object)

        Dim X11 As Single
        Dim X12 As Single
        Dim X21 As Single
        Dim X22 As Single

        Dim LTop As Single
        Dim LBottom As Single

        ' LTop is the full top plate length, and X12 and X11 are the running lengths of the first
        ' two segments. For example, L1=100, L2=50 and L3=150 give LTop=300, X12=150 and X11=100.
        LTop = L1TopBeam1 + L2TopBeam1 + L3TopBeam1
        X12 = L1TopBeam1 + L2TopBeam1
        X11 = L1TopBeam1
        ' The bottom plate uses the same running lengths as the top plate, built from its own L1,
        ' L2 and L3 values.
        LBottom = L1BottomBeam1 + L2BottomBeam1 + L3BottomBeam1
        X22 = L1BottomBeam1 + L2BottomBeam1
        X21 = L1BottomBeam1

        '                                                       BEAM

        If BeamTools = "Yes" Then

            If Plate3Beam1CheckBox.Checked = True Then
                If t1pBeam1 > 0 Then
                    ' Plate3 is centred vertically on Yc, so Y is Yc minus half its scaled height
                    ' h1pBeam1.
                    Y = Yc - ((DrawScale * h1pBeam1) / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, Xc, Y, b1pBeam1, h1pBeam1, "No")
                    ' The GapXBeam1 mark is drawn only when the plate reaches past it. For
                    ' example, b1pBeam1=200, GapXBeam1=20 and DrawScale=0.5 put the line at Xc+10,
                    ' and it spans the plate's full scaled height.
                    If b1pBeam1 > GapXBeam1 Then
                        X = Xc + (DrawScale * GapXBeam1)
                        ev.DrawLine(MainModule.DoshPen03, X, Yc - ((DrawScale * h1pBeam1) / 2), X, Yc + ((DrawScale * h1pBeam1) / 2))
                    End If
                End If
            End If

            If AngleWebBeam1CheckBox.Checked = True Then
                DrawAngleViewRight(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")
                ' The web angle follows the same rule as Plate3, with its gap line spanning
                ' AngleWebLengthBeam1 centred on Yc.
                If a1LAngleWebBeam1 > GapXBeam1 Then
                    X = Xc + (DrawScale * GapXBeam1)
                    ev.DrawLine(MainModule.DoshPen03, X, Yc - ((DrawScale * AngleWebLengthBeam1) / 2), X, Yc + ((DrawScale * AngleWebLengthBeam1) / 2))
                End If
            End If

            If Plate2Beam1CheckBox.Checked = True Then

                ' The plate under the beam is drawn only when both its thickness t1Sbeam1 and
                ' n1Sbeam1 are positive.
                If t1Sbeam1 > 0 Then

                    If n1Sbeam1 > 0 Then

                        If AngleBottomRightBeam1CheckBox.Checked = True Then

                            ' With a bottom angle checked, the plate moves right and down by the
                            ' angle thickness s1LAngleBottomBeam1. A bottom flange plate adds
                            ' t1BottomBeam1 more downward, so the offsets stack below the beam's
                            ' bottom face at hBeam1/2.
                            X = Xc + DrawScale * s1LAngleBottomBeam1
                            If Plate0Beam1CheckBox.Checked = True Then
                                Y = Yc + DrawScale * (hBeam1 / 2 + s1LAngleBottomBeam1 + t1BottomBeam1)
                            Else
                                Y = Yc + DrawScale * (hBeam1 / 2 + s1LAngleBottomBeam1)
                            End If
                        Else
                            X = Xc
                            If Plate0Beam1CheckBox.Checked = True Then
                                Y = Yc + DrawScale * (hBeam1 / 2 + t1BottomBeam1)
                            Else
                                Y = Yc + DrawScale * (hBeam1 / 2)
                            End If
                        End If

                        MainPlate(ev, Pen, Brush2, DrawScale, X, Y, b1Sbeam1, h1Sbeam1, 0, 0, 0, 0, b2Sbeam1, h2Sbeam1, 0, 0, 0, "Yes", "No")

                    End If
                End If
            End If

            ' The top and bottom flange plate drawing is repeated in each column-type group below.
            ' If no column-type item is checked, none of these plates is drawn.
            If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then

                If Plate1Beam1CheckBox.Checked = True Then

                    Y = Yc - DrawScale * (t1TopBeam1 + hBeam1 / 2)
                    ' All three rectangles share the left edge Xc: the full length first, then
                    ' X12, then X11. When the two widths differ, the shorter rectangles add edges
                    ' at the segment boundaries L1 and L1+L2 rather than drawing separate segment
                    ' shapes.
                    DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, Y, LTop, t1TopBeam1, "No")
                    If b1TopBeam1 <> b2TopBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, Y, X12, t1TopBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, Y, X11, t1TopBeam1, "No")
                    End If
                End If

                If Plate0Beam1CheckBox.Checked = True Then

                    ' The bottom plate's Y is the beam's bottom face with no thickness subtracted,
                    ' unlike the top plate, whose Y is lifted by t1TopBeam1.
                    Y = Yc + DrawScale * hBeam1 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, Y, LBottom, t1BottomBeam1, "No")
                    If b1BottomBeam1 <> b2BottomBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, Y, X22, t1BottomBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, Y, X21, t1BottomBeam1, "No")
                    End If
                End If
            End If

            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Or ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then

                If Plate1Beam1CheckBox.Checked = True Then

                    Y = Yc - DrawScale * (t1TopBeam1 + hBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, Y, LTop, t1TopBeam1, "No")
                    If b1TopBeam1 <> b2TopBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, Y, X12, t1TopBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, Y, X11, t1TopBeam1, "No")
                    End If
                End If

                If Plate0Beam1CheckBox.Checked = True Then

                    Y = Yc + DrawScale * hBeam1 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, Y, LBottom, t1BottomBeam1, "No")
                    If b1BottomBeam1 <> b2BottomBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, Y, X22, t1BottomBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, Y, X21, t1BottomBeam1, "No")
                    End If
                End If
            End If

            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then

                If Plate1Beam1CheckBox.Checked = True Then

                    Y = Yc - DrawScale * (t1TopBeam1 + hBeam1 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, Y, LTop, t1TopBeam1, "No")
                    If b1TopBeam1 <> b2TopBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, Y, X12, t1TopBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, Y, X11, t1TopBeam1, "No")
                    End If
                End If

                If Plate0Beam1CheckBox.Checked = True Then

                    Y = Yc + DrawScale * hBeam1 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, Y, LBottom, t1BottomBeam1, "No")
                    If b1BottomBeam1 <> b2BottomBeam1 Then
                        DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, Y, X22, t1BottomBeam1, "No")
                        DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, Y, X21, t1BottomBeam1, "No")
                    End If
                End If
            End If

            If AngleTopRightBeam1CheckBox.Checked = True Then

                If Plate1Beam1CheckBox.Checked = True Then
                    ' The top angle sits on the outer face of the top flange plate when that plate
                    ' is checked, otherwise directly on the beam's top face.
                    Y = Yc - (DrawScale * (hBeam1 / 2 + t1TopBeam1))
                Else
                    Y = Yc - DrawScale * (hBeam1 / 2)
                End If
                DrawAngleSectionTopRight(ev, ev, DrawScale, Xc, Y, Pen, Brush5, _
                a1LAngleTopBeam1, s1LAngleTopBeam1, _
                r1LAngleTopBeam1, r2LAngleTopBeam1, e1LAngleTopBeam1)
            End If

            If AngleBottomRightBeam1CheckBox.Checked = True Then
                ' The bottom angle is placed below the bottom flange plate when that plate is
                ' checked, otherwise at the beam's bottom face.
                If Plate0Beam1CheckBox.Checked = True Then
                    Y = Yc + (DrawScale * (hBeam1 / 2 + t1BottomBeam1))
                Else
                    Y = Yc + DrawScale * (hBeam1 / 2)
                End If
                DrawAngleSectionBattomRight(ev, ev, DrawScale, Xc, Y, Pen, Brush5, _
                a1LAngleBottomBeam1, s1LAngleBottomBeam1, _
                r1LAngleBottomBeam1, r2LAngleBottomBeam1, e1LAngleBottomBeam1)
            End If

        End If

        '                                                    COLUMN

        If ColumnTools = "Yes" Then

            If Plate5Beam1CheckBox.Checked = True Then

                ' y1 places the top stiffener above the beam's top face by the stiffener's own
                ' thickness t1SCTopBeam1Left.
                y1 = Yc - DrawScale * (t1SCTopBeam1Left + hBeam1 / 2)

                If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then

                    ' For the IPB and IPE column types, the stiffener starts hColumn - tPColumn -
                    ' tFPlateColumn to the left of Xc and spans the clear depth hPColumn -
                    ' 2*tPColumn. x2 keeps its right end for the section step at the end.
                    x1 = Xc - DrawScale * (hColumn - tPColumn - tFPlateColumn)
                    x2 = x1 + DrawScale * (hPColumn - 2 * tPColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hPColumn - 2 * tPColumn, t1SCTopBeam1Left, "No")

                End If

                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then

                    x1 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    x2 = x1 + DrawScale * hWboxIColumn
                    ' The box girder type outlines its stiffener with MainModule.DoshPen03 instead
                    ' of the Pen argument.
                    DrawPlateH(ev, MainModule.DoshPen03, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam1Left, "No")

                End If

                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then

                    x1 = Xc + DrawScale * (tFboxIColumn - hColumn)
                    x2 = x1 + DrawScale * hWboxIColumn
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam1Left, "No")

                End If

                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then

                    x1 = Xc + DrawScale * (tFboxIColumn - hColumn)
                    x2 = x1 + DrawScale * hWboxIColumn
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam1Left, "No")

                End If

                ' y1 is reset to the beam's top face after the stiffener is drawn. As a result,
                ' the section step below starts at the beam top rather than at the stiffener's
                ' upper edge. y2 gets the same value.
                y1 = Yc - DrawScale * (hBeam1 / 2)
                y2 = Yc - DrawScale * (hBeam1 / 2)

            End If

            If Plate4Beam1CheckBox.Checked = True Then

                ' y3 and y4 both sit on the beam's bottom face, which is where the bottom
                ' stiffener is drawn from.
                y3 = Yc + DrawScale * (hBeam1 / 2)
                y4 = Yc + DrawScale * (hBeam1 / 2)

                If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then

                    ' The bottom stiffener uses the same horizontal placement as the top one. x4
                    ' becomes its right end, which the section step uses as the far corner.
                    x3 = Xc - DrawScale * (hColumn - tPColumn - tFPlateColumn)
                    x4 = x3 + DrawScale * (hPColumn - 2 * tPColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hPColumn - 2 * tPColumn, _
                    t1SCBottomBeam1Left, "No")

                End If

                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then

                    x3 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    x4 = x3 + DrawScale * hWboxIColumn
                    DrawPlateH(ev, MainModule.DoshPen03, DrawScale, Brush4, x3, y3, hWboxIColumn, _
                    t1SCBottomBeam1Left, "No")

                End If

                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then

                    x3 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    x4 = x3 + DrawScale * hWboxIColumn
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, _
                    t1SCBottomBeam1Left, "No")

                End If

                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then

                    x3 = Xc + DrawScale * (tFboxIColumn - hColumn)
                    ' For the plus-shaped girder, x4 and x5 bracket a web of thickness
                    ' tWboxImColumn centred hColumn/2 to the left of Xc. For example, hColumn=300,
                    ' tWboxImColumn=10 and DrawScale=1 give x4=Xc-155 and x5=Xc-145.
                    x4 = Xc - DrawScale * (hColumn + tWboxImColumn) / 2
                    x5 = x4 + DrawScale * tWboxImColumn

                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, _
                    t1SCBottomBeam1Left, "No")

                End If

            End If

            ' The section between the stiffeners needs all three check boxes. It reads x1 and y1
            ' from the top stiffener step and x4 and y4 from the bottom stiffener step.
            If Plate4Beam1CheckBox.Checked = True Then
                If Plate5Beam1CheckBox.Checked = True Then
                    If Plate6Beam1CheckBox.Checked = True Then
                        ' The plus-shaped girder draws two pieces, x1 to x4 and x5 to x2, leaving
                        ' the web's width empty between them. The other types draw one piece from
                        ' x1 to x4, where x4 is the bottom stiffener's right end.
                        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x1, y1, x4, y4, t1SCBeam1Left)
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x5, y1, x2, y4, t1SCBeam1Left)
                        Else
                            DrawPlateSection1(ev, Pen, Brush4, DrawScale, x1, y1, x4, y4, t1SCBeam1Left)
                        End If

                    End If
                End If
            End If

        End If


    End Sub

End Class
