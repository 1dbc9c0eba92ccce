' Draws beam 3's horizontal connection plates on the form, one on each side of the column. Each
' plate goes through DrawPlateH, which is given the shared fields x and y. The top pair is drawn
' when Plate5Beam3CheckBox is checked. y is then moved down, and the bottom pair is drawn when
' Plate4Beam3CheckBox is checked. Each column-type menu item has its own formula for the
' horizontal offset, and those branches are separate Ifs, so every checked item adds its own pair
' of plates.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Sub Connection000Beam3Tools12a(ByVal ev, _
                                ByVal Brush1, _
                                ByVal Brush2, _
                                ByVal Pen, _
                                ByVal Xc, _
                                ByVal Yc, _
                                ByVal DrawScale, _
                                ByVal FontScale, _
                                ByVal Weld)

        ' bor and bot hold the left-side plate widths, and bor1 and bot1 hold the right-side ones,
        ' so the two plates of a pair can differ in width.
        Dim bot, bor, h1SCLeft, h1SCRight As Single

        Dim hBeam As Single = hBeam3
        Dim t1SCTop As Single
        Dim t1SCBottom As Single
        Dim PlateGap As Single

        ' Both sides take their plate thicknesses from the right-side fields.
        t1SCTop = t1SCTopBeam3Right
        t1SCBottom = t1SCBottomBeam3Right
        ' The gap is in model units and is scaled by DrawScale like every other dimension.
        PlateGap = 4

        ' Sets the top edge of the top plates from half of beam 1's depth plus the top plate
        ' thickness. For example, hBeam1 = 300, t1SCTop = 10 and DrawScale = 0.5 give y = Yc - 80.
        y = Yc - DrawScale * (t1SCTop + hBeam1 / 2.0F)

        bor = bSCTopBeam3Left
        Dim bor1 As Single = bSCTopBeam3Right
        bot = bSCBottomBeam3Left
        Dim bot1 As Single = bSCBottomBeam3Right

        ' In each branch the left x subtracts the plate width, so that plate ends a gap short of
        ' the column edge term. The right x starts one gap past it. For example, in the IPB branch
        ' sPColumn = 200, tWPlateColumn = 10, bor = 150 and DrawScale = 0.5 give a left x of Xc -
        ' 127 and a right x of Xc + 57.
        If Plate5Beam3CheckBox.Checked Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (sPColumn / 2.0F + bor + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bor, t1SCTop, "No")
                x = Xc + DrawScale * (sPColumn / 2.0F + tWPlateColumn + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bor1, t1SCTop, "No")
            End If
            ' The two-IPE branch widens the offset on each side by half of a11.
            If ColumnType2IPEToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (sPColumn / 2.0F + tWPlateColumn + bor + a11 / 2.0F + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bor, t1SCTop, "No")
                x = Xc + DrawScale * (sPColumn / 2.0F + tWPlateColumn + a11 / 2.0F + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bor1, t1SCTop, "No")
            End If
            ' The three-IPE branch widens the offset on each side by the whole of a11.
            If ColumnType3IPEToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (sPColumn / 2.0F + tWPlateColumn + bor + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bor, t1SCTop, "No")
                x = Xc + DrawScale * (sPColumn / 2.0F + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bor1, t1SCTop, "No")
            End If
            ' The plate-girder branch offsets from half of tWBoxImColumn alone, without sPColumn
            ' or tWPlateColumn.
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (tWBoxImColumn / 2.0F + bor + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bor, t1SCTop, "No")
                x = Xc + DrawScale * (tWBoxImColumn / 2.0F + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bor1, t1SCTop, "No")
            End If
        End If

        ' Moves from the top plates to the bottom plates. For example, hBeam = 300, t1SCTop = 10
        ' and DrawScale = 0.5 give a drop of 155.
        y = y + DrawScale * (hBeam + t1SCTop)

        ' The bottom plates use the same offsets as the top ones, but with the bottom widths and
        ' t1SCBottom as the thickness.
        If Plate4Beam3CheckBox.Checked Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (sPColumn / 2.0F + bot + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bot, t1SCBottom, "No")
                x = Xc + DrawScale * (sPColumn / 2.0F + tWPlateColumn + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bot1, t1SCBottom, "No")
            End If
            If ColumnType2IPEToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (sPColumn / 2.0F + tWPlateColumn + bot + a11 / 2.0F + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bot, t1SCBottom, "No")
                x = Xc + DrawScale * (sPColumn / 2.0F + tWPlateColumn + a11 / 2.0F + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bot1, t1SCBottom, "No")
            End If
            If ColumnType3IPEToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (sPColumn / 2.0F + tWPlateColumn + bot + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bot, t1SCBottom, "No")
                x = Xc + DrawScale * (sPColumn / 2.0F + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bot1, t1SCBottom, "No")
            End If
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (tWBoxImColumn / 2.0F + bot + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bot, t1SCBottom, "No")
                x = Xc + DrawScale * (tWBoxImColumn / 2.0F + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bot1, t1SCBottom, "No")
            End If
        End If

        ' Loads a second set of beam-3 width and height fields into the same locals, replacing the
        ' plate widths used above.
        bor = bSCBeam3Left
        bor1 = bSCBeam3Right
        bot = b1SCBeam3Left
        bot1 = b1SCBeam3Right
        h1SCLeft = h1SCBeam3Left
        h1SCRight = h1SCBeam3Right

        ' This block runs only when the plate 4, 5 and 6 boxes for beam 3 are all checked.
        If Plate4Beam3CheckBox.Checked Then
            If Plate5Beam3CheckBox.Checked Then
                If Plate6Beam3CheckBox.Checked Then
                    'plate4Beam 3 top
                    hBeam -= PlateGap
                    ' Uses hBeam1, less one gap, halved and scaled, to reset y for this step.
                    y = Yc - DrawScale * (hBeam1 - PlateGap) / 2

                    If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                        x = Xc - DrawScale * (sPColumn / 2.0F + bor + PlateGap)
                        x = Xc + DrawScale * (sPColumn / 2.0F + tWPlateColumn + PlateGap)
                    End If
                    If ColumnType2IPEToolStripMenuItemEn.Checked Then
                        x = Xc - DrawScale * (sPColumn / 2.0F + tWPlateColumn + bor + a11 / 2.0F + PlateGap)
                        x = Xc + DrawScale * (sPColumn / 2.0F + tWPlateColumn + a11 / 2.0F + PlateGap)
                    End If
                    If ColumnType3IPEToolStripMenuItemEn.Checked Then
                        x = Xc - DrawScale * (sPColumn / 2.0F + tWPlateColumn + bor + a11 + PlateGap)
                        x = Xc + DrawScale * (sPColumn / 2.0F + tWPlateColumn + a11 + PlateGap)
                    End If
                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                        x = Xc - DrawScale * (tWBoxImColumn / 2.0F + bor + PlateGap)
                        x = Xc + DrawScale * (tWBoxImColumn / 2.0F + PlateGap)
                    End If

                End If 'plateB6

            End If 'plateB5

        End If 'plateB4

    End Sub

End Class
