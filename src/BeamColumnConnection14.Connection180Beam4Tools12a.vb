' Draws the horizontal plates for beam 4 on both sides of the column. A top pair sits at the upper
' flange level and a bottom pair one beam depth lower, and each pair appears only when its
' checkbox is ticked. The horizontal offset from Xc depends on which column-type menu item is
' checked. Every offset is scaled by DrawScale and kept a fixed PlateGap away from the column.
' Positions go through the shared x and y fields, and y must be set for the top pair before it is
' stepped down for the bottom pair.
Imports System.math

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The event argument, pen and brush are passed straight on to DrawPlateH. Xc, Yc and DrawScale
    ''' arrive as Object, so the arithmetic on them is resolved at run time.
    ''' </summary>
    Sub Connection180Beam4Tools12a(ByVal ev As Object, _
                              ByVal Brush1 As Object, _
                              ByVal Brush2 As Object, _
                              ByVal Pen As Object, _
                              ByVal Xc As Object, _
                              ByVal Yc As Object, _
                              ByVal DrawScale As Object, _
                              ByVal FontScale As Object, _
                              ByVal Weld As Object)
        Dim bST As Single
        Dim b1ST As Single
        Dim h1ST As Single
        Dim b1SB As Single
        Dim h1SB As Single
        Dim bSB As Single
        Dim hB As Single
        Dim sSB As Single
        Dim sST As Single
        Dim PlateGap As Single
        Dim t1ST As Single
        Dim t1SB As Single
        ' The Right values (sST, sSB) size the plates drawn left of the column, and the Left
        ' values (bST, bSB) size the plates drawn right of it.
        hB = hBeam4
        t1SB = t1SCBottomBeam4Right
        t1ST = t1SCTopBeam4Right
        bST = bSCTopBeam4Left
        sST = bSCTopBeam4Right
        bSB = bSCBottomBeam4Left
        sSB = bSCBottomBeam4Right
        ' This gap is in model units and is multiplied by DrawScale like every other length.
        PlateGap = 4
        ' Screen y grows downward, so this puts the plate's top edge one plate thickness above the
        ' beam top. With hBeam1 = 300, t1ST = 10 and DrawScale = 1, y = Yc - 160.
        y = Yc - DrawScale * (t1ST + hBeam1 / 2)

        ' The column-type checks are separate Ifs rather than ElseIf, so each checked item draws
        ' its own pair of plates and none checked draws nothing.
        If Plate5Beam4CheckBox.Checked Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                ' With sPColumn = 200, tWPlateColumn = 10, sST = 80, PlateGap = 4 and DrawScale =
                ' 1, x = Xc - 194 and x + sST = Xc - 114.
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + sST + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, sST, t1ST, "No")
                ' On this side the offset leaves out tWPlateColumn: with sPColumn = 200, PlateGap
                ' = 4 and DrawScale = 1, x = Xc + 104.
                x = Xc + DrawScale * (sPColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bST, t1ST, "No")
            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked Then

                ' For this column type half of a11 is added to the offset on each side; the next
                ' column type adds the full a11.
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + sST + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, sST, t1ST, "No")

                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bST, t1ST, "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked Then

                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + sST + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, sST, t1ST, "No")

                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bST, t1ST, "No")
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                ' The plate girder column measures from half of tWboxImColumn instead of sPColumn
                ' and tWPlateColumn.
                x = Xc - DrawScale * (tWboxImColumn / 2 + sST + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, sST, t1ST, "No")
                x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bST, t1ST, "No")
            End If
        End If

        ' Steps past the top plate and the beam depth to the bottom plate. With hB = 300 and t1ST
        ' = 10 this moves down 310 * DrawScale.
        y = y + DrawScale * (hB + t1ST)

        ' The bottom pair repeats the top-pair offsets with sSB and bSB, uses thickness t1SB, and
        ' sits at the y stepped down just above.
        If Plate4Beam4CheckBox.Checked Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + sSB + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, sSB, t1SB, "No")
                x = Xc + DrawScale * (sPColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSB, t1SB, "No")
            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked Then

                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + sSB + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, sSB, t1SB, "No")

                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSB, t1SB, "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked Then

                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + sSB + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, sSB, t1SB, "No")

                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSB, t1SB, "No")
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                x = Xc - DrawScale * (tWboxImColumn / 2 + sSB + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, sSB, t1SB, "No")
                x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, bSB, t1SB, "No")
            End If
        End If

        ' The local sizes are reloaded from the Beam4 section values before the block that needs
        ' all three plate checkboxes ticked.
        bSB = bSCBeam4Left
        sSB = bSCBeam4Right
        bST = b1SCBeam4Left
        sST = b1SCBeam4Right
        h1SB = h1SCBeam4Left
        h1ST = h1SCBeam4Right

        If Plate4Beam4CheckBox.Checked Then
            If Plate5Beam4CheckBox.Checked Then
                If Plate6Beam4CheckBox.Checked Then
                    hB = hB - PlateGap
                    ' This is measured from Yc by half of hBeam1 less PlateGap; with hBeam1 = 300
                    ' and DrawScale = 1, y = Yc - 148.
                    y = Yc - DrawScale * (hBeam1 - PlateGap) / 2

                    If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                        x = Xc - DrawScale * (sPColumn / 2 + sSB + PlateGap)
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + PlateGap)
                    End If

                    If ColumnType2IPEToolStripMenuItemEn.Checked Then
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + sSB + a11 / 2 + PlateGap)
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                    End If

                    If ColumnType3IPEToolStripMenuItemEn.Checked Then
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + sSB + a11 + PlateGap)
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                    End If

                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                        x = Xc - DrawScale * (tWboxImColumn / 2 + sSB + PlateGap)
                        x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                    End If
                End If
            End If
        End If
    End Sub

End Class
