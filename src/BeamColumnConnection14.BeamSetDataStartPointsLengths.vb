' Derives each of the four beams' section width and height from the checked toolbar profile
' buttons. It then places each beam's start point around the column centre (Xc, Yc), scaled by
' DrawScale, in views 23, 13 and 12, and sizes the beams, the column and the overall extents Lxx
' and Lyy. Results are written to form fields rather than returned, so the fields hold whatever
' the most recent call computed. The order of steps matters: the hBeam values set first feed the Y
' coordinates of views 13 and 12, and the length step reads plate lengths and gaps already held on
' the form. Min and Max are used unqualified through the System.Math import.
Imports System.Math

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out the beam section sizes, then the beam start points in views 23, 13 and 12, the
    ''' beam and column lengths, and the overall extents Lxx and Lyy. Xc, Yc and DrawScale are
    ''' Object, so arithmetic on them is late bound and a non-numeric argument fails only at run
    ''' time.
    ''' </summary>
    Sub BeamSetData(ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object)

        ' Each profile test is a separate If, not ElseIf, so if more than one Beam1 button were
        ' checked the last matching block would win, and with none checked bBeam1 and hBeam1 keep
        ' their earlier values. For IPB the width is the profile width and the height adds two
        ' flange plates, e.g. hPBeam1 300 and tFPlateBeam1 10 give 320.
        If IPBBeam1ToolStripButtonEn.Checked = True Then
            bBeam1 = bPBeam1
            hBeam1 = hPBeam1 + 2 * tFPlateBeam1
        End If

        ' IPE sizing is identical to IPB; only the button that selects it differs.
        If IPEBeam1ToolStripButtonEn.Checked = True Then
            bBeam1 = bPBeam1
            hBeam1 = hPBeam1 + 2 * tFPlateBeam1
        End If

        ' For the double profile the width is two profile widths plus the spacing a01, e.g.
        ' bPBeam1 150 and a01 20 give 320, while the height rule is unchanged.
        If IPE2Beam1ToolStripButtonEn.Checked = True Then
            bBeam1 = 2 * bPBeam1 + a01
            hBeam1 = hPBeam1 + 2 * tFPlateBeam1
        End If

        ' For the built-up box the width is the flange width and the height is the web height plus
        ' two flanges, e.g. hWboxIBeam1 400 and tFboxIBeam1 15 give 430.
        If BoxBeam1ToolStripButtonEn.Checked = True Then
            bBeam1 = bFboxIBeam1
            hBeam1 = 2 * tFboxIBeam1 + hWboxIBeam1
        End If

        If IBeam1ToolStripButtonEn.Checked = True Then
            bBeam1 = bFboxIBeam1
            hBeam1 = 2 * tFboxIBeam1 + hWboxIBeam1
        End If

        ' Beams 2, 3 and 4 repeat the Beam1 rules with their own fields, and each beam's
        ' double-profile spacing comes from its own a0N value.
        If IPBBeam2ToolStripButtonEn.Checked = True Then
            bBeam2 = bPBeam2
            hBeam2 = hPBeam2 + 2 * tFPlateBeam2
        End If

        If IPEBeam2ToolStripButtonEn.Checked = True Then
            bBeam2 = bPBeam2
            hBeam2 = hPBeam2 + 2 * tFPlateBeam2
        End If

        If IPE2Beam2ToolStripButtonEn.Checked = True Then
            bBeam2 = 2 * bPBeam2 + a02
            hBeam2 = hPBeam2 + 2 * tFPlateBeam2
        End If

        If BoxBeam2ToolStripButtonEn.Checked = True Then
            bBeam2 = bFboxIBeam2
            hBeam2 = 2 * tFboxIBeam2 + hWboxIBeam2
        End If

        If IBeam2ToolStripButtonEn.Checked = True Then
            bBeam2 = bFboxIBeam2
            hBeam2 = 2 * tFboxIBeam2 + hWboxIBeam2
        End If

        ' Beam3 sizing; as with every beam, an unchecked group leaves bBeam3 and hBeam3 at their
        ' earlier values, and those feed the minimum height and the Beam3 coordinates below.
        If IPBBeam3ToolStripButtonEn.Checked = True Then
            bBeam3 = bPBeam3
            hBeam3 = hPBeam3 + 2 * tFPlateBeam3
        End If

        If IPEBeam3ToolStripButtonEn.Checked = True Then
            bBeam3 = bPBeam3
            hBeam3 = hPBeam3 + 2 * tFPlateBeam3
        End If

        If IPE2Beam3ToolStripButtonEn.Checked = True Then
            bBeam3 = 2 * bPBeam3 + a03
            hBeam3 = hPBeam3 + 2 * tFPlateBeam3
        End If

        If BoxBeam3ToolStripButtonEn.Checked = True Then
            bBeam3 = bFboxIBeam3
            hBeam3 = 2 * tFboxIBeam3 + hWboxIBeam3
        End If

        If IBeam3ToolStripButtonEn.Checked = True Then
            bBeam3 = bFboxIBeam3
            hBeam3 = 2 * tFboxIBeam3 + hWboxIBeam3
        End If

        ' Beam4 sizing, the last one before the minimum height is taken over all four hBeam
        ' values.
        If IPBBeam4ToolStripButtonEn.Checked = True Then
            bBeam4 = bPBeam4
            hBeam4 = hPBeam4 + 2 * tFPlateBeam4
        End If

        If IPEBeam4ToolStripButtonEn.Checked = True Then
            bBeam4 = bPBeam4
            hBeam4 = hPBeam4 + 2 * tFPlateBeam4
        End If

        If IPE2Beam4ToolStripButtonEn.Checked = True Then
            bBeam4 = 2 * bPBeam4 + a04
            hBeam4 = hPBeam4 + 2 * tFPlateBeam4
        End If

        If BoxBeam4ToolStripButtonEn.Checked = True Then
            bBeam4 = bFboxIBeam4
            hBeam4 = 2 * tFboxIBeam4 + hWboxIBeam4
        End If

        If IBeam4ToolStripButtonEn.Checked = True Then
            bBeam4 = bFboxIBeam4
            hBeam4 = 2 * tFboxIBeam4 + hWboxIBeam4
        End If

        'Calculate minimum beam height
        hBeamMin = Min(hBeam1, Min(hBeam2, Min(hBeam3, hBeam4)))

        ' lengthFactor is only assigned further down from K1.Value, just before the beam lengths,
        ' and multiplies the longer plate of each beam.
        Dim lengthFactor As Single

        'Beam start coordinates for RHC= 0
        If Rotate23NumericUpDown180.Value = 0 Then
            ' Only Rotate23NumericUpDown180 values 0 and 180 are handled; any other value leaves
            ' every start point as it was. The column-type menu items are independent Ifs, so the
            ' last checked one sets the points. For the IPB column, Beams 1 and 2 sit half the
            ' column depth either side of Xc in view 23, and Beams 3 and 4 sit off Yc along Y.
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                ' Beam3 clears half the spacing sPColumn plus the web plate thickness, but Beam4
                ' below offsets by half the spacing only. Example: sPColumn 200, tWPlateColumn 10
                ' and DrawScale 0.5 give Yc - 55 for Beam3 and Yc + 50 for Beam4.
                Beam3StartPintY23 = Yc - DrawScale * (sPColumn / 2 + tWPlateColumn)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc + DrawScale * (sPColumn / 2)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                ' In view 13, Beam1 is placed by its level alone, while the other beams also add
                ' half their height difference from Beam1. So Beam1 is the reference, and its line
                ' is the same formula with a zero difference.
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                ' Example: hBeam1 300, hBeam2 400, LevelYBeam2 20 and DrawScale 0.5 give Yc + 0.5
                ' * (50 - 20) = Yc + 15, so extra depth moves the start toward larger Y and a
                ' higher level moves it back.
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                ' View 12 uses the same Y formulas as view 13. Only the X placement changes, with
                ' Beams 1 and 2 at Xc and Beams 3 and 4 off to the sides.
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                ' Beam3 goes to +X and Beam4 to -X, using the same magnitudes as their view 23
                ' offsets, so the Beam3 side is again wider by tWPlateColumn.
                Beam3StartPintX12 = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (sPColumn / 2)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            ' For the double-IPE column, half the spacing a11 is added on both sides, and here
            ' Beam4 also includes the web plate thickness, so Beams 3 and 4 are symmetric about
            ' Yc.
            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                ' Example: a11 100, sPColumn 200 and tWPlateColumn 10 give an offset of 50 + 100 +
                ' 10 = 160 before scaling by DrawScale.
                Beam3StartPintY23 = Yc - DrawScale * (a11 / 2 + sPColumn / 2 + tWPlateColumn)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc + DrawScale * (a11 / 2 + sPColumn / 2 + tWPlateColumn)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (a11 / 2 + sPColumn / 2 + tWPlateColumn)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (a11 / 2 + sPColumn / 2 + tWPlateColumn)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            ' The triple-IPE column uses the full a11 rather than half of it; all other formulas
            ' match the double-IPE branch.
            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                ' Example: with the same sizes as the double-IPE case, the offset is 100 + 100 +
                ' 10 = 210 before scaling.
                Beam3StartPintY23 = Yc - DrawScale * (a11 + sPColumn / 2 + tWPlateColumn)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc + DrawScale * (a11 + sPColumn / 2 + tWPlateColumn)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (a11 + sPColumn / 2 + tWPlateColumn)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (a11 + sPColumn / 2 + tWPlateColumn)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            ' For the box column, Beams 3 and 4 sit at half the column width less half the web
            ' thickness, on both sides equally.
            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                ' Example: bColumn 400 and tWboxIColumn 20 give 200 - 10 = 190 before scaling.
                Beam3StartPintY23 = Yc - DrawScale * (bColumn / 2 - tWboxIColumn / 2)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc + DrawScale * (bColumn / 2 - tWboxIColumn / 2)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (bFboxIColumn / 2 - tWboxIColumn / 2)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (bFboxIColumn / 2 - tWboxIColumn / 2)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                ' Example: tWboxImColumn 12 and DrawScale 0.5 put Beam3 at Yc - 3 and Beam4 at Yc
                ' + 3.
                Beam3StartPintY23 = Yc - DrawScale * (tWboxImColumn / 2)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc + DrawScale * (tWboxImColumn / 2)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (tWboxImColumn / 2)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (tWboxImColumn / 2)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            ' For the plus-shaped column, all four beams use half the column depth hColumn, so the
            ' view 23 layout is symmetric in both directions.
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                ' Here hColumn replaces any width term, so Beams 3 and 4 sit as far from Yc as
                ' Beams 1 and 2 sit from Xc.
                Beam3StartPintY23 = Yc - DrawScale * (hColumn / 2)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc + DrawScale * (hColumn / 2)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (hColumn / 2)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (hColumn / 2)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
        End If

        'Beam start coordinates for RHC= 180
        If Rotate23NumericUpDown180.Value = 180 Then
            ' At 180, only the view 23 Y offsets of Beams 3 and 4 change sign, swapping their
            ' sides of Yc; the view 13 and 12 coordinates that follow equal those of the 0 branch.
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0

                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                ' With the earlier IPB numbers, Beam3 now lies at Yc + 55 and Beam4 at Yc - 50.
                Beam3StartPintY23 = Yc + DrawScale * (sPColumn / 2 + tWPlateColumn)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc - DrawScale * (sPColumn / 2)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (sPColumn / 2 + tWPlateColumn)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (sPColumn / 2)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            ' The double-IPE offsets are mirrored across Yc in the same way; their size stays a11
            ' / 2 + sPColumn / 2 + tWPlateColumn.
            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0

                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                Beam3StartPintY23 = Yc + DrawScale * (a11 / 2 + sPColumn / 2 + tWPlateColumn)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc - DrawScale * (a11 / 2 + sPColumn / 2 + tWPlateColumn)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (a11 / 2 + sPColumn / 2 + tWPlateColumn)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (a11 / 2 + sPColumn / 2 + tWPlateColumn)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            ' The triple-IPE offsets are mirrored, and the full a11 term is kept.
            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                Beam3StartPintY23 = Yc + DrawScale * (a11 + sPColumn / 2 + tWPlateColumn)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc - DrawScale * (a11 + sPColumn / 2 + tWPlateColumn)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (a11 + sPColumn / 2 + tWPlateColumn)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (a11 + sPColumn / 2 + tWPlateColumn)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            ' The box offsets are mirrored, and views 13 and 12 still place Beam3 at +X and Beam4
            ' at -X as for rotation 0.
            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                Beam3StartPintY23 = Yc + DrawScale * (bColumn / 2 - tWboxIColumn / 2)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc - DrawScale * (bColumn / 2 - tWboxIColumn / 2)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (bFboxIColumn / 2 - tWboxIColumn / 2)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (bFboxIColumn / 2 - tWboxIColumn / 2)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                Beam3StartPintY23 = Yc + DrawScale * (tWboxImColumn / 2)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc - DrawScale * (tWboxImColumn / 2)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (tWboxImColumn / 2)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (tWboxImColumn / 2)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
            ' The plus column offsets are mirrored in the same way, keeping half the column depth
            ' on each side.
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                'Beam start coordinates for RHC= 0
                Beam1StartPintX23 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY23 = Yc
                Beam2StartPintX23 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY23 = Yc
                Beam3StartPintX23 = Xc
                Beam3StartPintY23 = Yc + DrawScale * (hColumn / 2)
                Beam4StartPintX23 = Xc
                Beam4StartPintY23 = Yc - DrawScale * (hColumn / 2)

                'Beam start coordinates for RHC= -1
                Beam1StartPintX13 = Xc + DrawScale * hColumn / 2
                Beam1StartPintY13 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX13 = Xc - DrawScale * hColumn / 2
                Beam2StartPintY13 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX13 = Xc
                Beam3StartPintY13 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX13 = Xc
                Beam4StartPintY13 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)

                'Beam start coordinates for RHC= -2
                Beam1StartPintX12 = Xc
                Beam1StartPintY12 = Yc - DrawScale * (LevelYBeam1)
                Beam2StartPintX12 = Xc
                Beam2StartPintY12 = Yc + DrawScale * ((hBeam2 - hBeam1) / 2 - LevelYBeam2)
                Beam3StartPintX12 = Xc + DrawScale * (hColumn / 2)
                Beam3StartPintY12 = Yc + DrawScale * ((hBeam3 - hBeam1) / 2 - LevelYBeam3)
                Beam4StartPintX12 = Xc - DrawScale * (hColumn / 2)
                Beam4StartPintY12 = Yc + DrawScale * ((hBeam4 - hBeam1) / 2 - LevelYBeam4)
            End If
        End If

        ' beamOffset is a local Single that starts at 0. It holds the distance from the column
        ' centre line to the start of Beam3, then Beam4, gap included.
        Dim beamOffset As Single

        ' The K1 value is divided by 10 and converted to Single, so 15 gives a factor of 1.5.
        lengthFactor = CSng(K1.Value / 10)

        'Beam lengths
        LBeam1 = Int(((hColumn / 2 + GapXBeam1 + lengthFactor * Max(LBottomPlate0Beam1, LTopPlate1Beam1)) / 50)) * 50 - (hColumn / 2 + GapXBeam1) 'Beam1
        ' As for Beam1 above, the column half depth plus the gap plus the scaled longer plate is
        ' rounded down to a multiple of 50 with Int, and that offset is then subtracted, so offset
        ' plus length is always a multiple of 50. Example: hColumn 300, GapXBeam2 10, factor 1.5
        ' and longer plate 400 give 160 + 600 = 760, then Int(15.2) * 50 = 750, so LBeam2 = 590. A
        ' sum under 50 rounds to 0, and the length becomes minus the offset.
        LBeam2 = Int(((hColumn / 2 + GapXBeam2 + lengthFactor * Max(LBottomPlate0Beam2, LTopPlate1Beam2)) / 50)) * 50 - (hColumn / 2 + GapXBeam2) 'Beam2

        ' The Beam3 offset is chosen by the column toolbar buttons, not by the column menu items
        ' used for the start points. Each If is independent, and with none checked beamOffset is
        ' still 0.
        If IPBColumnToolStripButtonEn.Checked = True Then beamOffset = tWPlateColumn + sPColumn / 2 + GapXBeam3
        If IPE2ColumnToolStripButtonEn.Checked = True Then beamOffset = a11 / 2 + tWPlateColumn + sPColumn / 2 + GapXBeam3
        If IPE3ColumnToolStripButtonEn.Checked = True Then beamOffset = a11 + tWPlateColumn + sPColumn / 2 + GapXBeam3
        ' The box offset (bColumn - tWboxIColumn) / 2 equals the bColumn / 2 - tWboxIColumn / 2
        ' used for the Beam3 start in view 23.
        If BoxColumnToolStripButtonEn.Checked = True Then beamOffset = (bColumn - tWboxIColumn) / 2 + GapXBeam3
        If IColumnToolStripButtonEn.Checked = True Then beamOffset = tWboxImColumn / 2 + GapXBeam3
        If PlusIColumnToolStripButtonEn.Checked = True Then beamOffset = hColumn / 2 + GapXBeam3
        ' The same round-down applies, measured from the column centre line. Example: beamOffset
        ' 120, factor 1.5 and plate 300 give 570, which rounds to 550, so LBeam3 = 430.
        LBeam3 = Int(((beamOffset + lengthFactor * Max(LBottomPlate0Beam3, LTopPlate1Beam3)) / 50)) * 50 - beamOffset 'Beam3

        ' For IPB, the Beam4 offset leaves out tWPlateColumn, matching the narrower Beam4 start
        ' point in the IPB branches. If no button is checked, beamOffset keeps the Beam3 value.
        If IPBColumnToolStripButtonEn.Checked = True Then beamOffset = sPColumn / 2 + GapXBeam4
        If IPE2ColumnToolStripButtonEn.Checked = True Then beamOffset = a11 / 2 + tWPlateColumn + sPColumn / 2 + GapXBeam4
        If IPE3ColumnToolStripButtonEn.Checked = True Then beamOffset = a11 + tWPlateColumn + sPColumn / 2 + GapXBeam4
        If BoxColumnToolStripButtonEn.Checked = True Then beamOffset = (bColumn - tWboxIColumn) / 2 + GapXBeam4
        If IColumnToolStripButtonEn.Checked = True Then beamOffset = tWboxImColumn / 2 + GapXBeam4
        If PlusIColumnToolStripButtonEn.Checked = True Then beamOffset = hColumn / 2 + GapXBeam4
        ' Max takes the longer of the bottom and top plate lengths, so a plate length of 0 leaves
        ' the other one to set the length.
        LBeam4 = Int(((beamOffset + lengthFactor * Max(LBottomPlate0Beam4, LTopPlate1Beam4)) / 50)) * 50 - beamOffset 'Beam4

        ' The column length is the K2 value divided by 10, times hColumn, rounded down to a
        ' multiple of 50 with no offset. Example: a factor of 3 with hColumn 310 gives 930, which
        ' rounds to 900.
        LColumn = Int(CSng(K2.Value / 10) * hColumn / 50) * 50

        ' Lxx spans both X-direction beams, both gaps and the full column depth. Example: 590 +
        ' 300 + 590 + 10 + 10 = 1500.
        Lxx = LBeam2 + hColumn + LBeam1 + GapXBeam1 + GapXBeam2
        ' The Lyy column term follows the toolbar column type: nothing for IPB and I, a11 or 2 *
        ' a11 for double and triple IPE, bColumn for the box and hColumn for the plus shape. With
        ' no button checked, Lyy keeps its earlier value.
        If IPBColumnToolStripButtonEn.Checked = True Then Lyy = LBeam3 + LBeam4 + GapXBeam3 + GapXBeam4
        If IPE2ColumnToolStripButtonEn.Checked = True Then Lyy = LBeam3 + a11 + LBeam4 + GapXBeam3 + GapXBeam4
        If IPE3ColumnToolStripButtonEn.Checked = True Then Lyy = LBeam3 + 2 * a11 + LBeam4 + GapXBeam3 + GapXBeam4
        If BoxColumnToolStripButtonEn.Checked = True Then Lyy = LBeam3 + bColumn + LBeam4 + GapXBeam3 + GapXBeam4
        If IColumnToolStripButtonEn.Checked = True Then Lyy = LBeam3 + LBeam4 + GapXBeam3 + GapXBeam4
        If PlusIColumnToolStripButtonEn.Checked = True Then Lyy = LBeam3 + hColumn + LBeam4 + GapXBeam3 + GapXBeam4

    End Sub
End Class
