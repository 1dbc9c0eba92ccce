' Draws the base plate main stiffener stress check sheet onto the drawing surface grp. It shows
' two stress diagrams with dimension strings, one for the c direction and one for the a direction,
' then a column of formula lines. These lines give the moment, section modulus and bending stress
' for the a side and for the chosen c side, each followed by a pass or fail verdict against
' FyMojaz. All input values (a1, a2, c1, c2, fp1, Ma2, Ixx2, Sx2, f2 and the l/r sets) are read
' from shared fields of the partial BasePlate class, so they must be computed before this routine
' is called. The routine also overwrites shared scratch fields such as StartPointDrawX/Y, xi, xj,
' yi, txt, FontScale, GoodImage and BadImage.
Imports System.Math
Partial Public Class BasePlate
    Inherits Form

    'PART TO PRINT BASEPLATE MAIN STIFFENER FOR STRESS CHECK
    Public Sub PrintBasePlateMainStiffnerStress(ByVal grp, ByVal Drawscale, _
                                ByVal StartX, ByVal StartY, _
                                ByVal StartX12, ByVal StartY12, _
                                ByVal StartX13, ByVal StartY13)

        'FIRST REDEFINE GOOD AND BAD IMAGES AND OTHER VARIABLES IF USED THEN REDRAW THE PLATE
        GoodImage = ImageList.Images(1)
        ' The verdict images are taken again from ImageList on every call: index 1 is the pass
        ' image and index 0 the fail image.
        BadImage = ImageList.Images(0)
        ' A fixed font scale of 10 is passed to every DrawVerticalStress and DimensionH call
        ' below.
        FontScale = 10
        'START PRINTING PLATE BASED ON NEW DRAWING SCALE
        'FIRST SET VALUES FOR PICTURE
        StartPointDrawY = StartY12
        'THEN DRAW COLUMN C1 & C2
        If c1 > c2 Then
            ' When c1 > c2 the diagram uses the left-side results (f3l, Yvar3l). It is anchored at
            ' the column's left face minus ts2, for example xColumn=200, bColumn=100, ts2=10 and
            ' Drawscale=0.5 give StartX12+70, and it is drawn with direction -1 and "Right"
            ' placement.
            StartPointDrawX = StartX12 + Drawscale * ((xColumn - bColumn / 2) - ts2)
            DrawVerticalStress(grp, f3l, 1, Drawscale * Yvar3l, _
                                                Drawscale * (0 + tPlate), _
                                                    1, FontScale, Pen04, Brush07, _
                                                        StartPointDrawX, StartPointDrawY, _
                                                            -1, "Right", FormatF, "", "")
        Else
            ' A tie c1 = c2 lands here, so the right-side results f3r and Yvar3r are drawn. The
            ' anchor is the column's right face plus ts2, with direction 1 and "Left" placement.
            StartPointDrawX = StartX12 + Drawscale * (xColumn + bColumn / 2 + ts2)
            DrawVerticalStress(grp, f3r, 1, Drawscale * Yvar3r, _
                                                Drawscale * (0 + tPlate), _
                                                    1, FontScale, Pen04, Brush07, _
                                                        StartPointDrawX, StartPointDrawY, _
                                                            1, "Left", FormatH, "", "")
        End If
        'NOW DRAW BASE PLATE IN PLAN
        'FIRST DRAW C1 & C2
        'DRAW DIMENSION LINE FOR C1
        xi = StartX12
        ' The c-direction dimensions are laid end to end from StartX12: c1, a gap of ts2, bColumn,
        ' another ts2, then c2. For example c1=150, ts2=10 and bColumn=200 put bC between 160 and
        ' 360 (times Drawscale).
        xj = StartX12 + Drawscale * c1
        ' The three segment dimensions share one row two increments below StartY12, and the
        ' overall plate width sits one row lower.
        yi = StartY12 + 2 * InCrement
        ' Each segment is drawn twice on identical coordinates, once with its symbol above the
        ' line and once with its numeric value below it.
        DimensionH("c1", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(c1), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        'DRAW DIMENSION LINE FOR bColumn
        xi = StartX12 + Drawscale * (c1 + ts2)
        xj = StartX12 + Drawscale * (c1 + ts2 + bColumn)
        DimensionH("bC", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(bColumn), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        'DRAW DIMENSION LINE FOR c2
        xi = StartX12 + Drawscale * (c1 + ts2 + bColumn + ts2)
        xj = StartX12 + Drawscale * (c1 + ts2 + bColumn + ts2 + c2)
        DimensionH("c2", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(c2), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        'DRAW DIMENSION LINE FOR BASE PLATE
        xi = StartX12
        xj = StartX12 + Drawscale * bPlate
        yi = StartY12 + 3 * InCrement
        ' The overall width B is drawn once, combining label, value and unit in a single call.
        DimensionH("B=", Str(bPlate), "mm", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

        'THEN DRAW COLUMN A1 & A2
        StartPointDrawY = StartY13
        ' Unlike the c side, a tie a1 = a2 takes this first branch. The diagram is anchored at
        ' StartX13 + Drawscale*(hColumn/2 - yColumn) with direction 1, and its height includes the
        ' stiffener height hs2 as well as tPlate.
        If a1 >= a2 Then
            StartPointDrawX = StartX13 + Drawscale * (hColumn / 2 - yColumn)
            DrawVerticalStress(grp, f2, 3, Drawscale * Yvar2, _
                                                Drawscale * (hs2 + tPlate), 1, FontScale, Pen04, Brush07, _
                                                    StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
        Else
            ' When a2 > a1 the anchor mirrors to StartX13 - Drawscale*(hColumn/2 + yColumn) with
            ' direction -1. Both branches draw the same f2 and Yvar2 values.
            StartPointDrawX = StartX13 - Drawscale * (hColumn / 2 + yColumn)
            DrawVerticalStress(grp, f2, 3, Drawscale * Yvar2, _
                                                Drawscale * (hs2 + tPlate), 1, FontScale, Pen04, Brush07, _
                                                    StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
        End If
        'NOW DRAW BASE PLATE IN PLAN
        'DRAW DIMENSION LINE FOR A1
        xi = StartX13 - Drawscale * a1
        ' The a-direction dimensions run leftward from StartX13: a1 nearest the origin, then
        ' hColumn, then a2. No ts2 gaps are inserted, unlike the c-direction chain.
        xj = StartX13
        yi = StartY13 + 2 * InCrement
        DimensionH("a1", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(a1), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        'DRAW DIMENSION LINE FOR hColumn
        xi = StartX13 - Drawscale * (a1 + hColumn)
        xj = StartX13 - Drawscale * a1
        DimensionH("hC", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(hColumn), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        'DRAW DIMENSION LINE FOR a2
        xi = StartX13 - Drawscale * (a1 + hColumn + a2)
        xj = StartX13 - Drawscale * (a1 + hColumn)
        DimensionH("a2", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(a2), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        'DRAW DIMENSION LINE FOR BASE PLATE
        xi = StartX13 - Drawscale * dPlate
        ' The overall length H spans dPlate leftward from StartX13, one row below the segment
        ' dimensions.
        xj = StartX13
        yi = StartY13 + 3 * InCrement
        DimensionH("H=", Str(dPlate), "mm", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

        '********** Start Methodical Printing of formulas **********
        '****** FIRST A1 & A2 ******
        'PRINT FIRST LINE
        StartPointDrawX = StartX
        ' Formula text starts at StartX, StartY and advances one InCrement per line. Rows 0 to 4
        ' hold the a check, row 5 is left blank and rows 6 to 10 hold the c check.
        StartPointDrawY = StartY
        txt = "a1=" + Str(Format(a1, "0")) + " mm  ,  " + "a2=" + Str(Format(a2, "0")) + " mm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        'NOW CHECK IF "a" SHALL BE A1 OR A2
        StartPointDrawY = StartY + InCrement
        If a1 = a2 Then
            ' The three separate tests cover equal, greater and smaller, so txt gets a value here;
            ' on a tie a1 is reported. The value is shown in mm and divided by 10 in Cm, for
            ' example 125 mm prints as 12.5 Cm.
            txt = "a1=a2 , a=a1 بنابراین " + "a=" + Str(Format(a1, "0")) + " mm یا  " + "a=" + Str(Format(a1 / 10, "#.0")) + " Cm"
        End If
        If a1 > a2 Then
            txt = "a1>a2 , a=a1 بنابراین " + "a=" + Str(Format(a1, "0")) + " mm یا  " + "a=" + Str(Format(a1 / 10, "#.0")) + " Cm"
        End If
        If a2 > a1 Then
            txt = "a2>a1 , a=a2 بنابراین " + "a=" + Str(Format(a2, "0")) + " mm یا  " + "a=" + Str(Format(a2 / 10, "#.0")) + " Cm"
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        'NOW PRINT M2
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 2 * InCrement
        ' M is not recomputed here: the sheet prints the stored fp1 and Ma2 rounded to whole
        ' numbers.
        txt = "M=[fp(B×a)a]/2" + " , " + "fp=" + Str(Format(fp1, "0")) + " Kg/Cm2" + " بنابراین " + "M=" + Str(Format(Ma2, "0")) + " Kg-Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        'NOW PRINT S2
        'PRINT FIRST LINE
        StartPointDrawY = StartY + 3 * InCrement
        ' The I2, S2 and plate thickness figures are printed from stored fields. This line only
        ' reports them.
        txt = "S2=I2/(t/2)" + " , " + "I2=" + Str(Format(Ixx2, "#")) + " Cm4" + "  ,  " + "t=" + Str(tPlate) + " Cm بنابراین " + "S2=" + Str(Format(Sx2, "#")) + " Cm3"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        'NOW PRINT f2
        'PRINT FIRST LINE
        StartPointDrawY = StartY + 4 * InCrement
        ' Int truncates for display only, so an f2 of 1399.8 prints as 1399 while the comparison
        ' below still uses 1399.8.
        txt = "f=M/S2" + " بنابراین " + "f=" + Str(Int(f2)) + " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        'NOW WRITE INTERNAL STRESS CONDITIONS (COMMENT)
        If f2 <= FyMojaz Then
            ' The verdict shares the f row. The comparison symbol sits at 11 increments and "fy"
            ' at 12, while the message and the pass image both start at 18 increments. A stress
            ' exactly equal to FyMojaz passes.
            StartPointDrawX = StartX + 11 * InCrement
            txt = "≤"
            ' Brush07 marks the passing symbol and message, while the failing branch uses Brush04.
            ' The "fy" text keeps the normal Brush03 in both branches.
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید است"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            'PRINT GOOD PICTURE
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
        Else
            ' This branch is reached when f2 exceeds FyMojaz. It uses the same positions as the
            ' pass branch, with ">" in place of "≤", the rejecting message and the fail image.
            StartPointDrawX = StartX + 11 * InCrement
            txt = ">"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید نیست"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            'PRINT BAD PICTURE
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
        End If

        '****** NOW C1 & C2 ******
        'PRINT FIRST LINE
        StartPointDrawX = StartX
        ' StartPointDrawX must be reset here because the verdict above left it at 18 increments.
        StartPointDrawY = StartY + 6 * InCrement
        txt = "c1=" + Str(Format(c1, "0")) + " mm  ,  " + "c2=" + Str(Format(c2, "0")) + " mm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        'NOW CHECK IF "c" SHALL BE C1 OR C2
        StartPointDrawY = StartY + 7 * InCrement
        If c1 = c2 Then
            ' The same three-way choice as for a: on a tie c1 is reported, and the Cm figure is
            ' the mm value divided by 10.
            txt = "c1=c2 , c=c1 بنابراین " + "c=" + Str(Format(c1, "0")) + " mm یا  " + "c=" + Str(Format(c1 / 10, "#.0")) + " Cm"
        End If
        If c1 > c2 Then
            txt = "c1>c2 , c=c1 بنابراین " + "c=" + Str(Format(c1, "0")) + " mm یا  " + "c=" + Str(Format(c1 / 10, "#.0")) + " Cm"
        End If
        If c2 > c1 Then
            txt = "c2>c1 , c=c2 بنابراین " + "c=" + Str(Format(c2, "0")) + " mm یا  " + "c=" + Str(Format(c2 / 10, "#.0")) + " Cm"
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        'NOW PRINT M3, S3 & f3
        StartPointDrawY = StartY + 8 * InCrement
        ' This uses the same test as the diagram at the top, so the printed results match the
        ' drawn side. When c1 > c2 the left-side set (Ma3l, Ixx3l, Sx3l, f3l) is shown, otherwise
        ' the right-side set. On a tie, row 7 names c1 but the right-side set is printed.
        If c1 > c2 Then
            'FIRST M3
            txt = "M=[fp(H×c)c]/2" + " , " + "fp=" + Str(Format(fp1, "0")) + " Kg/Cm2" + " بنابراین " + "M=" + Str(Format(Ma3l, "0")) + " Kg-Cm"
            ' Row 8 still draws at StartX because only the verdict lines move StartPointDrawX.
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            'THEN S3
            StartPointDrawY = StartY + 9 * InCrement
            txt = "S3=I3/(t/2)" + " , " + "I3=" + Str(Format(Ixx3l, "#")) + " Cm4" + "  ,  " + "t=" + Str(tPlate) + " Cm بنابراین " + "S3=" + Str(Format(Sx3l, "#")) + " Cm3"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            'FINALLY f3
            StartPointDrawY = StartY + 10 * InCrement
            ' The displayed stress is truncated with Int, while the check below compares the
            ' unrounded f3l.
            txt = "f=M/S3" + " بنابراین " + "f=" + Str(Int(f3l)) + " Kg/Cm2"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            'NOW CHECK IF GREATER OR LESS THAN Fy & PRINT PICTURE
            If f3l <= FyMojaz Then
                ' The left-side verdict follows the same layout and colour rules as the a check,
                ' again passing when f3l equals FyMojaz.
                StartPointDrawX = StartX + 11 * InCrement
                txt = "≤"
                grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 12 * InCrement
                txt = "fy"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 18 * InCrement
                txt = "مورد تائید است"
                grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                'PRINT GOOD PICTURE
                StartPointDrawX = StartX + 18 * InCrement
                grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
            Else

                ' This is the failing path for f3l > FyMojaz, showing ">" in Brush04, the
                ' rejecting message and the fail image at 18 increments.
                StartPointDrawX = StartX + 11 * InCrement
                txt = ">"
                grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 12 * InCrement
                txt = "fy"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 18 * InCrement
                txt = "مورد تائید نیست"
                grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
                'PRINT BAD PICTURE
                StartPointDrawX = StartX + 18 * InCrement
                grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
            End If
        Else
            'FIRST M3
            txt = "M=[fp(H×c)c]/2" + " , " + "fp=" + Str(Format(fp1, "0")) + " Kg/Cm2" + " بنابراین " + "M=" + Str(Format(Ma3r, "0")) + " Kg-Cm"
            ' The right-side branch prints Ma3r, Ixx3r, Sx3r and f3r in the same rows 8 to 10 used
            ' by the left-side branch.
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            'THEN S3
            StartPointDrawY = StartY + 9 * InCrement
            txt = "S3=I3/(t/2)" + " , " + "I3=" + Str(Format(Ixx3r, "#")) + " Cm4" + "  ,  " + "t=" + Str(tPlate) + " Cm بنابراین " + "S3=" + Str(Format(Sx3r, "#")) + " Cm3"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            'FINALLY f3
            StartPointDrawY = StartY + 10 * InCrement
            ' As on the left side, Int only affects the printed f3r and not the comparison.
            txt = "f=M/S3" + " بنابراین " + "f=" + Str(Int(f3r)) + " Kg/Cm2"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            'NOW CHECK IF GREATER OR LESS THAN Fy & PRINT PICTURE
            If f3r <= FyMojaz Then
                ' The pass verdict for f3r, with equality to FyMojaz counting as a pass.
                StartPointDrawX = StartX + 11 * InCrement
                txt = "≤"
                grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 12 * InCrement
                txt = "fy"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 18 * InCrement
                txt = "مورد تائید است"
                grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                'PRINT GOOD PICTURE
                StartPointDrawX = StartX + 18 * InCrement
                grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
            Else
                ' The fail verdict for f3r, drawn at the same positions as the pass verdict so
                ' either one fills the same spot on the sheet.
                StartPointDrawX = StartX + 11 * InCrement
                txt = ">"
                grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 12 * InCrement
                txt = "fy"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 18 * InCrement
                txt = "مورد تائید نیست"
                grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
                'PRINT BAD PICTURE
                StartPointDrawX = StartX + 18 * InCrement
                grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
            End If

        End If
    End Sub

End Class
