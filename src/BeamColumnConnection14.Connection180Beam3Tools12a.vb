' Draws the horizontal plates above and below beam 3 on both sides of a column, in drawing
' coordinates scaled by DrawScale around the centre point Xc, Yc. Two checkboxes decide whether
' the top pair and the bottom pair are drawn. The checked column-type menu item sets how far each
' plate sits from the centre line. Sizes come from ModuleConnections and from members shared with
' the rest of the class, every plate is drawn through DrawPlateH, and the shared x and y members
' are overwritten along the way.
Imports SteelConnections2012.ModuleConnections
Imports SteelConnections2012.ModuleBasePlate

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ev, Pen, DrawScale and Brush2 are passed unchanged to every DrawPlateH call.
    ''' </summary>
    Sub Connection180Beam3Tools12a _
         (ByVal ev As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, _
          ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, _
          ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object)


        Dim b1SCLeft As Single, b1SCRight As Single
        Dim gap2Ceil As Single

        ' These are local copies of module values, so reducing hBeam3 further down leaves
        ' ModuleConnections.hBeam3 unchanged.
        Dim hBeam3 As Single = ModuleConnections.hBeam3
        Dim h1SCLeft As Single, h1SCRight As Single
        Dim t1SCTopBeam3Right As Single
        Dim t1SCBottomBeam3Right As Single = ModuleConnections.t1SCBottomBeam3Right

        Dim bSCTopBeam3Left As Single
        Dim bSCTopBeam3Right As Single
        Dim bSCBottomBeam3Left As Single
        Dim bSCBottomBeam3Right As Single

        Dim bSCLeft As Single, bSCRight As Single

        t1SCTopBeam3Right = ModuleConnections.t1SCTopBeam3Right
        bSCTopBeam3Left = ModuleConnections.bSCTopBeam3Left
        bSCTopBeam3Right = ModuleConnections.bSCTopBeam3Right
        bSCBottomBeam3Left = ModuleConnections.bSCBottomBeam3Left
        bSCBottomBeam3Right = ModuleConnections.bSCBottomBeam3Right


        ' Clearance between each plate's inner end and the column, in unscaled units; it is
        ' multiplied by DrawScale along with the other sizes.
        gap2Ceil = 4

        ' Example: Yc 300, DrawScale 2, top thickness 10 and hBeam1 200 give y = 300 - 2 * (10 +
        ' 100) = 80.
        y = Yc - DrawScale * (t1SCTopBeam3Right + hBeam1 / 2)

        ' The column-type tests are separate Ifs rather than ElseIf, so no checked type draws
        ' nothing and several checked types each draw a pair.
        If Plate5Beam3CheckBox.Checked Then

            '_____Top plates____________________________________   

            If ColumnTypeIPBToolStripMenuItemEn.Checked Then

                ' The left plate's x is its far end, found by stepping back from the centre by its
                ' own width. Example: Xc 400, DrawScale 2, sPColumn 200, tWPlateColumn 10, width
                ' 80 gives x = 400 - 2 * (100 + 10 + 80 + 4) = 12.
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCTopBeam3Right + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopBeam3Right, t1SCTopBeam3Right, "No")

                ' The right plate starts just past the column. This offset leaves out
                ' tWPlateColumn, which the left offset includes, so with the numbers above x = 400
                ' + 2 * 104 = 608.
                x = Xc + DrawScale * (sPColumn / 2 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopBeam3Left, t1SCTopBeam3Right, "No")

            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked Then

                ' For this column type both sides move outward by a11 / 2. The three-profile case
                ' below uses the full a11.
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCTopBeam3Right + a11 / 2 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopBeam3Right, t1SCTopBeam3Right, "No")

                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopBeam3Left, t1SCTopBeam3Right, "No")

            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked Then

                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCTopBeam3Right + a11 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopBeam3Right, t1SCTopBeam3Right, "No")

                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopBeam3Left, t1SCTopBeam3Right, "No")

            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then

                ' This type uses only half of tWboxImColumn for the offset, with no sPColumn or
                ' tWPlateColumn.
                x = Xc - DrawScale * (tWboxImColumn / 2 + bSCTopBeam3Right + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopBeam3Right, t1SCTopBeam3Right, "No")

                x = Xc + DrawScale * (tWboxImColumn / 2 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCTopBeam3Left, t1SCTopBeam3Right, "No")

            End If

        End If

        '_____Bottom plates______________________________

        y = y + DrawScale * (hBeam3 + t1SCTopBeam3Right)

        ' Just before this, y moved down by the scaled hBeam3 plus the top thickness, even if no
        ' top plates were drawn. With y 80, DrawScale 2, hBeam3 200 and thickness 10 it becomes 80
        ' + 2 * 210 = 500.
        If Plate4Beam3CheckBox.Checked Then

            If ColumnTypeIPBToolStripMenuItemEn.Checked Then

                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCBottomBeam3Right + gap2Ceil)
                ' Same offsets as the top plates, but using the bottom widths and
                ' t1SCBottomBeam3Right as the thickness.
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomBeam3Right, t1SCBottomBeam3Right, "No")

                x = Xc + DrawScale * (sPColumn / 2 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomBeam3Left, t1SCBottomBeam3Right, "No")

            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked Then

                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCBottomBeam3Right + a11 / 2 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomBeam3Right, t1SCBottomBeam3Right, "No")

                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomBeam3Left, t1SCBottomBeam3Right, "No")

            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked Then

                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCBottomBeam3Right + a11 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomBeam3Right, t1SCBottomBeam3Right, "No")

                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomBeam3Left, t1SCBottomBeam3Right, "No")

            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then

                x = Xc - DrawScale * (tWboxImColumn / 2 + bSCBottomBeam3Right + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomBeam3Right, t1SCBottomBeam3Right, "No")

                x = Xc + DrawScale * (tWboxImColumn / 2 + gap2Ceil)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSCBottomBeam3Left, t1SCBottomBeam3Right, "No")

            End If

        End If

        ' Beam-3 values are copied into side-neutral locals, and the offsets below use these
        ' locals.
        bSCLeft = bSCBeam3Left
        bSCRight = bSCBeam3Right
        b1SCLeft = b1SCBeam3Left
        b1SCRight = b1SCBeam3Right
        h1SCLeft = h1SCBeam3Left
        h1SCRight = h1SCBeam3Right

        ' This nested block runs only when plates 4, 5 and 6 of beam 3 are all checked.
        If Plate4Beam3CheckBox.Checked Then

            If Plate5Beam3CheckBox.Checked Then

                If Plate6Beam3CheckBox.Checked Then

                    hBeam3 = hBeam3 - gap2Ceil

                    ' Example: DrawScale 2, hBeam1 200 and gap2Ceil 4 give y = Yc - 2 * 196 / 2 =
                    ' Yc - 196.
                    y = Yc - DrawScale * (hBeam1 - gap2Ceil) / 2

                    ' x is assigned twice in each branch, so after the method returns the shared x
                    ' holds the right-side offset of the last matching column type.
                    If ColumnTypeIPBToolStripMenuItemEn.Checked Then

                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCRight + gap2Ceil)

                        x = Xc + DrawScale * (sPColumn / 2 + gap2Ceil)

                    End If


                    If ColumnType2IPEToolStripMenuItemEn.Checked Then

                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCRight + a11 / 2 + gap2Ceil)

                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + gap2Ceil)

                    End If

                    If ColumnType3IPEToolStripMenuItemEn.Checked Then

                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + bSCRight + a11 + gap2Ceil)

                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + gap2Ceil)

                    End If

                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then

                        x = Xc - DrawScale * (tWboxImColumn / 2 + bSCRight + gap2Ceil)

                        x = Xc + DrawScale * (tWboxImColumn / 2 + gap2Ceil)

                    End If

                End If
            End If
        End If
    End Sub

End Class
