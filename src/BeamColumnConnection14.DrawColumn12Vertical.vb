' Draws the vertical elevation of the column for part "A" or "B", choosing the geometry from
' whichever column-type menu items are checked. Visible outlines come from DrawI13Vertical or
' DrawBox13Vertival, and hidden edges from DrawHidnPlateV and DrawHidnLineV with the dashed pen.
' Each type block is tested separately, and X and Y carry over from one block to the next, so the
' later blocks draw at whatever X and Y the earlier ones left. The column is centred vertically on
' Yc, and the inner plate is drawn 30 shorter so it stops 15 short of each end.
Option Explicit On

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

#Region "View Column. IPB or IPE or Box"

    Public Sub DrawColumn12Vertical(ByVal ev As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, _
    ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, ByVal Part As Object)

        Dim X As Single = Xc
        ' Gives the top of the column. For example, with Yc = 400, DrawScale = 2 and LColumn =
        ' 300, Y = 400 - 300 = 100, so the column spans 100 to 700.
        Dim Y As Single = Yc - 0.5 * DrawScale * LColumn
        If ColumnTypeIPBToolStripMenuItemEn.Checked Then
            If Part = "A" Then
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bPColumn, tPColumn, LColumn, "None")
                ' The plate starts 15 units lower and is 30 units shorter. Tracing the numbers
                ' above, it starts at 130 and ends at 670, leaving a 30-pixel gap at each end.
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y + DrawScale * 15, Pen03, Brush09, bFPlateColumn, tFPlateColumn, LColumn - 30, "None")
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn, Cut)
                ' A rotation value of 0 puts the hidden web-plate line on the right; any other
                ' value puts it on the left.
                If Rotate12NumericUpDown180.Value = 0 Then
                    DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn + 2 * tWPlateColumn, Cut, "Right")
                Else
                    DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn + 2 * tWPlateColumn, Cut, "Left")
                End If
            End If
        End If

        If ColumnType2IPEToolStripMenuItemEn.Checked Then
            If Part = "A" Then


                X = Xc + DrawScale * a11 / 2
                Y = Yc - 0.5 * DrawScale * LColumn
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bPColumn, tPColumn, LColumn, "None")
                X = Xc - DrawScale * a11 / 2
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bPColumn, tPColumn, LColumn, "None")

                X = Xc
                ' Re-centres the shorter plate on Yc, which gives the same top as Y + 15 *
                ' DrawScale in the single-section branch.
                Y = Yc - 0.5 * DrawScale * (LColumn - 30)
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bFPlateColumn, tFPlateColumn, LColumn - 30, "None")

                X = Xc + DrawScale * a11 / 2
                Y = Yc - 0.5 * DrawScale * LColumn
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn, Cut)
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn + 2 * tWPlateColumn, Cut, "Right")
                X = Xc - DrawScale * a11 / 2
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn, Cut)
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn + 2 * tWPlateColumn, Cut, "Left")

                X = Xc
                Y = Yc - 0.5 * DrawScale * (LColumn - 30)
                ' These hidden lines use width a11 - bPColumn around the centre, drawn once to
                ' each side.
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn - 30, a11 - bPColumn, Cut, "Right")
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn - 30, a11 - bPColumn, Cut, "Left")

            End If
        End If


        If ColumnType3IPEToolStripMenuItemEn.Checked Then
            If Part = "A" Then


                X = Xc + DrawScale * a11
                Y = Yc - 0.5 * DrawScale * LColumn
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bPColumn, tPColumn, LColumn, "None")
                X = Xc
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bPColumn, tPColumn, LColumn, "None")
                X = Xc - DrawScale * a11
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bPColumn, tPColumn, LColumn, "None")

                X = Xc
                Y = Yc - 0.5 * DrawScale * LColumn + DrawScale * 15
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bFPlateColumn, tFPlateColumn, LColumn - 30, "None")

                X = Xc
                Y = Yc - 0.5 * DrawScale * LColumn
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn, Cut)

                X = Xc + DrawScale * a11
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn, Cut)
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn + 2 * tWPlateColumn, Cut, "Right")

                ' Each zero-width call draws a single hidden line. Here it is at a11 - bPColumn/2
                ' from the centre; the next call uses bPColumn/2. These mark flange edges of the
                ' outer and middle sections, and every one is passed "Right".
                X = Xc + DrawScale * (a11 - bPColumn / 2)
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, 0, Cut, "Right")

                X = Xc + DrawScale * (bPColumn / 2)
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, 0, Cut, "Right")

                X = Xc - DrawScale * a11
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn, Cut)
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, sPColumn + 2 * tWPlateColumn, Cut, "Left")

                X = Xc - DrawScale * (a11 - bPColumn / 2)
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, 0, Cut, "Right")

                X = Xc - DrawScale * (bPColumn / 2)
                DrawHidnLineV(ev, X, Y, DoshPen03, DrawScale, LColumn, 0, Cut, "Right")

            End If
        End If

        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
            If Part = "A" Then
                ' This block uses X and Y as earlier code left them, not recomputed from Xc and
                ' Yc.
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bFboxIColumn, tFboxIColumn, LColumn, "None")
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, tWboxImColumn, Cut)
                ' The two side webs sit at Xc ± (bColumn/2 - tWboxIColumn) and are drawn with a
                ' cut value of 0.
                X = Xc - DrawScale * (bColumn / 2 - tWboxIColumn)
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, tWboxIColumn, 0)
                X = Xc + DrawScale * (bColumn / 2 - tWboxIColumn)
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, tWboxIColumn, 0)

            End If
        End If


        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
            If Part = "A" Then
                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bFboxIColumn, tFboxIColumn, LColumn, "None")
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, tWboxImColumn, Cut)
            End If
        End If

        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
            If Part = "A" Then

                DrawBox13Vertival(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, hColumn, tFboxIColumn, LColumn, "None", "", "Yes")

            End If
            If Part = "B" Then

                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bFboxIColumn, tFboxIColumn, LColumn, "None")
                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, tWboxImColumn, Cut)

            End If
        End If


    End Sub

#End Region

End Class
