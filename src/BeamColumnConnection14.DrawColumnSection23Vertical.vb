Imports VB = Microsoft.VisualBasic
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    'Draw Column 23-01-12 >=2010
    Public Sub DrawColumnSection23Vertical(ByVal ev, ByVal Brush1, ByVal Pen1,
                                           ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal Dimension)

        If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then


            ' A single profile is centred on Xc; its one web plate, tagged "rwPlate", shares that
            ' centre.
            DrawIPBIPE23V(ev, Brush1, Pen1, Xc, Yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)


            DrawWPlateV(ev,
                       Pen1,
                       Brush1,
                       Xc,
                       Yc,
                       tWPlateColumn,
                       hWPlateColumn,
                       sPColumn,
                       DrawScale,
                       "rwPlate",
                       Weld)

            ' The flange plate is centred on Xc and takes hPColumn, so its placement follows the
            ' profile depth.
            DrawFPlateV(ev,
                        Pen1,
                        Brush1,
                        Xc,
                        Yc,
                        bFPlateColumn,
                        tFPlateColumn,
                        hPColumn,
                        DrawScale,
                        Weld)
        End If
        ' Two profiles sit a11 apart in model units, each shifted by half of it; with a11 = 200
        ' and DrawScale = 0.5 the centres land at Xc - 50 and Xc + 50. The left profile's plate is
        ' tagged "lwPlate" and the right one's "rwPlate".
        If ColumnType2IPEToolStripMenuItemEn.Checked = True Then

            'Column IPB
            DrawIPBIPE23V(ev, Brush1, Pen1, Xc - (DrawScale * a11) / 2, Yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)

            'Column չշ
            DrawWPlateV(ev,
                                Pen1,
                                Brush1,
                               Xc - (DrawScale * a11) / 2,
                               Yc,
                               tWPlateColumn,
                                hWPlateColumn,
                                sPColumn,
                                DrawScale,
                                 "lwPlate",
                                Weld)

            'Column IPB
            DrawIPBIPE23V(ev, Brush1, Pen1, Xc + (DrawScale * a11) / 2, Yc,
                          bPColumn,
                          hPColumn,
                          tPColumn,
                          sPColumn,
                          rPColumn,
                          DrawScale,
                          Weld)

            'Column չշ
            DrawWPlateV(ev,
                        Pen1,
                        Brush1,
                       Xc + (DrawScale * a11) / 2,
                       Yc,
                       tWPlateColumn,
                        hWPlateColumn,
                        sPColumn,
                        DrawScale,
                         "rwPlate",
                        Weld)

            'Column typ F
            DrawFPlateV(ev,
                                Pen1,
                                Brush1,
                                Xc,
                                Yc,
                                bFPlateColumn,
                                tFPlateColumn,
                                hPColumn,
                                DrawScale,
                        Weld)
        End If
        ' Three profiles sit at Xc - DrawScale*a11, Xc and Xc + DrawScale*a11. Only the two outer
        ' ones get web plates; the middle profile gets none.
        If ColumnType3IPEToolStripMenuItemEn.Checked = True Then

            'Column Beam IPB
            DrawIPBIPE23V(ev, Brush1, Pen1, Xc - DrawScale * a11, Yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)

            'Column Beam չշ
            DrawWPlateV(ev,
                                Pen1,
                                Brush1,
                                Xc - DrawScale * a11,
                                Yc,
                                tWPlateColumn,
                                hWPlateColumn,
                                sPColumn,
                                DrawScale,
                                    "lwPlate",
                                    Weld)

            'Column Beam IPB
            DrawIPBIPE23V(ev, Brush1, Pen1, Xc, Yc,
                          bPColumn,
                          hPColumn,
                          tPColumn,
                          sPColumn,
                          rPColumn,
                          DrawScale,
                          Weld)

            'Column Beam IPB
            DrawIPBIPE23V(ev, Brush1, Pen1, Xc + DrawScale * a11, Yc,
                          bPColumn,
                          hPColumn,
                          tPColumn,
                          sPColumn,
                          rPColumn,
                          DrawScale,
                          Weld)

            'Column Beam չշ
            DrawWPlateV(ev,
                        Pen1,
                        Brush1,
                        Xc + DrawScale * a11,
                        Yc,
                        tWPlateColumn,
                        hWPlateColumn,
                        sPColumn,
                        DrawScale,
                        "rwPlate",
                        Weld)


            ' As in the other rolled cases, only one flange plate is drawn, still centred on Xc
            ' and sized from hPColumn.
            DrawFPlateV(ev,
                        Pen1,
                        Brush1,
                        Xc,
                        Yc,
                        bFPlateColumn,
                        tFPlateColumn,
                        hPColumn,
                        DrawScale,
                        Weld)
        End If

        'Column Box
        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then


            ' The box takes the built-up field set, with two web thicknesses: tWboxIColumn and
            ' tWboxImColumn.
            DrawBox23V(ev, Pen1, Brush1, Xc, Yc, tFboxIColumn, bFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn, DrawScale, Weld)

        End If

        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then


            ' Uses the same fields as the box, so changing any of them changes all three built-up
            ' types.
            DrawI23V(ev, Pen1, Brush1, Xc, Yc, tFboxIColumn, bFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn, DrawScale, Weld)
        End If
        'Plus I
        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then

            DrawPlusI23(ev, Pen1, Brush1, Xc, Yc, tFboxIColumn, bFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn, DrawScale, Weld)
        End If

        'East-West Dimension

        InCrement = (50 * DrawScale) / 4
        ' InCrement is 50*DrawScale/4 = 12.5*DrawScale; with DrawScale = 2 it is 25, so x runs
        ' from Xc - 25 to Xc + 25. These variables are not declared in this method, so the
        ' assignments overwrite values held outside it.
        x1 = Xc - InCrement
        x2 = Xc + InCrement

        ' Uses the same half-length as x, so both arms of the cross are equally long.
        y1 = Yc - InCrement
        y2 = Yc + InCrement

        ' Uses Pen04, not the Pen1 argument, so the cross's style does not depend on the caller.
        ev.DrawLine(Pen04, x1, Yc, x2, Yc)
        ev.DrawLine(Pen04, Xc, y1, Xc, y2)

    End Sub

End Class
