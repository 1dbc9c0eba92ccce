' Draws a base plate's bending check onto a caller-supplied graphics object. It draws stress
' diagrams and dimension chains for the n arms and the m arms, then four text blocks that compare
' each arm's bending stress with FyMojaz. Nothing is calculated here: stresses, moments, section
' properties and plate sizes are read from form fields, so they must already hold their results
' before this runs. The method overwrites shared fields as it goes (StartPointDrawX/Y, xi, xj, yi,
' txt, FontScale, GoodImage, BadImage), so any other code that uses them will see the last values
' set here.
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the plate bending check in three areas. Diagrams and the n chain go at
    ''' StartX12/StartY12, diagrams and the m chain at StartX13/StartY13, and the four cantilever
    ''' text blocks at StartX/StartY. The parameters have no types, so they are late-bound
    ''' Objects, and grp must offer DrawString and DrawImage. Stresses, moments and section values
    ''' are read from form fields; only the drawing position and text fields are written.
    ''' </summary>
    Public Sub PrintBasePlateStress(ByVal grp, ByVal Drawscale, ByVal StartX, ByVal StartY, ByVal StartX12, ByVal StartY12, ByVal StartX13, ByVal StartY13)
        ' Image 1 of the ImageList is the pass mark and image 0 is the fail mark; the verdict
        ' blocks below draw one of them on each stress row.
        GoodImage = ImageList.Images(1)
        BadImage = ImageList.Images(0)
        ' Every DrawVerticalStress and DimensionH call in this method receives this FontScale.
        FontScale = 10
        '********************************************************************************
        '           بازوی عمودی پایین بال ستون
        '********************************************************************************
        StartPointDrawY = StartY12
        'دو طرف بست نداشته باشد
        If MenuItemBracingLeftEn.Checked = False And MenuItemBracingRightEn.Checked = False Then
            ' The left flange edge is at xColumn - b/2, scaled and offset from StartX12; for
            ' example, Drawscale 2, xColumn 150 and b 100 give StartX12 + 200, and the right edge
            ' set below gives StartX12 + 400. CSng turns the late-bound sum into a Single.
            StartPointDrawX = CSng(StartX12 + Drawscale * (xColumn - b / 2))
            ' The left and right calls differ in the stress and Yvar value, the sign (-1 or 1),
            ' the alignment text and the format object (FormatF on the left, FormatH on the
            ' right). The fifth argument is the scaled plate thickness, with no bracing height
            ' added in this case.
            DrawVerticalStress(grp, f3l, 1, Drawscale * Yvar3l, Drawscale * (0 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
            StartPointDrawX = CSng(StartX12 + Drawscale * (xColumn + b / 2))
            DrawVerticalStress(grp, f3r, 1, Drawscale * Yvar3r, Drawscale * (0 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
        End If
        'طرف چپ بست داشته باشد ولی طرف راست نداشته باشد
        If MenuItemBracingLeftEn.Checked = True And MenuItemBracingRightEn.Checked = False Then
            StartPointDrawX = CSng(StartX12 + Drawscale * (xColumn - b / 2))
            ' The four If blocks cover every combination of the two bracing checkboxes, so only
            ' one runs. A checked left box adds br1h to the left arm's thickness argument, while
            ' the right arm keeps tPlate alone.
            DrawVerticalStress(grp, f3l, 1, Drawscale * Yvar3l, Drawscale * (br1h + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
            StartPointDrawX = CSng(StartX12 + Drawscale * (xColumn + b / 2))
            DrawVerticalStress(grp, f3r, 1, Drawscale * Yvar3r, Drawscale * (0 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
        End If
        'طرف چپ بست نداشته باشد ولی طرف راست بست داشته باشد
        If MenuItemBracingLeftEn.Checked = False And MenuItemBracingRightEn.Checked = True Then
            StartPointDrawX = CSng(StartX12 + Drawscale * (xColumn - b / 2))
            DrawVerticalStress(grp, f3l, 1, Drawscale * Yvar3l, Drawscale * (0 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
            StartPointDrawX = CSng(StartX12 + Drawscale * (xColumn + b / 2))
            ' A checked right box adds br2h to the right arm's thickness argument in the same way.
            DrawVerticalStress(grp, f3r, 1, Drawscale * Yvar3r, Drawscale * (br2h + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
        End If
        'هر دو طرف بست داشته باشد
        If MenuItemBracingLeftEn.Checked = True And MenuItemBracingRightEn.Checked = True Then
            StartPointDrawX = CSng(StartX12 + Drawscale * (xColumn - b / 2))
            DrawVerticalStress(grp, f3l, 1, Drawscale * Yvar3l, Drawscale * (br1h + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
            StartPointDrawX = CSng(StartX12 + Drawscale * (xColumn + b / 2))
            DrawVerticalStress(grp, f3r, 1, Drawscale * Yvar3r, Drawscale * (br2h + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
        End If
        'ابعاد x1-x2-بGrafic
        xi = StartX12
        ' The n chain runs left to right on the row StartY12 + 2*InCrement, each segment starting
        ' where the last one ended; for example, n1 50, b 200 and n2 50 at Drawscale 1 give spans
        ' 0–50, 50–250 and 250–300 from StartX12.
        xj = StartX12 + Drawscale * n1
        yi = StartY12 + 2 * InCrement
        ' Each segment is drawn twice over the same span: its name above ("Top") and its value
        ' below ("Bottom"). Format "0" rounds to a whole number, and Str puts a leading space
        ' before a non-negative value.
        DimensionH("n1", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(Format(n1, "0")), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        xi = StartX12 + Drawscale * (n1)
        xj = StartX12 + Drawscale * (n1 + b)
        ' Only the label depends on the column-type menu; the value drawn below it is b in both
        ' cases.
        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
            DimensionH("0.95bC", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        Else
            DimensionH("0.80bC", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        End If
        DimensionH("", Str(Format(b, "#")), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        xi = StartX12 + Drawscale * (n1 + b)
        xj = StartX12 + Drawscale * (n1 + b + n2)
        DimensionH("n2", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(Format(n2, "0")), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        xi = StartX12
        ' The full plate width bPlate is drawn one row lower than the n chain, using Str with no
        ' rounding.
        xj = StartX12 + Drawscale * bPlate
        yi = StartY12 + 3 * InCrement
        DimensionH("B=", Str(bPlate), "mm", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        '********************************************************************************
        '           بازوی عمودی بالای بال ستون
        '********************************************************************************
        StartPointDrawY = StartY13
        'دو طرف بست نداشته باشد
        If MenuItemBracingTopEn.Checked = False And MenuItemBracingBottomEn.Checked = False Then
            ' The m arms are placed from StartX13 by d/2 - yColumn for f2b and by -(d/2 + yColumn)
            ' for f2t; for example, d 300 and yColumn 150 give StartX13 and StartX13 -
            ' 300*Drawscale, so this diagram extends to the left of StartX13.
            StartPointDrawX = CSng(StartX13 + Drawscale * (d / 2 - yColumn))
            DrawVerticalStress(grp, f2b, 1, Drawscale * Yvar2b, Drawscale * (0 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
            StartPointDrawX = CSng(StartX13 - Drawscale * (d / 2 + yColumn))
            DrawVerticalStress(grp, f2t, 1, Drawscale * Yvar2t, Drawscale * (0 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
        End If
        'بال بالای ستون بست داشته باشد پایین نداشته باشد
        If MenuItemBracingTopEn.Checked = False And MenuItemBracingBottomEn.Checked = True Then
            StartPointDrawX = CSng(StartX13 + Drawscale * (d / 2 - yColumn))
            ' In these four blocks, a checked bottom box adds br4h to the f2b arm's thickness
            ' argument and a checked top box adds br3h to the f2t arm's; an unchecked box leaves
            ' tPlate alone.
            DrawVerticalStress(grp, f2b, 1, Drawscale * Yvar2b, Drawscale * (br4h + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
            StartPointDrawX = CSng(StartX13 - Drawscale * (d / 2 + yColumn))
            DrawVerticalStress(grp, f2t, 1, Drawscale * Yvar2t, Drawscale * (0 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
        End If
        'بال بالای ستون بست نداشته باشد پایین دارد
        If MenuItemBracingTopEn.Checked = True And MenuItemBracingBottomEn.Checked = False Then
            StartPointDrawX = CSng(StartX13 + Drawscale * (d / 2 - yColumn))
            DrawVerticalStress(grp, f2b, 1, Drawscale * Yvar2b, Drawscale * (0 + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
            StartPointDrawX = CSng(StartX13 - Drawscale * (d / 2 + yColumn))
            DrawVerticalStress(grp, f2t, 1, Drawscale * Yvar2t, Drawscale * (br3h + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
        End If
        'بال بالای ستون دو بست دارد
        If MenuItemBracingTopEn.Checked = True And MenuItemBracingBottomEn.Checked = True Then
            StartPointDrawX = CSng(StartX13 + Drawscale * (d / 2 - yColumn))
            DrawVerticalStress(grp, f2b, 1, Drawscale * Yvar2b, Drawscale * (br4h + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, 1, "Left", FormatH, "", "")
            StartPointDrawX = CSng(StartX13 - Drawscale * (d / 2 + yColumn))
            DrawVerticalStress(grp, f2t, 1, Drawscale * Yvar2t, Drawscale * (br3h + tPlate), 1, FontScale, Pen04, Brush07, StartPointDrawX, StartPointDrawY, -1, "Right", FormatF, "", "")
        End If
        'ابعاد x3-x4-hGrafic
        xi = StartX13 - Drawscale * (m1)
        ' The m chain runs right to left, ending at StartX13; for example, m1 40, d 300 and m2 40
        ' at Drawscale 1 give spans -40–0, -340–-40 and -380–-340 relative to StartX13.
        xj = StartX13
        yi = StartY13 + 2 * InCrement
        DimensionH("m1", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(Format(m1, "0")), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        xi = StartX13 - Drawscale * (m1 + d)
        xj = StartX13 - Drawscale * (m1)
        ' Unlike the n chain, this label does not depend on the column type.
        DimensionH("0.95hC", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(Format(d, "#")), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        xi = StartX13 - Drawscale * (m1 + d + m2)
        xj = StartX13 - Drawscale * (m1 + d)
        DimensionH("m2", "", "", "Top", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        DimensionH("", Str(Format(m2, "0")), "", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        ' The full plate height dPlate also ends at StartX13, one row below the m chain.
        xi = StartX13 - Drawscale * (dPlate)
        xj = StartX13
        yi = StartY13 + 3 * InCrement
        DimensionH("H=", Str(dPlate), "mm", "Bottom", "Center", FontScale, grp, InCrement, Drawscale, xi, yi, xj, yi, FormatH)
        '*********************************************************************************************
        '                     محاسبات تنش عمودی پایین صفحه اتصال بازوی m1
        '*********************************************************************************************
        StartPointDrawX = StartX
        ' Each of the four checks takes four rows below StartY: a header, the moment, the section
        ' modulus, then the stress with its verdict. The m1 block uses rows 0–3, m2 rows 4–7, n1
        ' rows 8–11 and n2 rows 12–15.
        StartPointDrawY = StartY
        txt = "m1=" & Str(Format(m1, "0")) & " mm"
        ' Headers use Brush08 and formula rows use Brush03, while the comparison sign and verdict
        ' take the pass or fail brush.
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX
        StartPointDrawY = CSng(StartY + 1 * InCrement)
        ' M is read from Ma2b, not worked out from the formula shown; all four blocks display the
        ' same fp1.
        txt = "M=[fp(B×m1)m1]/2 , fp=" & Str(Format(fp1, "0")) & " Kg/Cm2 بنابراین M=" & Str(Format(Ma2b, "0")) & " Kg-Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 2 * InCrement)
        txt = "S2=I2/(t/2) , I2=" & Str(Format(Ixx2b, "#")) & " Cm4  ,  t=" & Str(tPlate) & " Cm بنابراین S2=" & Str(Format(Sx2b, "#")) & " Cm3"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 3 * InCrement)
        ' Int drops the fraction, so the printed value can look like a pass when the check fails:
        ' with f2b at 2400.4 and FyMojaz at 2400, the row shows 2400 yet the unrounded comparison
        ' below fails.
        txt = "f=M/S2 بنابراین f=" & Str(Int((f2b))) & " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        ' A stress exactly equal to FyMojaz passes.
        If f2b <= FyMojaz Then
            ' The columns are fixed: the comparison sign goes at 11, "fy" at 12, and the verdict
            ' text and mark both at 18 InCrement from StartX. Pass items use Brush07 and fail
            ' items use Brush04.
            StartPointDrawX = StartX + 11 * InCrement
            txt = "≤"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید است"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
        Else
            StartPointDrawX = StartX + 11 * InCrement
            txt = ">"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید نیست"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
        End If
        '*********************************************************************************************
        '                     محاسبات تنش عمودی بالای صفحه اتصال بازوی m2
        '*********************************************************************************************
        StartPointDrawX = StartX
        ' This block repeats the m1 layout four rows lower, using the top-side values Ma2t, Ixx2t,
        ' Sx2t and f2t.
        StartPointDrawY = CSng(StartY + 4 * InCrement)
        txt = "m2=" & Str(Format(m2, "0")) & " mm"
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 5 * InCrement)
        txt = "M=[fp(B×m2)m2]/2 , fp=" & Str(Format(fp1, "0")) & " Kg/Cm2 بنابراین M=" & Str(Format(Ma2t, "0")) & " Kg-Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 6 * InCrement)
        txt = "S2=I2/(t/2) , I2=" & Str(Format(Ixx2t, "#")) & " Cm4  ,  t=" & Str(tPlate) & " Cm بنابراین S2=" & Str(Format(Sx2t, "#")) & " Cm3"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 7 * InCrement)
        txt = "f=M/S2 بنابراین f=" & Str(Int((f2t))) & " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        ' The same pass rule (stress at or below FyMojaz) applies to f2t.
        If f2t <= FyMojaz Then
            StartPointDrawX = StartX + 11 * InCrement
            txt = "≤"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید است"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
        Else
            StartPointDrawX = StartX + 11 * InCrement
            txt = ">"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید نیست"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
        End If
        '*********************************************************************************************
        '                     محاسبات تنش افقی راست صفحه اتصال بازوی n1
        '*********************************************************************************************
        StartPointDrawX = StartX
        ' The n1 block starts at row 8 and takes its values from the left-side fields Ma3l, Ixx3l,
        ' Sx3l and f3l.
        StartPointDrawY = CSng(StartY + 8 * InCrement)
        txt = "n1=" & Str(Format(n1, "0")) & " mm"
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 9 * InCrement)
        ' The n formulas show H×n where the m formulas show B×m, with the I3/S3 names in place of
        ' I2/S2.
        txt = "M=[fp(H×n1)n1]/2 , fp=" & Str(Format(fp1, "0")) & " Kg/Cm2 بنابراین M=" & Str(Format(Ma3l, "0")) & " Kg-Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 10 * InCrement)
        txt = "S3=I3/(t/2) , I3=" & Str(Format(Ixx3l, "#")) & " Cm4  ,  t=" & Str(tPlate) & " Cm بنابراین S3=" & Str(Format(Sx3l, "#")) & " Cm3"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 11 * InCrement)
        txt = "f=M/S3 بنابراین f=" & Str(Int((f3l))) & " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + 11 * InCrement
        ' This verdict compares the unrounded f3l with FyMojaz, like the blocks above.
        If f3l <= FyMojaz Then
            StartPointDrawX = StartX + 11 * InCrement
            txt = "≤"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید است"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
        Else
            StartPointDrawX = StartX + 11 * InCrement
            txt = ">"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید نیست"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
        End If

        '*********************************************************************************************
        '                     محاسبات تنش افقی چپ صفحه اتصال بازوی n2
        '*********************************************************************************************
        StartPointDrawX = StartX
        ' The n2 block is last, at rows 12–15, using the right-side fields Ma3r, Ixx3r, Sx3r and
        ' f3r.
        StartPointDrawY = CSng(StartY + 12 * InCrement)
        txt = "n2=" & Str(Format(n2, "0")) & " mm"
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 13 * InCrement)
        txt = "M=[fp(H×n2)n2]/2 , fp=" & Str(Format(fp1, "0")) & " Kg/Cm2 بنابراین M=" & Str(Format(Ma3r, "0")) & " Kg-Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 14 * InCrement)
        txt = "S3=I3/(t/2) , I3=" & Str(Format(Ixx3r, "#")) & " Cm4  ,  t=" & Str(tPlate) & " Cm بنابراین S3=" & Str(Format(Sx3r, "#")) & " Cm3"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawY = CSng(StartY + 15 * InCrement)
        txt = "f=M/S3 بنابراین f=" & Str(Int((f3r))) & " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = CSng(StartX + 11 * InCrement)
        ' f3r decides the final verdict row, which, like the others, gets either a pass or a fail
        ' sign, text and image.
        If f3r <= FyMojaz Then
            StartPointDrawX = StartX + 11 * InCrement
            txt = "≤"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید است"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
        Else
            StartPointDrawX = StartX + 11 * InCrement
            txt = ">"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = "fy"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 18 * InCrement
            txt = "مورد تائید نیست"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX + 18 * InCrement
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
        End If
    End Sub
End Class
