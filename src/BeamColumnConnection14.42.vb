Option Strict Off
Imports System.Math
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This draws Beam1's top and bottom flange plates and its stiffener on both sides of the
    ''' column for the checked column type. The parameters are untyped, so under Option Strict Off
    ''' they arrive as Object.
    ''' </summary>
    Sub Connection180Beam1Tools12a(ev, Brush1, Brush2, Pen, Xc, Yc, DrawScale, FontScale, Weld)

        Dim H11 As Single = hBeam1
        
        ' I11 is added to every x offset below and taken off the stiffener height.
        Dim I11 As Single = 4
       
        Dim t11 As Single
        Dim t13 As Single

        t11 = t1SCBottomBeam1Left
        t13 = t1SCTopBeam1Left
        Dim b11 As Single = bSCTopBeam1Left
        Dim b12 As Single = bSCTopBeam1Right
        Dim b13 As Single = bSCBottomBeam1Left
        Dim b14 As Single = bSCBottomBeam1Right

        ' Beam1
        ' Plate5 - top plate
        y = Yc - DrawScale * (t13 + hBeam1 / 2)
        ' The y above sits t13 above the beam's upper line, which is hBeam1 / 2 over Yc.
        If Plate5Beam1CheckBox.Checked = True Then
            ' The column-type checks are separate Ifs, not ElseIf, so if several menu items are
            ' checked the plates are drawn once for each of them.
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                ' The plate left of the column takes the right-hand width b12. With sPColumn 200,
                ' tWPlateColumn 10, b12 100, I11 4 and DrawScale 1, x = Xc - 214, while the right
                ' plate starts at Xc + 104.
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + b12 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b12, t13, "No")
                x = Xc + DrawScale * (sPColumn / 2 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b11, t13, "No")
            End If
            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                ' For two IPE sections each side moves out by a11 / 2, and for three by the full
                ' a11.
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + b12 + a11 / 2 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b12, t13, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b11, t13, "No")
            End If
            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + b12 + a11 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b12, t13, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b11, t13, "No")
            End If
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (tWboxImColumn / 2 + b12 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b12, t13, "No")
                x = Xc + DrawScale * (tWboxImColumn / 2 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b11, t13, "No")
            End If
        End If

        ' Beam1
        ' Plate4 - bottom plate
        y = Yc - DrawScale * (hBeam1 / 2 - H11)
        ' While H11 still equals hBeam1, the y above works out to Yc + DrawScale * hBeam1 / 2, the
        ' beam's lower line.
        If Plate4Beam1CheckBox.Checked = True Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + b14 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b14, t11, "No")
                x = Xc + DrawScale * (sPColumn / 2 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b13, t11, "No")
            End If
            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + b14 + a11 / 2 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b14, t11, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b13, t11, "No")
            End If
            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + b14 + a11 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b14, t11, "No")
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b13, t11, "No")
            End If
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                x = Xc - DrawScale * (tWboxImColumn / 2 + b14 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b14, t11, "No")
                x = Xc + DrawScale * (tWboxImColumn / 2 + I11)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, y, b13, t11, "No")
            End If
        End If


        ' Beam1
        ' Plate Stiffener
        Dim b15 As Single = bSCBeam1Left
        Dim b16 As Single = bSCBeam1Right
        Dim b17 As Single = b1SCBeam1Left
        Dim b18 As Single = b1SCBeam1Right
        Dim hp11 As Single = h1SCBeam1Left
        Dim hp12 As Single = h1SCBeam1Right

        ' The stiffener is drawn only when the top plate, bottom plate and stiffener checkboxes
        ' are all checked.
        If Plate4Beam1CheckBox.Checked = True Then
            If Plate5Beam1CheckBox.Checked = True Then
                If Plate6Beam1CheckBox.Checked = True Then
                    ' H11 is shortened only here, after the bottom plate's y was set from the full
                    ' beam depth. Moving this earlier would shift the bottom plate by I11 times
                    ' DrawScale.
                    H11 = H11 - I11
                    ' This centres the shortened stiffener on Yc. For hBeam1 = 300, H11 = 296 and
                    ' y = Yc - 148 * DrawScale.
                    y = Yc - DrawScale * (H11 / 2)
                    If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + b16 + I11)
                        ' Right-hand sizes (b16, b18, hp12) go to the plate left of the column and
                        ' left-hand ones to the plate right of it, as with the flange plates.
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b16, H11, 0, 0, b18, hp12, b18, hp12, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (sPColumn / 2 + I11)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b15, H11, b17, hp11, 0, 0, 0, 0, b17, hp11, 0, "Yes", "No")
                    End If
                    If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + b16 + a11 / 2 + I11)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b16, H11, 0, 0, b18, hp12, b18, hp12, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + I11)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b15, H11, b17, hp11, 0, 0, 0, 0, b17, hp11, 0, "Yes", "No")
                    End If
                    If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                        x = Xc - DrawScale * (sPColumn / 2 + tWPlateColumn + b16 + a11 + I11)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b16, H11, 0, 0, b18, hp12, b18, hp12, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + I11)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b15, H11, b17, hp11, 0, 0, 0, 0, b17, hp11, 0, "Yes", "No")
                    End If
                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                        x = Xc - DrawScale * (tWboxImColumn / 2 + b16 + I11)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b16, H11, 0, 0, b18, hp12, b18, hp12, 0, 0, 0, "Yes", "No")
                        x = Xc + DrawScale * (tWboxImColumn / 2 + I11)
                        MainPlate(ev, Pen, Brush2, DrawScale, x, y, b15, H11, b17, hp11, 0, 0, 0, 0, b17, hp11, 0, "Yes", "No")
                    End If
                End If
            End If
        End If
    End Sub
End Class
