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

        Dim t1Beam4x0, t1Beam4x1, t1Beam4xa, t1Beam4xb, t1Beam4ya, t1Beam4yb As Single

        Dim scLeft, scRight, tfTopLeft, tfTopRight As Single
        Dim hBeamTop, hBeamBottom, bTransom, wCol As Single

        ' hBeamBottom sizes the plate 5 row and bTransom the plate 4 row; scLeft/scRight and
        ' tfTopLeft/tfTopRight are the left and right widths for those rows.
        hBeamTop = hBeam4
        hBeamBottom = t1SCTopBeam4Right
        bTransom = t1SCBottomBeam4Right
        scLeft = bSCTopBeam4Left
        scRight = bSCTopBeam4Right
        tfTopLeft = bSCBottomBeam4Left
        tfTopRight = bSCBottomBeam4Right

        'Top
        wCol = 4.0


        ' Starts the upper row half of hBeam1 plus one plate height above Yc. With DrawScale 1,
        ' hBeam1 300 and hBeamBottom 10, Y = Yc - 160.
        Y = Yc - DrawScale * (hBeamBottom + hBeam1 / 2)

        'IPB Left Bolting
        If Plate5Beam4CheckBox.Checked Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                ' The left plate also subtracts its own width. With DrawScale 1, sPColumn 300,
                ' scLeft 20 and wCol 4, x = Xc - 174.
                x = Xc - (DrawScale * (sPColumn / 2 + scLeft + wCol))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, scLeft, hBeamBottom, "No")

                'IPB Right Bolting
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + wCol)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, scRight, hBeamBottom, "No")
            End If
            ' Two sections add half of a11 to the offset; three sections add all of a11.
            If ColumnType2IPEToolStripMenuItemEn.Checked Then
                'IPE x2 Left
                x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + scLeft + a11 / 2 + wCol))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, scLeft, hBeamBottom, "No")

                'IPE x2 Right
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + wCol)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, scRight, hBeamBottom, "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked Then
                '3 x IPEs Left
                x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + scLeft + a11 + wCol))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, scLeft, hBeamBottom, "No")

                '3 x IPEs Right
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + wCol)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, scRight, hBeamBottom, "No")
            End If

            ' For the built-up girder, the offset comes from tWboxImColumn alone; sPColumn and
            ' tWPlateColumn play no part.
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                'Left Bolting
                x = Xc - (DrawScale * (tWboxImColumn / 2 + scLeft + wCol))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, scLeft, hBeamBottom, "No")

                'Right Bolting
                x = Xc + DrawScale * (tWboxImColumn / 2 + wCol)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, scRight, hBeamBottom, "No")
            End If
        End If

        ' Moves Y down by both row heights for the plate 4 row. Screen Y grows downward, so adding
        ' lowers the drawing.
        Y += DrawScale * (hBeamTop + hBeamBottom)

        'IPB  BAY Top Bolting
        If Plate4Beam4CheckBox.Checked Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                x = Xc - (DrawScale * (sPColumn / 2 + tfTopLeft + wCol))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, tfTopLeft, bTransom, "No")

                'IPB  BAY Bottom Bolting
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + wCol)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, tfTopRight, bTransom, "No")

            End If
            If ColumnType2IPEToolStripMenuItemEn.Checked Then
                'IPE x2 Top
                x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + tfTopLeft + a11 / 2 + wCol))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, tfTopLeft, bTransom, "No")

                'IPE x2 Bottom
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + wCol)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, tfTopRight, bTransom, "No")

            End If
            If ColumnType3IPEToolStripMenuItemEn.Checked Then
                '3 x IPEs Left top
                x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + tfTopLeft + a11 + wCol))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, tfTopLeft, bTransom, "No")

                '3 x IPEs Right Bottom
                x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + wCol)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, tfTopRight, bTransom, "No")
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                'Left Bolting
                x = Xc - (DrawScale * (tWboxImColumn / 2 + tfTopLeft + wCol))
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, tfTopLeft, bTransom, "No")

                'Right Bolting
                x = Xc + DrawScale * (tWboxImColumn / 2 + wCol)
                DrawPlateH(ev, Pen, DrawScale, Brush2, x, Y, tfTopRight, bTransom, "No")
            End If
        End If

        'Beam
        t1Beam4x0 = bSCBeam4Left
        t1Beam4x1 = bSCBeam4Right
        t1Beam4xa = b1SCBeam4Left
        t1Beam4xb = b1SCBeam4Right
        t1Beam4ya = h1SCBeam4Left
        t1Beam4yb = h1SCBeam4Right

        'Inner seats

        If Plate4Beam4CheckBox.Checked Then
            If Plate5Beam4CheckBox.Checked Then
                If Plate6Beam4CheckBox.Checked Then
                    ' Shortens the beam height by wCol and recentres Y on Yc, using hBeam1 less
                    ' wCol.
                    hBeamTop -= wCol
                    Y = Yc - (DrawScale * (hBeam1 - wCol) / 2)
                    'IPB  BAY Top Bolting
                    If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                        x = Xc - (DrawScale * (sPColumn / 2 + t1Beam4x0 + wCol))
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + wCol)
                    End If
                    If ColumnType2IPEToolStripMenuItemEn.Checked Then
                        'IPE x2 Top
                        x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + t1Beam4x0 + a11 / 2 + wCol))
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + wCol)
                    End If
                    If ColumnType3IPEToolStripMenuItemEn.Checked Then
                        '3 x IPEs Left top
                        x = Xc - (DrawScale * (sPColumn / 2 + tWPlateColumn + t1Beam4x0 + a11 + wCol))
                        x = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + wCol)
                    End If

                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                        'Left Bolting
                        x = Xc - (DrawScale * (tWboxImColumn / 2 + t1Beam4x0 + wCol))
                        'Right Bolting
                        x = Xc + DrawScale * (tWboxImColumn / 2 + wCol)
                    End If
                End If
            End If
        End If

    End Sub

End Class
