Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the bolted plates beside the column for beam 4: the plate 5 row first, then the plate
    ''' 4 row below it. Each ticked column type draws its own left and right pair, because the type
    ''' checks are not exclusive.
    ''' </summary>
    Sub Connection000Beam4Tools12a(ev, Brush1, Brush2, Pen, Xc, Yc, DrawScale, FontScale, Weld)

        Dim bSCLeft, bSCRight, b1SCLeft, b1SCRight, h1SCLeft, h1SCRight As Single

        Dim bSCTopLeft, bSCTopRight, bSCBottomLeft, bSCBottomRight As Single
        Dim hBeam, t1SCTop, t1SCBottom, PlateGap As Single

        ' t1SCTop sizes the plate 5 row and t1SCBottom the plate 4 row; bSCTopLeft/bSCTopRight and
        ' bSCBottomLeft/bSCBottomRight are the left and right widths for those rows.
        hBeam = hBeam4
        t1SCTop = t1SCTopBeam4Right
        t1SCBottom = t1SCBottomBeam4Right
        bSCTopLeft = bSCTopBeam4Left
        bSCTopRight = bSCTopBeam4Right
        bSCBottomLeft = bSCBottomBeam4Left
        bSCBottomRight = bSCBottomBeam4Right

        'Top
        PlateGap = 4.0


        ' Starts the upper row half of hBeam1 plus one plate height above Yc. With DrawScale 1,
        ' hBeam1 300 and t1SCTop 10, Y = Yc - 160.
        Y = Yc - DrawScale * (t1SCTop + hBeam1 / 2)

        'IPB Left Bolting
        If Plate5Beam4CheckBox.Checked Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                ' The left plate also subtracts its own width. With DrawScale 1, sPColumn 300,
                ' bSCTopLeft 20 and PlateGap 4, x = Xc - 174.
                x = Xc - (DrawScale * (sPColumn / 2 + bSCTopLeft + PlateGap))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCTopLeft, t1SCTop, "No")

                'IPB Right Bolting
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCTopRight, t1SCTop, "No")
            End If
            ' Two sections add half of a11 to the offset; three sections add all of a11.
            If ColumnType2IPEToolStripMenuItemEn.Checked Then
                'IPE x2 Left
                x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + bSCTopLeft + a11 / 2 + PlateGap))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCTopLeft, t1SCTop, "No")

                'IPE x2 Right
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCTopRight, t1SCTop, "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked Then
                '3 x IPEs Left
                x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + bSCTopLeft + a11 + PlateGap))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCTopLeft, t1SCTop, "No")

                '3 x IPEs Right
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCTopRight, t1SCTop, "No")
            End If

            ' For the built-up girder, the offset comes from tWboxImColumn alone; sPColumn and
            ' tWPlateColumn play no part.
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                'Left Bolting
                x = Xc - (DrawScale * (tWboxImColumn / 2 + bSCTopLeft + PlateGap))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCTopLeft, t1SCTop, "No")

                'Right Bolting
                x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCTopRight, t1SCTop, "No")
            End If
        End If

        ' Moves Y down by both row heights for the plate 4 row. Screen Y grows downward, so adding
        ' lowers the drawing.
        Y += DrawScale * (hBeam + t1SCTop)

        'IPB  BAY Top Bolting
        If Plate4Beam4CheckBox.Checked Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                x = Xc - (DrawScale * (sPColumn / 2 + bSCBottomLeft + PlateGap))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCBottomLeft, t1SCBottom, "No")

                'IPB  BAY Bottom Bolting
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCBottomRight, t1SCBottom, "No")

            End If
            If ColumnType2IPEToolStripMenuItemEn.Checked Then
                'IPE x2 Top
                x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + bSCBottomLeft + a11 / 2 + PlateGap))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCBottomLeft, t1SCBottom, "No")

                'IPE x2 Bottom
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCBottomRight, t1SCBottom, "No")

            End If
            If ColumnType3IPEToolStripMenuItemEn.Checked Then
                '3 x IPEs Left top
                x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + bSCBottomLeft + a11 + PlateGap))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCBottomLeft, t1SCBottom, "No")

                '3 x IPEs Right Bottom
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCBottomRight, t1SCBottom, "No")
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                'Left Bolting
                x = Xc - (DrawScale * (tWboxImColumn / 2 + bSCBottomLeft + PlateGap))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCBottomLeft, t1SCBottom, "No")

                'Right Bolting
                x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, bSCBottomRight, t1SCBottom, "No")
            End If
        End If

        'Beam
        bSCLeft = bSCBeam4Left
        bSCRight = bSCBeam4Right
        b1SCLeft = b1SCBeam4Left
        b1SCRight = b1SCBeam4Right
        h1SCLeft = h1SCBeam4Left
        h1SCRight = h1SCBeam4Right

        'Inner seats

        If Plate4Beam4CheckBox.Checked Then
            If Plate5Beam4CheckBox.Checked Then
                If Plate6Beam4CheckBox.Checked Then
                    ' Shortens the beam height by PlateGap and recentres Y on Yc, using hBeam1 less
                    ' PlateGap.
                    hBeam -= PlateGap
                    Y = Yc - (DrawScale * (hBeam1 - PlateGap) / 2)
                    'IPB  BAY Top Bolting
                    If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                        x = Xc - (DrawScale * (sPColumn / 2 + bSCLeft + PlateGap))
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + PlateGap)
                    End If
                    If ColumnType2IPEToolStripMenuItemEn.Checked Then
                        'IPE x2 Top
                        x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + bSCLeft + a11 / 2 + PlateGap))
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + PlateGap)
                    End If
                    If ColumnType3IPEToolStripMenuItemEn.Checked Then
                        '3 x IPEs Left top
                        x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + bSCLeft + a11 + PlateGap))
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + PlateGap)
                    End If

                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                        'Left Bolting
                        x = Xc - (DrawScale * (tWboxImColumn / 2 + bSCLeft + PlateGap))
                        'Right Bolting
                        x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                    End If
                End If
            End If
        End If

    End Sub

End Class
