' Draws the plates beside the column for the second beam: an optional top pair, bottom pair and
' centre pair, each with one plate left and one right of Xc. For each checked plate group the
' method sets the shared ModuleConnections.y once. Then, for each checked column-type menu item,
' it writes ModuleConnections.x and passes x and y back to ModuleConnections.DrawPlateH or
' ModuleBasePlate.MainPlate. All sizes come from shared fields of ModuleConnections and
' ModuleBasePlate read at call time, so those must hold current values before painting. The
' column-type tests are separate Ifs, not ElseIf, so with two items checked two pairs are drawn
' for a group.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    'TOOLS
    Public Sub Connection000Beam2Tools12a(ByVal ev As Object, _
                                        ByVal Brush1 As Object, _
                                        ByVal Brush2 As Object, _
                                        ByVal Pen As Object, _
                                        ByVal Xc As Object, _
                                        ByVal Yc As Object, _
                                        ByVal DrawScale As Object, _
                                        ByVal FontScale As Object, _
                                        ByVal Weld As Object)
        Dim b1SCLeft, b1SCRight, bSCLeft, bSCRight As Single
        ' Holds hBeam2. It is the bottom plate's offset and, less PlateGap, the centre plate's height.
        ' It is decremented further down, so its value depends on where it is read.
        Dim hPlate6Beam2 As Single = ModuleConnections.hBeam2
        ' Both the left and right top and bottom plates take their thickness from these Left
        ' fields; no Right thickness is read, only the Right widths below.
        Dim t1SCBottom As Single = ModuleConnections.t1SCBottomBeam2Left
        Dim t1SCTop As Single = ModuleConnections.t1SCTopBeam2Left
        Dim bSCTopLeft As Single = ModuleConnections.bSCTopBeam2Left
        Dim bSCTopRight As Single = ModuleConnections.bSCTopBeam2Right
        Dim bSCBottomLeft As Single = ModuleConnections.bSCBottomBeam2Left
        Dim bSCBottomRight As Single = ModuleConnections.bSCBottomBeam2Right
        ' PlateGap is in unscaled units like the other sizes. It is added to every x offset before
        ' multiplying by DrawScale and is subtracted once from the centre plate height.
        Dim PlateGap As Single = 4


        If Plate5Beam2CheckBox.Checked = True Then
            ' The top plates sit above the beam axis by half of hBeam1 plus their own thickness.
            ' Example: hBeam1 = 300, t1SCTop = 10 and DrawScale = 2 give y = Yc - 2 * (10 + 150) =
            ' Yc - 320.
            ModuleConnections.y = Yc - DrawScale * (CSng(t1SCTop + ModuleConnections.hBeam1 / 2))

            ' If no column-type item is checked, y is still written to the shared field but no top
            ' plate is drawn.
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                ' Left offsets add the plate's own width (bSCTopLeft) and right offsets don't. A wider
                ' left plate therefore moves its x further out, while the right plate's x stays
                ' unchanged.
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + bSCTopLeft + PlateGap))
                ' DrawPlateH takes DrawScale before Brush2, which is the reverse of the argument
                ' order MainPlate uses further down.
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCTopLeft), CSng(t1SCTop), "No")
                ' For IPB the right offset includes tWPlateColumn and the left does not. Example:
                ' sPColumn = 20, tWPlateColumn = 10 and DrawScale = 2 give x = Xc + 2 * (10 + 10 +
                ' 4) = Xc + 48.
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCTopRight), CSng(t1SCTop), "No")
            End If

            ' 2IPE adds tWPlateColumn and half of a11 on both sides. 3IPE below adds the whole
            ' a11, so its plates sit a further a11 / 2 out on each side.
            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCTopLeft + (ModuleBasePlate.a11) / 2 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCTopLeft), CSng(t1SCTop), "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + (ModuleBasePlate.a11) / 2 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCTopRight), CSng(t1SCTop), "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCTopLeft + ModuleBasePlate.a11 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCTopLeft), CSng(t1SCTop), "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCTopRight), CSng(t1SCTop), "No")
            End If

            ' The plate-girder case measures from half of tWboxImColumn instead of sPColumn and
            ' adds no tWPlateColumn on either side.
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.tWboxImColumn / 2 + bSCTopLeft + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCTopLeft), CSng(t1SCTop), "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.tWboxImColumn / 2 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCTopRight), CSng(t1SCTop), "No")
            End If
        End If


        If Plate4Beam2CheckBox.Checked = True Then
            ' hPlate6Beam2 still equals hBeam2 here. Example: hBeam1 = 300, hBeam2 = 200 and
            ' DrawScale = 2 give y = Yc - 2 * (150 - 200) = Yc + 100. A beam 2 deeper than half of
            ' beam 1 therefore gives a y larger than Yc.
            ModuleConnections.y = Yc - DrawScale * (CSng(ModuleConnections.hBeam1 / 2 - hPlate6Beam2))

            ' The x offsets repeat the top-plate blocks for each column type, with the bottom
            ' widths bSCBottomLeft and bSCBottomRight in place of the top ones.
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + bSCBottomLeft + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCBottomLeft), CSng(t1SCBottom), "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCBottomRight), CSng(t1SCBottom), "No")
            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCBottomLeft + (ModuleBasePlate.a11) / 2 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCBottomLeft), CSng(t1SCBottom), "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + (ModuleBasePlate.a11) / 2 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCBottomRight), CSng(t1SCBottom), "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCBottomLeft + ModuleBasePlate.a11 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCBottomLeft), CSng(t1SCBottom), "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCBottomRight), CSng(t1SCBottom), "No")
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.tWboxImColumn / 2 + bSCBottomLeft + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCBottomLeft), CSng(t1SCBottom), "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.tWboxImColumn / 2 + PlateGap))
                Call ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCBottomRight), CSng(t1SCBottom), "No")
            End If
        End If

        ' These widths and the b1/h1 sizes are read even when the centre plates are not drawn.
        ' They are converted once so each MainPlate call below can reuse them.
        bSCLeft = CSng(ModuleConnections.bSCBeam2Left)
        bSCRight = CSng(ModuleConnections.bSCBeam2Right)
        b1SCLeft = CSng(ModuleConnections.b1SCBeam2Left)
        b1SCRight = CSng(ModuleConnections.b1SCBeam2Right)
        Dim h1SCLeft As Single = CSng(ModuleConnections.h1SCBeam2Left)
        Dim h1SCRight As Single = CSng(ModuleConnections.h1SCBeam2Right)

        If Plate6Beam2CheckBox.Checked = True Then
            ' This must stay after the bottom-plate block, which reads hPlate6Beam2 before the
            ' decrement. The centre plate is drawn hBeam2 - PlateGap high, for example 200 - 4 = 196.
            hPlate6Beam2 -= PlateGap
            ' Evaluates as DrawScale * (hBeam1 - PlateGap) / 2. Example: hBeam1 = 300 and DrawScale = 2
            ' give y = Yc - 296.
            ModuleConnections.y = Yc - DrawScale * CSng(ModuleConnections.hBeam1 - PlateGap) / 2

            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + bSCLeft + PlateGap))
                ' The left plate passes its b1SCLeft/h1SCLeft pair twice, in argument slots 11–14,
                ' with zeros in slots 9–10 and 15–17.
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCLeft), CSng(hPlate6Beam2), 0, 0, CSng(b1SCLeft), CSng(h1SCLeft), CSng(b1SCLeft), CSng(h1SCLeft), 0, 0, 0, "Yes", "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + PlateGap))
                ' The right plate places its b1SCRight/h1SCRight pair in slots 9–10 and 15–16
                ' instead, mirroring the left call. Swapping sides means swapping these slot
                ' patterns as well as the x formula.
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCRight), CSng(hPlate6Beam2), CSng(b1SCRight), CSng(h1SCRight), 0, 0, 0, 0, CSng(b1SCRight), CSng(h1SCRight), 0, "Yes", "No")
            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                ' Apart from x, the centre-plate calls for each column type are identical, so a
                ' change to the MainPlate arguments has to be repeated in all eight calls.
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCLeft + (ModuleBasePlate.a11) / 2 + PlateGap))
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCLeft), CSng(hPlate6Beam2), 0, 0, CSng(b1SCLeft), CSng(h1SCLeft), CSng(b1SCLeft), CSng(h1SCLeft), 0, 0, 0, "Yes", "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + (ModuleBasePlate.a11) / 2 + PlateGap))
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCRight), CSng(hPlate6Beam2), CSng(b1SCRight), CSng(h1SCRight), 0, 0, 0, 0, CSng(b1SCRight), CSng(h1SCRight), 0, "Yes", "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                ' Like the top and bottom plates, 3IPE moves both centre plates out by the whole
                ' a11, while 2IPE uses only half of it.
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCLeft + ModuleBasePlate.a11 + PlateGap))
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCLeft), CSng(hPlate6Beam2), 0, 0, CSng(b1SCLeft), CSng(h1SCLeft), CSng(b1SCLeft), CSng(h1SCLeft), 0, 0, 0, "Yes", "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + PlateGap))
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCRight), CSng(hPlate6Beam2), CSng(b1SCRight), CSng(h1SCRight), 0, 0, 0, 0, CSng(b1SCRight), CSng(h1SCRight), 0, "Yes", "No")
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                ' Both plate-girder centre plates use the height hPlate6Beam2 that was already
                ' reduced by PlateGap, the same height the other column types use.
                ModuleConnections.x = Xc - DrawScale * (CSng(ModuleBasePlate.tWboxImColumn / 2 + bSCLeft + PlateGap))
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCLeft), CSng(hPlate6Beam2), 0, 0, CSng(b1SCLeft), CSng(h1SCLeft), CSng(b1SCLeft), CSng(h1SCLeft), 0, 0, 0, "Yes", "No")
                ModuleConnections.x = Xc + DrawScale * (CSng(ModuleBasePlate.tWboxImColumn / 2 + PlateGap))
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, CSng(ModuleConnections.x), CSng(ModuleConnections.y), CSng(bSCRight), CSng(hPlate6Beam2), CSng(b1SCRight), CSng(h1SCRight), 0, 0, 0, 0, CSng(b1SCRight), CSng(h1SCRight), 0, "Yes", "No")
            End If
        End If
    End Sub

End Class
