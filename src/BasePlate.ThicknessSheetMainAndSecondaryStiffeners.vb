' Draws, onto the graphics object passed in, a printed sheet for base plate thickness: four
' candidate thicknesses t1 to t4 for different plate regions, their governing maximum, and a
' pass/fail check of the plate provided. Apart from the Alpha1 and Alpha3 coefficients, nothing is
' calculated here. The ratios and thicknesses (ad13, t13, ab2, t2a, ad23, t23, d40, t40, tPl,
' tPlate) come from class fields, so whatever fills them must run before this routine. Each row is
' placed at StartY plus a whole multiple of InCrement. The formula and value go on the left, and a
' caption is drawn with FormatF at 21.15 increments. The SeismicEffect checkbox changes only the
' formula text and where the value starts.
Imports System.Math

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form


    Public Sub PrintBasePlateTicknesMainAndSeconderyStiffner(grp, StartX, StartY)

        ' Icons are taken again on every call: image 1 marks a passing check and image 0 a failing
        ' one. Only one of them is drawn, at the end.
        GoodImage = ImageList.Images.Item(1)
        BadImage = ImageList.Images.Item(0)
        StartPointDrawX = StartX
        ' Row 1 is at StartY + InCrement, and each later row adds one more InCrement. Row 9 is
        ' left blank, so there is a gap before the summary on row 10.
        StartPointDrawY = StartY + InCrement


        ' The two conditions cover each other's gaps, and a tie goes to c1. Only the label
        ' changes. The same ad13 value is printed whichever side is larger.
        If c1 >= c2 Then txt = "c1/a3=" & Str(Format(ad13, "0.000"))
        If c2 > c1 Then txt = "c2/a3=" & Str(Format(ad13, "0.000"))

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + 4 * InCrement
        ' Alpha3 is evaluated on the ratio just printed, so the coefficient shown always matches
        ' that ratio.
        txt = ",   α³=" & Str(Format(Alpha3(ad13), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + 21.15 * InCrement
        StartPointDrawY = StartY + InCrement
        txt = "- درناحیه چپ وراست ستون با يك لبه آزاد"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)


        StartPointDrawX = StartX
        StartPointDrawY = StartY + 2 * InCrement
        ' Both seismic branches print the same fields. The longer formula, with the 1.33 factor,
        ' pushes the comma to 12 increments and the value to 13. The non-seismic text puts them at
        ' 10 and 11 instead.
        If SeismicEffect.Checked = True Then
            txt = "t1=√(6α³fp×a3^²/(1.33×0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 13 * InCrement
        End If
        If SeismicEffect.Checked = False Then
            txt = "t1=√(6α³fp×a3^²/(0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 10 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 11 * InCrement
        End If
        StartPointDrawY = StartY + 2 * InCrement
        txt = "t1=" & Str(Format(t13, "0.000")) & " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + 3 * InCrement

        ' The label names the longer side over the shorter one, and a tie is labelled a/b. The
        ' printed ab2 value is the same field either way.
        If b <= a Then
            txt = "a/b=" & Str(Format(ab2, "0.000"))
        Else
            txt = "b/a=" & Str(Format(ab2, "0.000"))
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)


        StartPointDrawX = StartX + 4 * InCrement
        txt = ",   α¹=" & Str(Format(Alpha1(ab2), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 21.15 * InCrement
        txt = "- درناحیه زیرستون و درامتداد aوb"

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + 4 * InCrement

        If SeismicEffect.Checked = True Then
            ' The squared side in the formula is the shorter one: b when b <= a, otherwise a. This
            ' matches the ratio label chosen above.
            If b <= a Then
                txt = "t2=√(6α¹fp×b^²/(1.33×0.75Fy))"
            Else
                txt = "t2=√(6α¹fp×a^²/(1.33×0.75Fy))"
            End If
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 13 * InCrement
        End If
        If SeismicEffect.Checked = False Then
            If b <= a Then
                txt = "t2=√(6α¹fp×b^²/(0.75Fy))"
            Else
                txt = "t2=√(6α¹fp×a^²/(0.75Fy))"
            End If
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 10 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 11 * InCrement
        End If

        ' t2a, not a field named t2, supplies the printed t2 value.
        txt = "t2=" & Str(Format(t2a, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + 5 * InCrement

        ' As with c1 and c2, the larger of a1 and a2 names the ratio, and a tie goes to a1.
        If a1 >= a2 Then txt = "a1/d1=" & Str(Format(ad23, "0.000"))
        If a2 > a1 Then txt = "a2/d1=" & Str(Format(ad23, "0.000"))

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 4 * InCrement
        txt = ",   α³=" & Str(Format(Alpha3(ad23), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + 21.15 * InCrement
        txt = "- درناحیه بالا و پایین ستون با يك لبه آزاد"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 6 * InCrement

        If SeismicEffect.Checked = True Then
            txt = "t3=√(6α³fp×d1^²/(1.33×0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 13 * InCrement
        End If
        If SeismicEffect.Checked = False Then
            txt = "t3=√(6α³fp×d1^²/(0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 10 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 11 * InCrement
        End If

        txt = "t3=" & Str(Format(t23, "0.000")) & " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + 7 * InCrement

        ' The label shows Max of the larger a-offset and the larger c-offset. For example, with a1
        ' < a2 and c1 >= c2 it reads d=Max(a2,c1). The number itself is d40.
        If a1 >= a2 Then
            If c1 >= c2 Then
                txt = "d=Max(a1,c1)"
            Else
                txt = "d=Max(a1,c2)"
            End If
        Else
            If c1 >= c2 Then
                txt = "d=Max(a2,c1)"
            Else
                txt = "d=Max(a2,c2)"
            End If

        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 5 * InCrement
        txt = ","
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)


        StartPointDrawX = StartX + 6 * InCrement
        ' d is printed with a mm suffix, while every thickness on this sheet is printed in Cm.
        txt = "d=" & Str(Format(d40, "0.000")) & " mm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + 21.15 * InCrement
        txt = "- دربحرانی ترین ناحیه با دو لبه آزاد"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)


        StartPointDrawX = StartX
        StartPointDrawY = StartY + 8 * InCrement

        If SeismicEffect.Checked = True Then
            ' The t4 formula uses a factor of 3 and no alpha coefficient, unlike t1 to t3, which
            ' use 6 times alpha.
            txt = "t4=√(3fp×d^²/(1.33×0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 12 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 13 * InCrement
        End If
        If SeismicEffect.Checked = False Then
            txt = "t4=√(3fp×d^²/(0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 10 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 11 * InCrement
        End If

        txt = "t4=" & Str(Format(t40, "0.000")) & " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + 10 * InCrement
        ' Only tPl is printed here as the maximum; the four values above are not compared in this
        ' routine.
        txt = "t=max(t1,t2,t3,t4) ,   t=" & Str(Format(tPl, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 21.15 * InCrement
        txt = "- ضخامت لازم براي ورق پاي ستون "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        StartPointDrawX = StartX
        ' Moves to row 11 for the check line; the conclusion that follows goes on row 12.
        StartPointDrawY += InCrement
        ' tPlate is divided by 10 to match the Cm units of tPl. For example, tPlate = 20 gives
        ' 2.000 Cm, which passes against tPl = 1.8. If the two are equal, the check passes.
        If tPlate / 10 >= tPl Then
            txt = "ضخامت موجود  t=" & Str(Format(tPlate / 10, "0.000")) & " Cm  >  ضخامت لازم  t=" & Str(Format(tPl, "0.000")) & " Cm  o.k"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 19 * InCrement
            ' The pass icon is drawn at 19 increments, to the right of the comparison text on the
            ' same row.
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 21.15 * InCrement
            StartPointDrawY += InCrement
            ' This line prints tPlate itself, not tPlate / 10, so the value appears in the plate's
            ' own units.
            txt = "بنابراین ازورق به ضخامت" & Str(Format(tPlate, "0.000")) & "میلیمتراستفاده میکنیم"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
        Else
            ' The failing branch uses Brush04 for both the comparison and the conclusion, instead
            ' of Brush03 and Brush07, and draws the fail icon in the same position.
            txt = "ضخامت موجود  t=" & Str(Format(tPlate / 10, "0.000")) & " Cm  <  ضخامت لازم  t=" & Str(Format(tPl, "0.000")) & " Cm  n.g"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 19 * InCrement

            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 21.15 * InCrement
            StartPointDrawY += InCrement
            txt = "ضخامت ورق موجود کفایت نمی کند"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
        End If

    End Sub

End Class
