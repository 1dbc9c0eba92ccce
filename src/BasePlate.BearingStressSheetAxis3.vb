' Draws the axis-3 bearing-stress sheet for the base plate onto the graphics object passed as grp.
' It draws load arrows on two plate views, the contact-stress block under the plate, and rows of
' formula and result text. The view anchored at StartX12/StartY12 runs rightward across bPlate,
' the one anchored at StartX13/StartY13 runs leftward across dPlate, and the text rows sit at
' StartY plus multiples of InCrement. Every number shown (P, M33, e33, shears, fp1, fpmin, fpmax,
' Fp5, xfp, K1 to K3, T, As1, plate sizes) is read from form fields, so those must already hold
' current results before the call.
Imports System.Math

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The parameters have no type, so they are Object and bind late. Drawscale converts plate and
    ''' column dimensions into drawing units, and Br fills most of the stress blocks.
    ''' </summary>
    Public Sub CalStressPointLoadAndMomentAxis3(ByVal grp, ByVal Drawscale, ByVal Br, ByVal StartX13, ByVal StartY13, ByVal StartX12, ByVal StartY12, ByVal StartX, ByVal StartY)
        ' ImageList index 1 is the pass icon and index 0 the fail icon; both are stored in shared
        ' fields for the check rows below.
        GoodImage = ImageList.Images(1)
        BadImage = ImageList.Images(0)
        FontScale = 10
        ' The load point sits at the column offset xColumn from the plate's left edge, raised by
        ' the column height less the plate thickness.
        StartPointDrawX = StartX12 + Drawscale * xColumn
        StartPointDrawY = StartY12 - Drawscale * (HightColumn - tPlate)

        ' With no moment, the arrow variant is picked by the sign of e33 alone. If e33 is also
        ' zero, nothing is drawn here.
        If M33 = 0 Then
            If e33 > 0 Then DrawPointLoad123a1(grp, grp, e33, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatH)
            If e33 < 0 Then DrawPointLoad123a1(grp, grp, e33, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
        End If

        ' A nonzero moment uses the moment variant, and the string format is chosen by the sign of
        ' M33 rather than e33.
        If M33 > 0 Then
            DrawPointLoad123b1(grp, e33, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatH)
        End If
        If M33 < 0 Then
            DrawPointLoad123b1(grp, e33, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
        End If


        ' Shear arrows sit at the underside of the plate. A positive V2 is drawn at the left edge
        ' and a negative one at the right edge (StartX12 + bPlate), with the direction argument
        ' flipped to match.
        StartPointDrawY = StartY12 + Drawscale * tPlate
        If V22 > 0 Then
            StartPointDrawX = StartX12
            DrawShearLoad(grp, grp, "V2", V22, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
        End If
        If V22 < 0 Then
            StartPointDrawX = StartX12 + Drawscale * bPlate
            DrawShearLoad(grp, grp, "V2", V22, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, 1, FormatF)
        End If


        ' The second view is mirrored: column and plate offsets are subtracted from StartX13, so
        ' this plate spans from StartX13 - Drawscale*dPlate to StartX13.
        StartPointDrawX = StartX13 - Drawscale * yColumn
        StartPointDrawY = StartY13 - Drawscale * (HightColumn - tPlate)
        If M33 = 0 Then
            If e33 > 0 Then
                DrawPointLoad123c1(grp, grp, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatH)
            End If
            If e33 < 0 Then
                DrawPointLoad123c1(grp, grp, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
            End If
        End If
        If M33 > 0 Then
            DrawPointLoad123c1(grp, grp, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatH)
        End If
        If M33 < 0 Then
            DrawPointLoad123c1(grp, grp, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
        End If
        StartPointDrawY = StartY13 + Drawscale * tPlate
        ' V3 mirrors V2. A positive value is drawn at StartX13 and a negative one at the far end,
        ' dPlate to the left, with the opposite direction arguments to the V2 calls.
        If V33 > 0 Then
            StartPointDrawX = StartX13
            DrawShearLoad(grp, grp, "V3", V33, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, 1, FormatF)
        End If
        If V33 < 0 Then
            StartPointDrawX = StartX13 - Drawscale * dPlate
            DrawShearLoad(grp, grp, "V3", V33, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
        End If

        StartPointDrawY = StartY13 + Drawscale * tPlate
        StartPointDrawX = StartX13 - Drawscale * dPlate
        ' Eccentricity 0 with fp1 at both ends gives a uniform block across the whole dPlate width
        ' in this view.
        DrawHorizontalStress(grp, 0, Format(fp1, "#.00"), Format(fp1, "#.00"), 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * dPlate, 1, "Left", FormatH)

        StartPointDrawX = StartX
        StartPointDrawY = StartY

        ' Text rows start at StartY. The right-aligned caption for each row is placed 31.15
        ' InCrement to the right and drawn with FormatF.
        txt = "P=" & Format(P, "0") & "  Kg  ,  M33=" & Format(M33, "############") & "  Kg-cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + 31.15 * InCrement


        txt = "نیروی محوری ولنگرخمشی واردبرستون"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        ' The middle-third test uses bPlate/6. For example, bPlate = 30 gives a limit of 5, so e33
        ' = 4 takes this full-contact branch and e33 = 6 takes the partial-contact branch below.
        If Abs(e33) <= bPlate / 6 Then
            StartPointDrawX = StartX12
            StartPointDrawY = StartY12 + Drawscale * tPlate


            ' The full-contact block spans the whole bPlate width as a trapezoid from fpmin to
            ' fpmax, skewed by e33.
            DrawHorizontalStress(grp, e33, Format(fpmin, "#.00"), Format(fpmax, "#.00"), 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * bPlate, 1, "Left", FormatH)

            StartPointDrawX = StartX
            StartPointDrawY = StartY + InCrement

            txt = "e≤H/6  then     fp(max)=P(1+6e/H)/A1    ,    fp(min)=P(1-6e/H)/A1 "
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawY = StartY + 2 * InCrement
            StartPointDrawX = StartX
            If e33 >= 0 Then
                txt = "fp(max)=" & Str(Format(fpmax, "#.00")) & "  Kg/Cm2  ,  fp(min)=" & Str(Format(fpmin, "#.00")) & "  Kg/Cm2"
            End If
            ' For negative e33 the labels swap, so the printed maximum is the value held in fpmin.
            If e33 < 0 Then
                txt = "fp(max)=" & Str(Format(fpmin, "#.00")) & "  Kg/Cm2  ,  fp(min)=" & Str(Format(fpmax, "#.00")) & "  Kg/Cm2"
            End If
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

            StartPointDrawY = StartY + 3 * InCrement
            StartPointDrawX = StartX

            txt = "fp=fp(max)"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 29.15 * InCrement

            txt = "بطور محافظه کارانه فرض میشود"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

            StartPointDrawY = StartY + 4 * InCrement
            ' x is fp1 as a percentage of the allowable Fp5. For example, fp1 = 56 and Fp5 = 80
            ' give x = 70, which passes and gets the 70-or-above caption, while fp1 = 84 gives
            ' 105, which fails.
            x = 100 * fp1 / Fp5
            If x < 100 Then
                StartPointDrawX = StartX
                txt = "fp=" & Str(Format(fp1, "#.00")) & "  Kg/Cm2  < Fp"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

                StartPointDrawX = StartX + 9 * InCrement
                grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 35.15 * InCrement
                ' Below 70 percent, the caption still accepts the plate but words the result
                ' differently from the case of 70 or above.
                If x < 70 Then
                    txt = "قابل قبول,ولی تنش بین بتن شالوده وصفحه ستون" & Format(x, "#.00") & "درصد تنش مجاز میباشد."
                    grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                End If
                If x >= 70 Then
                    txt = "قابل قبول , تنش بین بتن شالوده و صفحه ستون" & Format(x, "#.00") & "درصد تنش مجاز میباشد."
                    grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                End If
            Else
                StartPointDrawX = StartX

                txt = "fp=" & Str(Format(fp1, "#.00")) & "  Kg/Cm2  > Fp"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)


                StartPointDrawX = StartX + 9 * InCrement
                ' The fail row uses the fail icon and Brush04 for its caption instead of Brush07.
                grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + 35.15 * InCrement

                txt = "قابل قبول نیست,تنش بین بتن شالوده وصفحه ستون" & Format(x, "#.00") & "درصدتنش مجازمیباشد."
                grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            End If

        End If

        If Abs(e33) > bPlate / 6 Then
            ' In partial contact only a width xfp bears on the concrete. The stress block goes to
            ' the compressed edge and the tension arrow T to the bolt row on the opposite side.
            StartPointDrawY = StartY12 + Drawscale * tPlate
            If M33 = 0 Then
                If e33 > 0 Then
                    ' Positive e33 compresses the right end, so the block starts xfp in from the
                    ' right edge, and the tension is drawn at the left bolt row dxL from the left
                    ' edge.
                    StartPointDrawX = StartX12 + Drawscale * (bPlate - xfp)
                    DrawHorizontalStress(grp, e33, 0, Format(fp1, "#.00"), 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, Drawscale * xfp, 1, "Left", FormatH)
                    StartPointDrawY = StartY12 + InCrement + +Drawscale * tPlate
                    ' When yHoleCheckBox is checked, the tension arrow moves a further half of
                    ' dxLR inward, between the two bolt rows.
                    If yHoleCheckBox.Checked = False Then
                        StartPointDrawX = StartX12 + Drawscale * dxL
                    Else
                        StartPointDrawX = StartX12 + Drawscale * (dxL + dxLR / 2)
                    End If

                    DrawPointLoad123t(grp, e33, T, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, 1, FormatH)
                    StartPointDrawY = StartY + 5 * InCrement
                    StartPointDrawX = StartX + 31.15 * InCrement

                    txt = "نیروی کششی در انکربولتهای ردیف چپ صفحه ستون"
                    grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

                End If

                ' Negative e33 mirrors this: the block starts at the left edge and the tension
                ' sits dxR in from the right edge.
                If e33 < 0 Then
                    StartPointDrawX = StartX12

                    DrawHorizontalStress(grp, e33, Format(fp1, "#.00"), 0, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, Drawscale * xfp, 1, "Left", FormatH)
                    StartPointDrawY = StartY12 + InCrement + Drawscale * tPlate
                    StartPointDrawX = StartX12 + Drawscale * (bPlate - dxR)
                    If yHoleCheckBox.Checked = False Then
                        StartPointDrawX = StartX12 + Drawscale * (bPlate - dxR)
                    Else
                        StartPointDrawX = StartX12 + Drawscale * (bPlate - (dxR + dxLR / 2))
                    End If
                    DrawPointLoad123t(grp, e33, T, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, -1, FormatF)
                    StartPointDrawY = StartY + 5 * InCrement
                    StartPointDrawX = StartX + 31.15 * InCrement

                    txt = "نیروی کششی در انکربولتهای ردیف راست صفحه ستون"
                    grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

                End If

            End If

            ' The moment cases repeat the zero-moment placement by sign of M33. Here the positive
            ' case fills with Br, uses "Right" and FormatF, and the bolt caption always goes on
            ' row 5.
            If M33 > 0 Then

                StartPointDrawX = StartX12 + Drawscale * (bPlate - xfp)
                DrawHorizontalStress(grp, e33, 0, Format(fp1, "#.00"), 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * xfp, 1, "Right", FormatF)
                StartPointDrawY = StartY12 + InCrement + +Drawscale * tPlate
                If yHoleCheckBox.Checked = False Then
                    StartPointDrawX = StartX12 + Drawscale * dxL
                Else
                    StartPointDrawX = StartX12 + Drawscale * (dxL + dxLR / 2)
                End If
                DrawPointLoad123t(grp, e33, T, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, 1, FormatH)
                StartPointDrawY = StartY + 5 * InCrement
                StartPointDrawX = StartX + 31.15 * InCrement

                txt = "نیروی کششی در انکربولتهای ردیف چپ صفحه ستون"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

            End If
            If M33 < 0 Then
                StartPointDrawX = StartX12

                DrawHorizontalStress(grp, e33, Format(fp1, "#.00"), 0, 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * xfp, 1, "Left", FormatH)
                StartPointDrawY = StartY12 + InCrement + Drawscale * tPlate
                If yHoleCheckBox.Checked = False Then
                    StartPointDrawX = StartX12 + Drawscale * (bPlate - dxR)
                Else
                    StartPointDrawX = StartX12 + Drawscale * (bPlate - (dxR + dxLR / 2))
                End If
                DrawPointLoad123t(grp, e33, T, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, -1, FormatF)
                StartPointDrawY = StartY + 5 * InCrement
                StartPointDrawX = StartX + 31.15 * InCrement


                txt = "نیروی کششی در انکربولتهای ردیف راست صفحه ستون"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

            End If

            StartPointDrawX = StartX
            StartPointDrawY = StartY + InCrement

            ' These are the partial-contact formulas. x is the contact width solved from K1 to K3,
            ' which are printed on the next row together with the resulting xfp.
            txt = "e>B/6  then  K1=3(e-B/2)  ,  K2=6nAs(g+e)/H  ,  K3=-K2(B/2+g)  ,  x³+K1x²+K2x+k3=0"
            ' With P = 0 the cubic term drops out, so the quadratic form replaces the text.
            If P = 0 Then txt = "P=0  then  K1=3  ,  K2=6nAs/H  ,  K3=-K2(B/2+g)  ,  K1x²+K2x+k3=0"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawY = StartY + 2 * InCrement

            txt = "K1=" & Str(Format(K1, "#.00")) & " , K2=" & Str(Format(K2, "#.00")) & " , K3=" & Str(Format(K3, "#.00")) & " بنابراین x=" & Str(Format(xfp, "#")) & " mm"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 31.15 * InCrement
            txt = "پهنای مقطع تحت تنش تماسی"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

            StartPointDrawX = StartX
            StartPointDrawY = StartY + 3 * InCrement

            txt = "n=10  نسبت ضریب الاستیسیته فولاد به بتن  ,  As=" & Str(Format(As1, "#")) & " mm2  سطح فولاد درمحل کشش"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

            StartPointDrawY = StartY + 4 * InCrement

            ' The ratio is recomputed with the same thresholds as the full-contact branch, but no
            ' pass or fail icon is drawn here; only the caption brush changes.
            x = 100 * fp1 / Fp5
            If x < 100 Then
                StartPointDrawX = StartX
                txt = "∑Ma=0 , fp(max)=" & Str(Format(fp1, "#.00")) & " Kg/Cm2"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

                StartPointDrawX = StartX + 35.15 * InCrement
                If x < 70 Then
                    txt = "قابل قبول,ولی تنش بین بتن شالوده وصفحه ستون" & Format(x, "#.00") & "درصد تنش مجاز میباشد."
                    grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                End If
                If x >= 70 Then
                    txt = "قابل قبول , تنش بین بتن شالوده و صفحه ستون" & Format(x, "#.00") & "درصد تنش مجاز میباشد."
                    grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                End If
            Else
                StartPointDrawX = StartX

                txt = "∑Ma=0 , fp(max)=" & Str(Format(fp1, "#.00")) & " Kg/Cm2"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

                StartPointDrawX = StartX + 35.15 * InCrement

                txt = "قابل قبول نیست,تنش بین شالوده وصفحه ستون" & Format(x, "#.00") & "درصدتنش مجازمیباشد."
                grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            End If
            StartPointDrawX = StartX
            StartPointDrawY = StartY + 5 * InCrement

            ' T is printed to one decimal on row 5, the same row as the bolt-row caption drawn
            ' earlier.
            txt = "∑ Fy=0 , T=" & Str(Format(T, "#.0")) & " Kg"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        End If
    End Sub

End Class
