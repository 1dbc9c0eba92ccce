' Draws the base plate stiffener bending sheet on a GDI+ Graphics: two vertical stress diagrams
' with dimension chains under them, and a text block of three bending checks that compare a stress
' with FyMojaz. All geometry and results come from class fields that are set before the call, and
' this sub only positions and formats them. Model lengths in mm are multiplied by Drawscale and
' added to one of three origin pairs: StartX12/StartY12 for the primary diagram, StartX13/StartY13
' for the secondary one, and StartX/StartY for the text. Text rows step down by InCrement. Two
' toolstrip buttons choose between the two dimension-chain layouts.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

#Region "Drawing Code"

    ''' <summary>
    ''' Draws the stiffener stress diagrams and their dimension rows, then writes the a, c1 and c2
    ''' bending checks starting at (StartX, StartY), one row per InCrement. It only displays
    ''' Ma2, Sx2, f2, Ma3l, f3l and the others; none are computed here. It overwrites the shared
    ''' fields GoodImage, BadImage, FontScale, StartPointDrawX/Y, xi, xj, yi and txt.
    ''' </summary>
    Public Sub PrintBasePlateMainAndSeconderyStiffnerStress(ByVal grp, ByVal Drawscale, ByVal StartX, ByVal StartY, ByVal StartX12, ByVal StartY12, ByVal StartX13, ByVal StartY13)

        ' ImageList index 1 is the icon drawn in each passing branch and index 0 the icon drawn in
        ' each failing branch below.
        GoodImage = Me.ImageList.Images(1)
        BadImage = Me.ImageList.Images(0)
        FontScale = 10.0!

        ' The anchor sits left of the column centre by half the column width plus ts2, and
        ' direction -1 draws the diagram toward negative x. For example, xColumn=200, bColumn=100,
        ' ts2=10 and Drawscale=0.5 give StartX12+70.
        StartPointDrawX = StartX12 + Drawscale * (xColumn - bColumn / 2.0! - ts2)
        StartPointDrawY = StartY12

        'primery Plate right side vertical Stress
        DrawVerticalStress(grp, f3l, 3, Drawscale * Yvar3l, Drawscale * (hp1s3 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
        'primery Plate left side vertical Stress
        StartPointDrawX = StartX12 + Drawscale * (xColumn + bColumn / 2.0! + ts2)
        ' This mirrors the previous diagram: the anchor is offset by +(bColumn/2+ts2), direction
        ' is 1, and it uses f3r, Yvar3r, hp2s3 and FormatH.
        DrawVerticalStress(grp, f3r, 3, Drawscale * Yvar3r, Drawscale * (hp2s3 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")

        ' When the button is unchecked, the chain runs c1, gap ts2, bColumn, gap ts2, c2 from
        ' StartX12, and the ts2 gaps get no dimension. For example, c1=150, ts2=10 and bColumn=200
        ' give a bC segment from 160 to 360 mm before scaling.
        If Me.LeftAndRigthStiffnerToolStripButtonEn.Checked = False Then
            'Dimension Bottom Left stiffner 
            xi = StartX12
            xj = StartX12 + Drawscale * c1
            yi = StartY12 + 2 * InCrement
            ' Each segment is drawn twice with the same endpoints: the name above the line and its
            ' numeric value below it.
            DimensionH("c1", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(c1), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

            ' Dimension Bottom fixed part 
            xi = StartX12 + Drawscale * (c1 + ts2)
            xj = StartX12 + Drawscale * (c1 + ts2 + bColumn)
            DimensionH("bC", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(bColumn), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

            ' Dimension Bottom Right stiffner 
            xi = StartX12 + Drawscale * (c1 + ts2 + bColumn + ts2)
            xj = StartX12 + Drawscale * (c1 + ts2 + bColumn + ts2 + c2)
            DimensionH("c2", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(c2), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        Else
            ' When the button is checked, the chain starts after 2*ts2 and the bC segment spans
            ' bColumn+2*ts2. The chain then totals c1+c2+bColumn+4*ts2, for example
            ' 150+150+200+40=540 mm.
            xi = StartX12 + Drawscale * 2 * ts2
            xj = StartX12 + Drawscale * (c1 + 2.0! * ts2)
            yi = StartY12 + 2 * InCrement
            DimensionH("c1", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(c1), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

            ' Dimension Bottom fixed part 
            xi = StartX12 + Drawscale * (c1 + 2.0! * ts2)
            xj = StartX12 + Drawscale * (c1 + 4.0! * ts2 + bColumn)
            DimensionH("bC", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(bColumn), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

            ' Dimension Bottom Right stiffner 
            xi = StartX12 + Drawscale * (c1 + 4.0! * ts2 + bColumn)
            xj = StartX12 + Drawscale * (c1 + 4.0! * ts2 + bColumn + c2)
            DimensionH("c2", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(c2), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        End If

        'Dimension Bottom Base Pelate
        xi = StartX12
        ' The overall width is the field bPlate as given and is not derived from the chain
        ' segments above.
        xj = StartX12 + Drawscale * (bPlate)
        yi = StartY12 + 3 * InCrement
        DimensionH("B=", Str(bPlate), "mm", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

        'secondery Plate left side verlical stress
        StartPointDrawY = StartY13
        ' The side of the secondary diagram follows the larger of a1 and a2. A tie takes this
        ' branch, with direction 1 and anchor StartX13+Drawscale*(hColumn/2-yColumn).
        If a1 >= a2 Then
            StartPointDrawX = StartX13 + Drawscale * (hColumn / 2.0! - yColumn)
            DrawVerticalStress(grp, f2, 3, Drawscale * Yvar2, Drawscale * (hs2 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
        Else
            StartPointDrawX = StartX13 - Drawscale * (hColumn / 2.0! + yColumn)
            DrawVerticalStress(grp, f2, 3, Drawscale * Yvar2, Drawscale * (hs2 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
        End If

        ' The top chain runs leftward from StartX13: a1 nearest the origin, then hColumn, then a2.
        ' Each pair still passes the smaller x as xi. For example, a1=120 and hColumn=300 put hC
        ' from -420 to -120 mm.
        If TopAndBottomStiffnerToolStripButtonEn.Checked = False Then
            'Dimension Top Left stiffner 
            xi = StartX13 - Drawscale * (a1)
            xj = StartX13
            yi = StartY13 + 2 * InCrement
            DimensionH("a1", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(a1), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

            ' Dimension Top fixed part 
            xi = StartX13 - Drawscale * (a1 + hColumn)
            xj = StartX13 - Drawscale * (a1)
            DimensionH("hC", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(hColumn), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

            ' Dimension Top Right stiffner 
            xi = StartX13 - Drawscale * (a1 + hColumn + a2)
            xj = StartX13 - Drawscale * (a1 + hColumn)
            DimensionH("a2", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(a2), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        Else
            ' The checked layout shifts the whole chain left by 2*tp1s3b. Unlike the bottom chain,
            ' the hC segment keeps its plain width of hColumn.
            xi = StartX13 - Drawscale * (2.0! * tp1s3b + a1)
            xj = StartX13 - Drawscale * 2 * tp1s3b
            yi = StartY13 + 2 * InCrement
            DimensionH("a1", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(a1), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

            ' Dimension Top fixed part 
            xi = StartX13 - Drawscale * (2.0! * tp1s3b + a1 + hColumn)
            xj = StartX13 - Drawscale * (2.0! * tp1s3b + a1)
            DimensionH("hC", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(hColumn), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

            ' Dimension Top Right stiffner 
            xi = StartX13 - Drawscale * (2.0! * tp1s3b + a1 + hColumn + a2)
            xj = StartX13 - Drawscale * (2.0! * tp1s3b + a1 + hColumn)
            DimensionH("a2", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
            DimensionH("", Str(a2), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        End If

        ' Dimension Top Plate
        xi = StartX13 - Drawscale * (dPlate)
        xj = StartX13
        yi = StartY13 + 3 * InCrement
        DimensionH("H=", Str(dPlate), "mm", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)

        'write design specification
        StartPointDrawX = StartX
        StartPointDrawY = StartY
        ' Row 0 of the text block lists both side lengths rounded to whole mm.
        txt = "a1=" & Str(Format(a1, "0")) & " mm  ,  a2=" & Str(Format(a2, "0")) & " mm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawY = StartY + InCrement
        ' For ordinary numbers exactly one of the three tests matches. When a1 and a2 are equal,
        ' a1 is shown. The cm value is the mm value divided by 10 with format "#.0", so 125 mm
        ' shows as 12.5 and 5 mm as .5 with no leading zero.
        If a1 = a2 Then
            txt = "a1=a2 , a=a1 بنابراین a=" & Str(Format(a1, "0")) & " mm " & "یا" & "  a=" & Str(Format(a1 / 10.0!, "#.0")) & " Cm"
        End If
        If a1 > a2 Then
            txt = "a1>a2 , a=a1 بنابراین a=" & Str(Format(a1, "0")) & " mm " & "یا" & "  a=" & Str(Format(a1 / 10.0!, "#.0")) & " Cm"
        End If
        If a2 > a1 Then
            txt = "a2>a1 , a=a2 بنابراین a=" & Str(Format(a2, "0")) & " mm " & "یا" & "  a=" & Str(Format(a2 / 10.0!, "#.0")) & " Cm"
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = StartY + 2.0! * InCrement
        ' Only fp1 and Ma2 vary in this row, and both are rounded to whole numbers. The formula
        ' text itself is fixed.
        txt = "M=[fp(B×a)a]/2 , fp=" & Str(Format(fp1, "0")) & " Kg/Cm2 بنابراین M=" & Str(Format(Ma2, "0")) & " Kg-Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = StartY + 3.0! * InCrement
        ' The "#" format rounds Ixx2 and Sx2 to whole numbers. tPlate is printed unformatted.
        txt = "S2=I2/(t/2) , I2=" & Str(Format(Ixx2, "#")) & " Cm4  ,  t=" & Str(tPlate) & " Cm بنابراین S2=" & Str(Format(Sx2, "#")) & " Cm3"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawY = StartY + 4.0! * InCrement

        ' Int rounds down for display, but the test below uses the unrounded f2. For example,
        ' f2=1400.4 with FyMojaz=1400 prints 1400 and still takes the failing branch.
        txt = "f=M/S2 بنابراین f=" & Str(Int(f2)) & " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        ' Verdict layout: the relation sign goes at 11 InCrements, "fy" at 12, and the message
        ' plus icon at 18. The passing branch uses Brush07 and the failing branch Brush04. The
        ' message and the icon share one x, so their relative placement depends on FormatF.
        If f2 <= FyMojaz Then
            StartPointDrawX = StartX + 11.0! * InCrement
            txt = "≤"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12.0! * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 18.0! * InCrement
            txt = "مورد تائید است"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18.0! * InCrement
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
        Else
            StartPointDrawX = StartX + 11.0! * InCrement
            txt = ">"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12.0! * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18.0! * InCrement
            txt = "مورد تائید نیست"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18.0! * InCrement
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
        End If

        ' X must be reset to StartX here, because the verdict branch just above left it at 18
        ' InCrements. Row 5 stays blank as a gap before the c1 block.
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 6.0! * InCrement
        ' The c1 check prints the Ma3l, Ixx3l, Sx3l and f3l fields, the same f3l that sized the
        ' first diagram, so the drawing and this text show one stress.
        txt = "c=c1 بنابراین c=" & Str(Format(c1, "0")) & " mm " & "یا" & "  c=" & Str(Format(c1 / 10.0!, "#.0")) & " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = StartY + 7.0! * InCrement
        ' The formula uses H (the plate height dPlate dimensioned above) and not B, because the c
        ' spans load along the other plate direction.
        txt = "M=[fp(H×c)c]/2 , fp=" & Str(Format(fp1, "0")) & " Kg/Cm2 بنابراین M=" & Str(Format(Ma3l, "0")) & " Kg-Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = StartY + 8.0! * InCrement
        txt = "S3=I3/(t/2) , I3=" & Str(Format(Ixx3l, "#")) & " Cm4  ,  t=" & Str(tPlate) & " Cm بنابراین S3=" & Str(Format(Sx3l, "#")) & " Cm3"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawY = StartY + 9.0! * InCrement
        txt = "f=M/S3 بنابراین f=" & Str(Int(f3l)) & " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        ' This uses the same verdict layout as the a check, but tests f3l. Only the compared value
        ' differs.
        If f3l <= FyMojaz Then
            StartPointDrawX = StartX + 11.0! * InCrement
            txt = "≤"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12.0! * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 18.0! * InCrement
            txt = "مورد تائید است"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18.0! * InCrement
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
        Else
            StartPointDrawX = StartX + 11.0! * InCrement
            txt = ">"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12.0! * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18.0! * InCrement
            txt = "مورد تائید نیست"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18.0! * InCrement
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
        End If

        ' The third block starts at row 11, after another blank row, and repeats the four-row
        ' pattern: span, moment, section modulus, stress with verdict.
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 11.0! * InCrement
        ' The c2 check prints the Ma3r, Ixx3r, Sx3r and f3r fields, matching the f3r diagram drawn
        ' at the start.
        txt = "c=c2 بنابراین c=" & Str(Format(c2, "0")) & " mm " & "یا" & "  c=" & Str(Format(c2 / 10.0!, "#.0")) & " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = StartY + 12.0! * InCrement
        txt = "M=[fp(H×c)c]/2 , fp=" & Str(Format(fp1, "0")) & " Kg/Cm2 بنابراین M=" & Str(Format(Ma3r, "0")) & " Kg-Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = StartY + 13.0! * InCrement
        txt = "S3=I3/(t/2) , I3=" & Str(Format(Ixx3r, "#")) & " Cm4  ,  t=" & Str(tPlate) & " Cm بنابراین S3=" & Str(Format(Sx3r, "#")) & " Cm3"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawY = StartY + 14.0! * InCrement
        txt = "f=M/S3 بنابراین f=" & Str(Int(f3r)) & " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        ' This last verdict lands on row 14, so the caller needs at least 15 InCrement rows below
        ' StartY for the text block.
        If f3r <= FyMojaz Then
            StartPointDrawX = StartX + 11.0! * InCrement
            txt = "≤"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12.0! * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 18.0! * InCrement
            txt = "مورد تائید است"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18.0! * InCrement
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
        Else
            StartPointDrawX = StartX + 11.0! * InCrement
            txt = ">"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12.0! * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18.0! * InCrement
            txt = "مورد تائید نیست"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18.0! * InCrement
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
        End If

    End Sub


#End Region
End Class
