' Draws a base-plate detail by choosing which column section and stiffener plates to paint from
' the checked column-type and stiffener menu items. The DrawColumn methods pass the caller's
' centre, scale and graphics objects on to a section-drawing routine, together with the form's
' section fields. The stiffener methods read the shared fields bs2, hs2, ts2, b1s2, b2s2, h1s2 and
' h2s2 and draw each plate through PlateCutV. DrawMainStiffnerRightView23 also writes bs2t, and
' DrawMainStiffnerLeftView23 writes bs2b. Each If is tested on its own, so every checked item
' draws its own shape.
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    '*****ColumnType 1 & 2 IPB
    Public Sub DrawColumn12(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush,
                            ByVal xc, ByVal yc, ByVal DrawScale, ByVal FontScale)
        ' IPB and IPE both use the same single-section drawing, centred on (xc, yc) and tagged
        ' "cP".
        If ColumnTypeIPBToolStripMenuItemEn.Checked Then DrawIPB12(ev, DrawPlatForm, Pen, Brush, xc, yc,
             bPColumn, tFPlateColumn, bFPlateColumn, Length, DrawScale, "cP", FontScale)

        If ColumnTypeIPEToolStripMenuItemEn.Checked Then DrawIPB12(ev, DrawPlatForm, Pen, Brush, xc, yc,
             bPColumn, tFPlateColumn, bFPlateColumn, Length, DrawScale, "cP", FontScale)

        ' Two sections sit a11 apart, centred on xc. With a11 = 200 and DrawScale = 0.5 they go 50
        ' units either side, and only the left one carries the "cC" tag.
        If ColumnType2IPEToolStripMenuItemEn.Checked Then
            DrawIPB12(ev, DrawPlatForm, Pen, Brush, xc + DrawScale * (a11 / 2), yc,
             bPColumn, tFPlateColumn, bFPlateColumn, Length, DrawScale, "None", FontScale) '//Column 1
            DrawIPB12(ev, DrawPlatForm, Pen, Brush, xc - DrawScale * (a11 / 2), yc,
             bPColumn, tFPlateColumn, bFPlateColumn, Length, DrawScale, "cC", FontScale)
        End If
        ' Three sections sit at xc - a11, xc and xc + a11, scaled. Only the middle one gets the
        ' "cP" tag, so the label is drawn once.
        If ColumnType3IPEToolStripMenuItemEn.Checked Then
            DrawIPB12(ev, DrawPlatForm, Pen, Brush, xc - DrawScale * a11, yc,
             bPColumn, tFPlateColumn, bFPlateColumn, Length, DrawScale, "None", FontScale) '//Column 1
            DrawIPB12(ev, DrawPlatForm, Pen, Brush, xc + DrawScale * a11, yc,
             bPColumn, tFPlateColumn, bFPlateColumn, Length, DrawScale, "None", FontScale)
            DrawIPB12(ev, DrawPlatForm, Pen, Brush, xc, yc,
             bPColumn, tFPlateColumn, bFPlateColumn, Length, DrawScale, "cP", FontScale)
        End If

        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Or
           ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
            DrawBox12(ev, DrawPlatForm, Pen, Brush, xc, yc,
                     bColumn, Length, DrawScale, FontScale)
        End If
        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
            DrawPlusI12(ev, DrawPlatForm, Pen, Brush, xc, yc,
             bColumn, tFboxIColumn, bFboxIColumn, Length, DrawScale, FontScale)
        End If
    End Sub
    '*****ColumnType 1 & 2 IPE
    Public Sub DrawColumn13(ByVal ev, ByVal DrawPlatForm, ByVal pen, ByVal Brush,
                            ByVal xc, ByVal yc, ByVal DrawScale, ByVal FontScale)
        ' In this view every rolled type, including 2IPE and 3IPE, draws a single DrawIPB13v
        ' section at (xc, yc) with no a11 offset.
        If ColumnTypeIPBToolStripMenuItemEn.Checked Then DrawIPB13v(ev, DrawPlatForm, pen, Brush, xc, yc,
             hColumn, hPColumn, tPColumn, tFPlateColumn, bFPlateColumn,
             tWPlateColumn, hWPlateColumn, Length, DrawScale, FontScale)

        If ColumnTypeIPEToolStripMenuItemEn.Checked Then DrawIPB13v(ev, DrawPlatForm, pen, Brush, xc, yc,
             hColumn, hPColumn, tPColumn, tFPlateColumn, bFPlateColumn,
             tWPlateColumn, hWPlateColumn, Length, DrawScale, FontScale)

        If ColumnType2IPEToolStripMenuItemEn.Checked Then DrawIPB13v(ev, DrawPlatForm, pen, Brush, xc, yc,
             hColumn, hPColumn, tPColumn, tFPlateColumn, bFPlateColumn,
             tWPlateColumn, hWPlateColumn, Length, DrawScale, FontScale)

        If ColumnType3IPEToolStripMenuItemEn.Checked Then DrawIPB13v(ev, DrawPlatForm, pen, Brush, xc, yc,
         hColumn, hPColumn, tPColumn, tFPlateColumn, bFPlateColumn,
         tWPlateColumn, hWPlateColumn, Length, DrawScale, FontScale)


        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Or
           ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
            DrawBox13v(ev, DrawPlatForm, pen, Brush, xc, yc,
             hColumn, tFboxIColumn, Length, DrawScale, FontScale)
        End If

        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
            DrawPlus13(ev, DrawPlatForm, pen, Brush, xc, yc,
             hColumn, tFboxIColumn, bFboxIColumn, Length, DrawScale, FontScale)
        End If
    End Sub

    Public Sub DrawMainStiffnerRightView23(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush,
                                           ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        Dim w, x, y, z As Single
        ' A stiffener is drawn only when its width, height and thickness are all positive.
        If bs2 > 0 And hs2 > 0 And ts2 > 0 Then
            y = Yc - DrawScale * bs2 / 2
            ' The plate starts at the right face of the column, half of bColumn right of Xc, and
            ' is centred vertically on Yc.
            x = Xc + DrawScale * bColumn / 2
            w = b1s2 : z = b2s2
            ' A cut size goes to PlateCutV only when its matching height h1s2 or h2s2 is non-zero,
            ' and is zero otherwise.
            If h1s2 = 0 Then w = 0
            If h2s2 = 0 Then z = 0
            PlateCutV(ev, DrawPlatForm, Pen, Brush, DrawScale, WeldScale,
                      x, y, bs2, ts2, w, z, 0, 0, "Yes", "Yes")


            If MainStiffnerToolStripEn.Checked Then
                If MenuItemBracingTopEn.Checked = False Then
                    ' The result is stored in the shared field bs2t. It is the space from the
                    ' stiffener's top edge to the column's upper face. With dPlate = 600, yColumn
                    ' = 300, bs2 = 400 and hColumn = 200 this gives 600 - 300 - 100 - 100 = 100.
                    ' Int rounds down.
                    bs2t = Int(dPlate - yColumn - (dPlate - bs2) / 2 - hColumn / 2)
                    x = Xc - DrawScale * ts2 / 2
                    ' In the same example the offset is 0 + 100 + 100 = 200 scaled units above Yc.
                    ' The top plate keeps only the w cut.
                    y = Yc - DrawScale * (yColumn - dPlate / 2 + hColumn / 2 + bs2t)
                    PlateCutV(ev, DrawPlatForm, Pen, Brush, DrawScale, WeldScale,
                      x, y, bs2t, ts2, w, 0, 0, 0, "Yes", "Yes")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Draws the stiffener at the given point with no offset from the column.
    ''' </summary>
    Public Sub DrawMainStiffnerLRview23(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush,
                                           ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        Dim w, z As Single
        If bs2 > 0 And hs2 > 0 And ts2 > 0 Then
            w = b1s2 : z = b2s2
            If h1s2 = 0 Then w = 0
            If h2s2 = 0 Then z = 0
            PlateCutV(ev, DrawPlatForm, Pen, Brush, DrawScale, WeldScale,
                      Xc, Yc, bs2, ts2, w, z, 0, 0, "Yes", "Yes")

        End If

    End Sub


    Public Sub DrawMainStiffnerLeftView23(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush,
                                          ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        Dim w, x, y, z As Single
        If bs2 > 0 And hs2 > 0 And ts2 > 0 Then
            ' x steps past half the column and one plate thickness, so the plate's right edge
            ' meets the column's left face.
            x = Xc - DrawScale * (bColumn / 2 + ts2)
            y = Yc - DrawScale * bs2 / 2
            w = b1s2 : z = b2s2
            If h1s2 = 0 Then w = 0
            If h2s2 = 0 Then z = 0
            PlateCutV(ev, DrawPlatForm, Pen, Brush, DrawScale, WeldScale,
                      x, y, bs2, ts2, w, z, 0, 0, "Yes", "Yes")

            If MainStiffnerToolStripEn.Checked Then
                If MenuItemBracingBottomEn.Checked = False Then
                    ' Before rounding, bs2b + bs2t = bs2 - hColumn. In the example above this
                    ' gives 300 - 100 - 100 = 100.
                    bs2b = Int(yColumn - (dPlate - bs2) / 2 - hColumn / 2)
                    x = Xc - DrawScale * ts2 / 2
                    ' In the example y lands at Yc + 100 scaled units. The bottom plate keeps only
                    ' the z cut.
                    y = Yc - DrawScale * (yColumn - dPlate / 2 - hColumn / 2)
                    PlateCutV(ev, DrawPlatForm, Pen, Brush, DrawScale, WeldScale,
                      x, y, bs2b, ts2, 0, z, 0, 0, "Yes", "Yes")
                End If
            End If
        End If

    End Sub

End Class
