' Draws the bearing-stress sheet for axis 2 onto the supplied graphics surface, reading results
' already stored in the form's shared fields (fp1, fpmin, fpmax, xfp, K1, K2, K3, T, As1, Fp5)
' rather than computing them. One sub works in three zones: the 1-2 view at StartX12/StartY12, the
' 1-3 view at StartX13/StartY13, and a text block whose rows are StartY plus whole multiples of
' InCrement. The signs of M22, e22, V22 and V33 pick which arrows and text formats are drawn, and
' Abs(e22) against dPlate/6 picks one of two stress layouts. The shared cursor fields
' StartPointDrawX/StartPointDrawY and txt are overwritten before every drawing call, so each call
' depends only on the assignments just above it.
Imports System.Math

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parameters are untyped, so they arrive as Object and are combined late-bound with the
    ''' Double fields of the form.
    ''' </summary>
    Public Sub CalStressPointLoadAndMomentAxis2(ByVal grp, ByVal Drawscale, ByVal Br,
                                                ByVal StartX13, ByVal StartY13,
                                                ByVal StartX12, ByVal StartY12,
                                                ByVal StartX, ByVal StartY)
        '---------------------;CalStressPointLoadAndMomentAxis2-------------------
        GoodImage = ImageList.Images(1)
        BadImage = ImageList.Images(0)
        FontScale = 10

        ' The axial load arrow sits over the column in the 1-2 view, offset right by xColumn and
        ' raised by (HightColumn - tPlate) in drawing units; e.g. StartX12=100, Drawscale=2,
        ' xColumn=15 gives x=130.
        StartPointDrawX = StartX12 + (Drawscale * xColumn)
        StartPointDrawY = StartY12 - (Drawscale * (HightColumn - tPlate))

        ' With no moment the sign of e22 picks the text format, and otherwise the sign of M22
        ' does; when M22 and e22 are both zero no load arrow is drawn in this view.
        If M22 = 0 Then
            If e22 > 0 Then DrawPointLoad123c1(grp, grp, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatH)
            If e22 < 0 Then DrawPointLoad123c1(grp, grp, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
        End If
        If M22 > 0 Then DrawPointLoad123c1(grp, grp, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatH)
        If M22 < 0 Then DrawPointLoad123c1(grp, grp, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)

        'Call Left stress fp1 and  in "H" form
        StartPointDrawX = StartX12
        StartPointDrawY = StartY12 + (Drawscale * tPlate)
        ' In the 1-2 view the bearing stress is drawn as a uniform block of fp1 across the full
        ' plate width bPlate, with eccentricity passed as 0.
        DrawHorizontalStress(grp, 0, Format$(fp1, "#.00"), Format$(fp1, "#.00"), 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * bPlate, 1, "Left", FormatH)

        ' The shear arrow is anchored at the plate edge it pushes from: the left edge for positive
        ' V22, the right edge (bPlate further on) with direction 1 for negative V22; zero shear
        ' draws nothing.
        If V22 > 0 Then
            StartPointDrawX = StartX12
            DrawShearLoad(grp, grp, "V2", V22, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
        End If
        If V22 < 0 Then
            StartPointDrawX = StartX12 + (Drawscale * bPlate)
            DrawShearLoad(grp, grp, "V2", V22, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, 1, FormatF)
        End If

        ' The 1-3 view extends leftward from StartX13, so positions there are subtracted; the
        ' plate spans StartX13 - Drawscale*dPlate to StartX13.
        StartPointDrawX = StartX13 - (Drawscale * yColumn)
        StartPointDrawY = StartY13 - (Drawscale * (HightColumn - tPlate))

        If M22 = 0 Then
            If e22 > 0 Then DrawPointLoad123a1(grp, grp, e22, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatH)
            If e22 < 0 Then DrawPointLoad123a1(grp, grp, e22, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
        End If
        ' When a moment is present the d1 variant of the load drawing is used, otherwise the a1
        ' variant; both receive e22.
        If M22 > 0 Then DrawPointLoad123d1(grp, grp, e22, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatH)
        If M22 < 0 Then DrawPointLoad123d1(grp, grp, e22, P, Drawscale, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)

        ' The V3 shear mirrors V2: positive V33 is anchored at StartX13, negative at the opposite
        ' plate edge dPlate to the left, with the direction flag flipped.
        StartPointDrawY = StartY13 + (Drawscale * tPlate)
        If V33 > 0 Then
            StartPointDrawX = StartX13
            DrawShearLoad(grp, grp, "V3", V33, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, 1, FormatF)
        End If

        If V33 < 0 Then
            StartPointDrawX = StartX13 - (Drawscale * dPlate)
            DrawShearLoad(grp, grp, "V3", V33, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, FormatF)
        End If

        StartPointDrawX = StartX
        StartPointDrawY = StartY
        ' Header row at StartY: the load summary on the left and, at 31.15 InCrement to the right,
        ' a Persian caption drawn with FormatF.
        txt = "P=" + Format$(P, "0") + "  Kg  ,  M22=" + Format$(M22, "############") + "  Kg-cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (31.15 * InCrement)
        txt = "نیروی محوری ولنگرخمشی واردبرستون"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        ' Small-eccentricity case, where the whole plate bears; e.g. dPlate=30 gives a limit of 5,
        ' so e22=4 lands here while e22=-6 goes to the branch at the block below.
        If Abs(e22) <= dPlate / 6 Then
            StartPointDrawY = StartY13 + (Drawscale * tPlate)
            StartPointDrawX = StartX13 - (Drawscale * dPlate)
            ' The trapezoid spans the full dPlate with fpmin and fpmax as end values and e22
            ' passed so the drawing can orient it.
            DrawHorizontalStress(grp, e22, Format$(fpmin, "#.00"), Format$(fpmax, "#.00"), 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * dPlate, 1, "Left", FormatH)
            StartPointDrawX = StartX
            StartPointDrawY = StartY + InCrement
            txt = "e≤H/6  then     fp(max)=P(1+6e/H)/A1    ,    fp(min)=P(1-6e/H)/A1 "
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawY = StartY + (2 * InCrement)
            StartPointDrawX = StartX

            ' For negative eccentricity the printed labels are swapped, so the value shown as
            ' fp(max) is fpmin and vice versa.
            If e22 >= 0 Then
                txt = "fp(max)=" + Str(Format$(fpmax, "#.00")) + "  Kg/Cm2  ,  fp(min)=" + Str(Format$(fpmin, "#.00")) + "  Kg/Cm2"
            End If

            If e22 < 0 Then
                txt = "fp(max)=" + Str(Format$(fpmin, "#.00")) + "  Kg/Cm2  ,  fp(min)=" + Str(Format$(fpmax, "#.00")) + "  Kg/Cm2"
            End If

            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

            StartPointDrawY = StartY + (3 * InCrement)
            StartPointDrawX = StartX
            txt = "fp=fp(max)"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (29.15 * InCrement)
            txt = "بطور محافظه کارانه فرض میشود"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawY = StartY + (4 * InCrement)
            ' The acceptance check uses fp1 as a percentage of Fp5; e.g. fp1=56 and Fp5=80 give
            ' x=70, which passes (below 100) with the GoodImage tick and takes the x>=70 caption.
            x = 100 * fp1 / Fp5

            If x < 100 Then
                StartPointDrawX = StartX
                txt = "fp=" + Str(Format$(fp1, "#.00")) + "  Kg/Cm2  < Fp"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + (9 * InCrement)
                grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + (35.15 * InCrement)
                ' Below 70 percent a differently worded caption is drawn; both captions append x
                ' with two decimals.
                If x < 70 Then txt = "قابل قبول,ولی تنش بین بتن شالوده وصفحه ستون" + Format(x, "#.00") + "درصد تنش مجاز میباشد."
                If x < 70 Then grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                If x >= 70 Then txt = "قابل قبول , تنش بین بتن شالوده و صفحه ستون" + Format(x, "#.00") + "درصد تنش مجاز میباشد."
                If x >= 70 Then grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            Else
                StartPointDrawX = StartX
                txt = "fp=" + Str(Format$(fp1, "#.00")) + "  Kg/Cm2  > Fp"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + (9 * InCrement)
                grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + (35.15 * InCrement)
                txt = "قابل قبول نیست,تنش بین بتن شالوده وصفحه ستون" + Format$(x, "#.00") + "درصدتنش مجازمیباشد."
                grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            End If

        End If

        ' Large-eccentricity case, exclusive of the branch above: only a width xfp of the plate
        ' bears and the anchor bolts carry the tension T.
        If Abs(e22) > dPlate / 6 Then
            StartPointDrawY = StartY13 + (Drawscale * tPlate)
            If M22 = 0 Then
                ' With no moment, the side in contact follows the sign of e22, and the tension
                ' bolt row is drawn on the opposite side.
                If e22 > 0 Then
                    ' The compression block starts xfp left of StartX13 and runs to the plate edge
                    ' there, peaking at fp1.
                    StartPointDrawX = StartX13 - (Drawscale * xfp)
                    DrawHorizontalStress(grp, e22, 0, Format$(fp1, "#.00"), 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * xfp, 1, "Left", FormatH)
                    StartPointDrawY = StartY13 + (Drawscale * tPlate) + InCrement
                    ' When xHoleCheckBox is ticked the bolt arrow moves by half of dyTB; e.g.
                    ' dPlate=40, dyT=5, Drawscale=2 place it at StartX13-70 unticked.
                    If xHoleCheckBox.Checked = False Then
                        StartPointDrawX = StartX13 + (Drawscale * (dyT - dPlate))
                    Else
                        StartPointDrawX = StartX13 + (Drawscale * (dyT + (dyTB / 2) - dPlate))
                    End If
                    ' The tension arrow is drawn one InCrement below the plate underside; the last
                    ' direction flag is 1 here and -1 for the opposite bolt row.
                    DrawPointLoad123t(grp, e22, T, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, 1, FormatH)
                    ' The bolt caption shares text row 5 with the T value drawn at the left at the
                    ' end of this branch.
                    StartPointDrawY = StartY + (5 * InCrement)
                    StartPointDrawX = StartX + (31.15 * InCrement)
                    txt = "نیروی کششی در انکربولتهای ردیف بالای صفحه ستون"
                    grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
                End If

                ' Negative e22 puts the compression block at the far-left plate edge with fp1 at
                ' that end and 0 toward the column, and the bolt row at dyB from StartX13.
                If e22 < 0 Then
                    StartPointDrawX = StartX13 - (Drawscale * dPlate)
                    DrawHorizontalStress(grp, e22, Format$(fp1, "#.00"), 0, 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * xfp, 1, "Left", FormatH)
                    StartPointDrawY = StartY13 + (Drawscale * tPlate) + InCrement
                    StartPointDrawX = StartX13 - (Drawscale * dyB)
                    If xHoleCheckBox.Checked = False Then
                        StartPointDrawX = StartX13 - (Drawscale * dyB)
                    Else
                        StartPointDrawX = StartX13 - (Drawscale * (dyB + (dyTB / 2)))
                    End If
                    DrawPointLoad123t(grp, e22, T, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, -1, FormatF)
                    StartPointDrawY = StartY + (5 * InCrement)
                    StartPointDrawX = StartX + (31.15 * InCrement)
                    txt = "نیروی کششی درانکربولتهای ردیف پایین صفحه ستون"
                    grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
                End If

            End If

            ' A positive moment repeats the positive-e22 layout except the stress block is
            ' labelled on the "Right" side with FormatF.
            If M22 > 0 Then
                StartPointDrawX = StartX13 - (Drawscale * xfp)
                DrawHorizontalStress(grp, e22, 0, Format$(fp1, "#.00"), 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * xfp, 1, "Right", FormatF)
                StartPointDrawY = StartY13 + (Drawscale * tPlate) + InCrement
                If xHoleCheckBox.Checked = False Then
                    StartPointDrawX = StartX13 + (Drawscale * (dyT - dPlate))
                Else
                    StartPointDrawX = StartX13 + (Drawscale * (dyT + (dyTB / 2) - dPlate))
                End If
                DrawPointLoad123t(grp, e22, T, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, 1, FormatH)
                StartPointDrawY = StartY + (5 * InCrement)
                StartPointDrawX = StartX + (31.15 * InCrement)
                txt = "نیروی کششی در انکربولتهای ردیف بالای صفحه ستون"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
            End If

            ' A negative moment repeats the negative-e22 layout for stress block and bottom bolt
            ' row.
            If M22 < 0 Then
                StartPointDrawX = StartX13 - (Drawscale * dPlate)
                DrawHorizontalStress(grp, e22, Format$(fp1, "#.00"), 0, 1, Pen04, FontScale, Br, StartPointDrawX, StartPointDrawY, Drawscale * xfp, 1, "Left", FormatH)
                StartPointDrawY = StartY13 + (Drawscale * tPlate) + InCrement
                If xHoleCheckBox.Checked = False Then
                    StartPointDrawX = StartX13 - (Drawscale * dyB)
                Else
                    StartPointDrawX = StartX13 - (Drawscale * (dyB + (dyTB / 2)))
                End If
                DrawPointLoad123t(grp, e22, T, 1, Pen04, FontScale, Brush07, StartPointDrawX, StartPointDrawY, -1, -1, FormatF)
                StartPointDrawY = StartY + (5 * InCrement)
                StartPointDrawX = StartX + (31.15 * InCrement)
                txt = "نیروی کششی درانکربولتهای ردیف پایین صفحه ستون"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
            End If

            StartPointDrawX = StartX
            StartPointDrawY = StartY + InCrement
            ' Row 1 shows the cubic used to find the contact width; when P is zero the text
            ' switches to the reduced quadratic form.
            txt = "e>H/6  then  K1=3(e-H/2)  ,  K2=6nAs(g+e)/B  ,  K3=-K2(H/2+g)  ,  x³+K1x²+K2x+k3=0"
            If P = 0 Then txt = "P=0  then  K1=3  ,  K2=6nAs/B  ,  K3=-K2(H/2+g)  ,  K1x²+K2x+k3=0"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawY = StartY + (2 * InCrement)
            ' Row 2 prints the stored K1, K2, K3 and the resulting xfp rounded to a whole number.
            txt = "K1=" + Str(Format$(K1, "#.00")) + " , K2=" + Str(Format$(K2, "#.00")) + " , K3=" + Str(Format$(K3, "#.00")) + " بنابراین x=" + Str(Format$(xfp, "#")) + " mm"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (31.15 * InCrement)
            txt = "پهنای مقطع تحت تنش تماسی"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawX = StartX
            StartPointDrawY = StartY + (3 * InCrement)
            ' Row 3 lists n=10 and the tension steel area As1, rounded to whole units.
            txt = "n=10  نسبت ضریب الاستیسیته فولاد به بتن  ,  As=" + Str(Format$(As1, "#")) + " mm2  سطح فولاد درمحل کشش"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawY = StartY + (4 * InCrement)
            ' Same percentage test as the small-eccentricity branch, but no tick or cross image is
            ' drawn here, only the text colour changes.
            x = 100 * fp1 / Fp5

            If x < 100 Then
                StartPointDrawX = StartX
                txt = "∑Ma=0 , fp(max)=" + Str(Format$(fp1, "#.00")) + " Kg/Cm2"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + (35.15 * InCrement)
                If x < 70 Then txt = "قابل قبول,ولی تنش بین شالوده وصفحه ستون" + Format(x, "#.00") + "درصد تنش مجاز میباشد."
                If x < 70 Then grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                If x >= 70 Then txt = "قابل قبول,تنش بین شالوده وصفحه ستون" + Format(x, "#.00") + "درصد تنش مجاز میباشد."
                If x >= 70 Then grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            Else
                StartPointDrawX = StartX
                txt = "∑Ma=0 , fp(max)=" + Str(Format$(fp1, "#.00")) + " Kg/Cm2"
                grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
                StartPointDrawX = StartX + (35.15 * InCrement)
                txt = "قابل قبول نیست,تنش بین شالوده وصفحه ستون" + Format$(x, "#.00") + "درصدتنش مجازمیباشد."
                grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
            End If
            StartPointDrawX = StartX
            StartPointDrawY = StartY + (5 * InCrement)
            ' Row 5 on the left gives the anchor tension T from vertical equilibrium, with one
            ' decimal.
            txt = "∑ Fy=0 , T=" + Str(Format$(T, "#.0")) + " Kg"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        End If
    End Sub

End Class
