' Draws, for the second beam, pairs of horizontal plates flanking the column: a top plate, a
' bottom plate and, when all three plate boxes are ticked, a main plate between them. Each ticked
' column-type menu item adds its own left and right pair, so ticking none draws nothing. The
' column half-width for that type, plus a 4-unit gap, sets where the plates sit. x and y are
' form-level fields that are overwritten before every draw call.
Option Explicit On

Imports System.Math

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    '#######################################################################################################################

    Sub Connection180Beam2Tools12a(ByVal ev As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object)

        ' Locals are loaded twice: first with the top and bottom plate sizes, then with the main
        ' plate sizes, so each name changes meaning partway through.
        Dim Left1, bSCLeft, Left, Right1, Ri1, Right As Single
        Dim hPlate6Beam2, PlateGap, t1SCTop As Single
        ' hPlate6Beam2 starts as the full beam-2 depth; the bottom plate's y offset depends on
        ' this before it is shortened.
        hPlate6Beam2 = hBeam2
        Left1 = t1SCBottomBeam2Left
        t1SCTop = t1SCTopBeam2Left
        Right1 = bSCTopBeam2Left
        Ri1 = bSCTopBeam2Right
        Left = bSCBottomBeam2Left
        Right = bSCBottomBeam2Right
        ' PlateGap is the clearance in drawing units between the column face and each plate.
        PlateGap = 4

        ' Top plate: its y is raised by its own thickness above the hBeam1/2 line.
        If Plate5Beam2CheckBox.Checked = True Then
            y = Yc - DrawScale * (t1SCTop + hBeam1 / 2)
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                ' The left-side plate is placed by subtracting its width, so that its inner edge
                ' ends one gap from the column face. With Xc=500, DrawScale=1, sPColumn=200,
                ' tWPlateColumn=10, Ri1=150: x = 500-(100+10+150+4) = 236, and the inner edge is
                ' at 386.
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + Ri1 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Ri1, t1SCTop, "No")
                ' The right-side plate starts one gap past sPColumn/2. For the IPB type, unlike
                ' the left side, tWPlateColumn is not added here.
                x = Xc + DrawScale * (sPColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Right1, t1SCTop, "No")
            End If
            ' For the two- and three-section types, a11/2 or a11 widens the column half-width on
            ' both sides.
            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + Ri1 + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Ri1, t1SCTop, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Right1, t1SCTop, "No")
            End If
            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + Ri1 + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Ri1, t1SCTop, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Right1, t1SCTop, "No")
            End If
            ' The plate-girder type measures only from half of tWboxImColumn, with no sPColumn
            ' term.
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (tWboxImColumn / 2 + Ri1 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Ri1, t1SCTop, "No")
                x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Right1, t1SCTop, "No")
            End If
        End If

        ' Bottom plate: it is offset by the full beam-2 depth from the hBeam1/2 line, and its
        ' thickness comes from Left1.
        If Plate4Beam2CheckBox.Checked = True Then
            y = Yc - DrawScale * (hBeam1 / 2 - hPlate6Beam2)
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                ' The left bottom plate uses the right-labelled width (Right), and the right
                ' bottom plate uses Left. This mirrors the top plate's Ri1/Right1 swap.
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + Right + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Right, Left1, "No")
                x = Xc + DrawScale * (sPColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Left, Left1, "No")
            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + Right + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Right, Left1, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Left, Left1, "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + Right + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Right, Left1, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Left, Left1, "No")
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (tWboxImColumn / 2 + Right + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Right, Left1, "No")
                x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, Left, Left1, "No")
            End If
        End If

        ' These values are reloaded for the main plate. bSCBeam2Right becomes the left plate's
        ' width, and the b1/h1 pairs are passed into MainPlate as extra dimensions.
        bSCLeft = bSCBeam2Left
        Ri1 = bSCBeam2Right
        Left = b1SCBeam2Left
        Right = b1SCBeam2Right
        Left1 = h1SCBeam2Left
        Right1 = h1SCBeam2Right

        ' The main plate is drawn only when plates 4, 5 and 6 are all ticked.
        If Plate4Beam2CheckBox.Checked = True Then
            If Plate5Beam2CheckBox.Checked Then
                If Plate6Beam2CheckBox.Checked = True Then
                    hPlate6Beam2 = hPlate6Beam2 - PlateGap
                    y = Yc - DrawScale * (hBeam1 - PlateGap) / 2
                    If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + Ri1 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, Ri1, hPlate6Beam2, 0, 0, Right, Right1, Right, Right1, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (sPColumn / 2 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCLeft, hPlate6Beam2, Left, Left1, 0, 0, 0, 0, Left, Left1, 0, "Yes", "No")
                    End If
                    If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + Ri1 + a11 / 2 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, Ri1, hPlate6Beam2, 0, 0, Right, Right1, Right, Right1, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCLeft, hPlate6Beam2, Left, Left1, 0, 0, 0, 0, Left, Left1, 0, "Yes", "No")
                    End If
                    If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + Ri1 + a11 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, Ri1, hPlate6Beam2, 0, 0, Right, Right1, Right, Right1, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCLeft, hPlate6Beam2, Left, Left1, 0, 0, 0, 0, Left, Left1, 0, "Yes", "No")
                    End If
                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                        x = Xc - DrawScale * (tWboxImColumn / 2 + Ri1 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, Ri1, hPlate6Beam2, 0, 0, Right, Right1, Right, Right1, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCLeft, hPlate6Beam2, Left, Left1, 0, 0, 0, 0, Left, Left1, 0, "Yes", "No")
                    End If
                End If
            End If
        End If

    End Sub

End Class
