' Draws Beam1's top and bottom flange plates and, when all three plate check boxes are ticked, its
' stiffener plates, each as a pair placed on either side of Xc. Vertical positions come from Yc,
' hBeam1 and the plate thicknesses. Horizontal offsets depend on which column-type menu item is
' checked, because each column type clears a different width using sPColumn, tWPlateColumn, a11 or
' tWboxImColumn. The shared fields x and y are reassigned before every DrawPlateH or MainPlate
' call, so each call reads the values set just before it. The column-type checks are separate Ifs,
' so if none is checked no plates are drawn.
Option Strict Off
Imports System.Math
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Sub Connection180Beam1Tools12a(ev, Brush1, Brush2, Pen, Xc, Yc, DrawScale, FontScale, Weld)

        ' hPlate6Beam1 starts at the full beam depth. It first sets the bottom plate's y and
        ' later, reduced by PlateGap, becomes the stiffener height.
        Dim hPlate6Beam1 As Single = hBeam1
        
        ' PlateGap is added to every x offset below and taken off the stiffener height.
        Dim PlateGap As Single = 4
       
        ' Both plates of each flange pair use the Left thickness. The right-side thicknesses are
        ' never read here.
        Dim t1SCBottom As Single
        Dim t1SCTop As Single

        t1SCBottom = t1SCBottomBeam1Left
        t1SCTop = t1SCTopBeam1Left
        Dim bSCTopLeft As Single = bSCTopBeam1Left
        Dim bSCTopRight As Single = bSCTopBeam1Right
        Dim bSCBottomLeft As Single = bSCBottomBeam1Left
        Dim bSCBottomRight As Single = bSCBottomBeam1Right

        ' Beam1
        ' Plate5 - top plate
        y = Yc - DrawScale * (t1SCTop + hBeam1 / 2)
        ' The y above sits t1SCTop above the beam's upper line, which is hBeam1 / 2 over Yc.
        If Plate5Beam1CheckBox.Checked = True Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                ' The plate left of the column takes the right-hand width bSCTopRight. With sPColumn 200,
                ' tWPlateColumn 10, bSCTopRight 100, PlateGap 4 and DrawScale 1, x = Xc - 214, while the right
                ' plate starts at Xc + 104.
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCTopRight + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopRight, t1SCTop, "No")
                x = Xc + DrawScale * (sPColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopLeft, t1SCTop, "No")
            End If
            ' For the two-section column both sides also clear tWPlateColumn and a11 / 2. With
            ' sPColumn 200, tWPlateColumn 10, a11 20, bSCTopRight 100, PlateGap 4 and DrawScale 1,
            ' the left plate starts at Xc - 224 and the right plate at Xc + 124.
            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCTopRight + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopRight, t1SCTop, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopLeft, t1SCTop, "No")
            End If
            ' This matches the two-section case but uses the full a11, so each plate sits a
            ' further a11 / 2 farther out. With a11 20, that is 10 more on each side.
            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCTopRight + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopRight, t1SCTop, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopLeft, t1SCTop, "No")
            End If
            ' The plate-girder column clears only half of tWboxImColumn on each side. With
            ' tWboxImColumn 12, bSCTopRight 100, PlateGap 4 and DrawScale 1, the left plate starts
            ' at Xc - 110 and the right at Xc + 10.
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (tWboxImColumn / 2 + bSCTopRight + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopRight, t1SCTop, "No")
                x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopLeft, t1SCTop, "No")
            End If
        End If

        ' Beam1
        ' Plate4 - bottom plate
        y = Yc - DrawScale * (hBeam1 / 2 - hPlate6Beam1)
        ' While hPlate6Beam1 still equals hBeam1, the y above works out to Yc + DrawScale * hBeam1 / 2, the
        ' beam's lower line.
        If Plate4Beam1CheckBox.Checked = True Then
            ' The bottom plates repeat the top plates' x offsets with the bottom widths and
            ' t1SCBottom as thickness. Only y and the sizes differ from the top pair.
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCBottomRight + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomRight, t1SCBottom, "No")
                x = Xc + DrawScale * (sPColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomLeft, t1SCBottom, "No")
            End If
            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCBottomRight + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomRight, t1SCBottom, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomLeft, t1SCBottom, "No")
            End If
            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCBottomRight + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomRight, t1SCBottom, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomLeft, t1SCBottom, "No")
            End If
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (tWboxImColumn / 2 + bSCBottomRight + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomRight, t1SCBottom, "No")
                x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomLeft, t1SCBottom, "No")
            End If
        End If


        ' Beam1
        ' Plate Stiffener
        Dim bSCLeft As Single = bSCBeam1Left
        Dim bSCRight As Single = bSCBeam1Right
        Dim b1SCLeft As Single = b1SCBeam1Left
        Dim b1SCRight As Single = b1SCBeam1Right
        Dim h1SCLeft As Single = h1SCBeam1Left
        Dim h1SCRight As Single = h1SCBeam1Right

        ' The nesting means the stiffeners appear only when Plate4, Plate5 and Plate6 are all
        ' checked. Unchecking either flange plate also hides the stiffeners.
        If Plate4Beam1CheckBox.Checked = True Then
            If Plate5Beam1CheckBox.Checked = True Then
                If Plate6Beam1CheckBox.Checked = True Then
                    ' hPlate6Beam1 is shortened only here, after the bottom plate's y was set from the full
                    ' beam depth. Moving this earlier would shift the bottom plate by PlateGap times
                    ' DrawScale.
                    hPlate6Beam1 = hPlate6Beam1 - PlateGap
                    ' This centres the shortened stiffener on Yc. For hBeam1 = 300, hPlate6Beam1 = 296 and
                    ' y = Yc - 148 * DrawScale.
                    y = Yc - DrawScale * (hPlate6Beam1 / 2)
                    If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCRight + PlateGap)
                        ' Right-hand sizes (bSCRight, b1SCRight, h1SCRight) go to the plate left of the column and
                        ' left-hand ones to the plate right of it, as with the flange plates.
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCRight, hPlate6Beam1, 0, 0, b1SCRight, h1SCRight, b1SCRight, h1SCRight, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (sPColumn / 2 + PlateGap)
                        ' This call passes b1SCLeft and h1SCLeft in the slots where the left-hand
                        ' call passes zeros, and zeros where that call passes b1SCRight and
                        ' h1SCRight. The two calls therefore mirror each other's argument pattern.
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCLeft, hPlate6Beam1, b1SCLeft, h1SCLeft, 0, 0, 0, 0, b1SCLeft, h1SCLeft, 0, "Yes", "No")
                    End If
                    If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                        ' The stiffener x offsets follow the two-section flange-plate formula with
                        ' bSCRight as the width. This keeps each stiffener's outer edge in line
                        ' with the flange plates when the widths match.
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCRight + a11 / 2 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCRight, hPlate6Beam1, 0, 0, b1SCRight, h1SCRight, b1SCRight, h1SCRight, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCLeft, hPlate6Beam1, b1SCLeft, h1SCLeft, 0, 0, 0, 0, b1SCLeft, h1SCLeft, 0, "Yes", "No")
                    End If
                    If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                        ' This is the same as the three-section flange-plate offsets, shifted by
                        ' the full a11.
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCRight + a11 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCRight, hPlate6Beam1, 0, 0, b1SCRight, h1SCRight, b1SCRight, h1SCRight, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCLeft, hPlate6Beam1, b1SCLeft, h1SCLeft, 0, 0, 0, 0, b1SCLeft, h1SCLeft, 0, "Yes", "No")
                    End If
                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                        ' This is the same as the plate-girder flange-plate offsets. Only half of
                        ' tWboxImColumn plus PlateGap separates each stiffener from Xc.
                        x = Xc - DrawScale * (tWboxImColumn / 2 + bSCRight + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCRight, hPlate6Beam1, 0, 0, b1SCRight, h1SCRight, b1SCRight, h1SCRight, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCLeft, hPlate6Beam1, b1SCLeft, h1SCLeft, 0, 0, 0, 0, b1SCLeft, h1SCLeft, 0, "Yes", "No")
                    End If
                End If
            End If
        End If
    End Sub
End Class
