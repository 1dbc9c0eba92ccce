' Renders onto the supplied graphics surface a worked base-plate thickness calculation for the
' case with stiffeners on the left and right of the column. It reads only values already held on
' the form, such as ratios, alpha coefficients, t13, t2a, t23, tPl and tPlate, and does no
' arithmetic beyond formatting and a final comparison. Each step is written on its own row at
' StartY plus a multiple of InCrement. A Persian caption is drawn right-aligned with FormatF at
' 21.15 increments. It ends by comparing the required thickness with the thickness supplied and
' drawing a pass or fail result.
Imports System.Math
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' grp and the start coordinates are untyped, so grp must expose DrawString and DrawImage. Rows
    ''' are placed from StartY, starting one increment down, so the caller reserves the row at
    ''' StartY.
    ''' </summary>
    Public Sub PrintBasePlateTicknesEndLeftAndRightStiffner(ByVal grp, ByVal StartX, ByVal StartY)
        ' Image slot 1 is used as the pass icon and slot 0 as the fail icon in the final check.
        GoodImage = ImageList.Images(1)
        BadImage = ImageList.Images(0)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + (1 * InCrement)

        'گام اول
        If t13a >= t13b Then
            ' The label puts the longer length over the shorter, so the printed ratio reads as at
            ' least one. For example, c1=12 and a3=8 give the label "c1/a3".
            If c1 >= a3 Then
                txt = "c1/a3=" & Str(Format(ab1a, "0.000"))
            Else
                txt = "a3/c1=" & Str(Format(ab1a, "0.000"))
            End If
        Else
            If c2 >= a3 Then
                txt = "c2/a3=" & Str(Format(ab1b, "0.000"))
            Else
                txt = "a3/c2=" & Str(Format(ab1b, "0.000"))
            End If
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        ' The alpha value uses the same t13a/t13b branch as the ratio, so the two always describe
        ' the same side.
        StartPointDrawX = StartX + (4 * InCrement)
        If t13a >= t13b Then
            txt = ",   α¹=" & Str(Format(Alpha1(ab1a), "0.000"))
        Else
            txt = ",   α¹=" & Str(Format(Alpha1(ab1b), "0.000"))
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)


        StartPointDrawX = StartX + (21.15 * InCrement)
        txt = "- درناحیه چپ و راست ستون بدون لبه آزاد"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + (2 * InCrement)



        'گام دوم
        If SeismicEffect.Checked = True Then
            If t13a >= t13b Then
                ' The formula squares the shorter of the two lengths. When c1 >= a3 it shows a3²,
                ' otherwise c1², which is the reverse of the ratio label above.
                If c1 >= a3 Then
                    txt = "t1=√(6α¹fp×a3^²/(1.33×0.75Fy))"
                Else
                    txt = "t1=√(6α¹fp×c1^²/(1.33×0.75Fy))"
                End If
            Else
                If c2 >= a3 Then
                    txt = "t1=√(6α¹fp×a3^²/(1.33×0.75Fy))"
                Else
                    txt = "t1=√(6α¹fp×c2^²/(1.33×0.75Fy))"
                End If
            End If


            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (12 * InCrement)
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (13 * InCrement)
        End If
        If SeismicEffect.Checked = False Then
            If t13a >= t13b Then
                If c1 >= a3 Then
                    txt = "t1=√(6α¹fp×a3^²/(0.75Fy))"
                Else
                    txt = "t1=√(6α¹fp×c1^²/(0.75Fy))"
                End If
            Else
                If c2 >= a3 Then
                    txt = "t1=√(6α¹fp×a3^²/(0.75Fy))"
                Else
                    txt = "t1=√(6α¹fp×c2^²/(0.75Fy))"
                End If
            End If


            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (10 * InCrement)
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (11 * InCrement)
        End If

        ' StartPointDrawX was left by whichever seismic block ran, so the numeric t1 follows the
        ' formula text. The value shown is t13, the governing result, not t13a or t13b.
        txt = "t1=" & Str(Format(t13, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX
        StartPointDrawY = StartY + (3 * InCrement)

        'گام سوم

        If b <= a Then
            txt = "a/b=" & Str(Format(ab2, "0.000"))
        Else
            txt = "b/a=" & Str(Format(ab2, "0.000"))
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + (4 * InCrement)
        txt = ",   α¹=" & Str(Format(Alpha1(ab2), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + (21.15 * InCrement)
        txt = "- درناحیه زیرستون و درامتداد aوb"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX
        StartPointDrawY = StartY + (4 * InCrement)
        'گام چهارم

        If SeismicEffect.Checked = True Then
            ' The squared term is the shorter of a and b, so a tie squares b.
            If b <= a Then
                txt = "t2=√(6α¹fp×b^²/(1.33×0.75Fy))"
            Else
                txt = "t2=√(6α¹fp×a^²/(1.33×0.75Fy))"
            End If


            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (12 * InCrement)
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (13 * InCrement)
        End If
        If SeismicEffect.Checked = False Then
            If b <= a Then
                txt = "t2=√(6α¹fp×b^²/(0.75Fy))"
            Else
                txt = "t2=√(6α¹fp×a^²/(0.75Fy))"
            End If


            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (10 * InCrement)
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (11 * InCrement)
        End If

        ' The printed t2 is t2a, which is computed elsewhere; this method only displays it.
        txt = "t2=" & Str(Format(t2a, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX
        StartPointDrawY = StartY + (5 * InCrement)

        'گام پنجبم

        txt = "a=max(a1,a2)"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (6 * InCrement)

        txt = ","
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (7 * InCrement)

        ' aMax is shown as the result of max(a1,a2), and d uses dMin in the same way; both are
        ' precomputed.
        txt = "a=" & Str(Format(aMax, "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + (21.15 * InCrement)
        txt = "- درناحیه بالا و پایین ستون با يك لبه آزاد"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + (6 * InCrement)
        'گام ششم

        txt = "d=min(c1,d1,c2)"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + (6 * InCrement)
        txt = ","
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + (7 * InCrement)
        txt = "d=" & Str(Format(dMin, "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + (7 * InCrement)

        'گام هفتم

        txt = "a/d=" & Str(Format(ad23, "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + (4 * InCrement)
        txt = ",   α³=" & Str(Format(Alpha3(ad23), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + (8 * InCrement)

        ' The formula label is picked by exact equality of dMin with c1, d1 and c2. The checks run
        ' in order with no Else, so on a tie the later match wins. For example, if c1 and c2 both
        ' equal dMin, the c2 formula is shown.
        If SeismicEffect.Checked = True Then
            If dMin = c1 Then txt = "t3=√(6α³fp×c1^²/(1.33×0.75Fy))"
            If dMin = d1 Then txt = "t3=√(6α³fp×d1^²/(1.33×0.75Fy))"
            If dMin = c2 Then txt = "t3=√(6α³fp×c2^²/(1.33×0.75Fy))"


            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (12 * InCrement)
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (13 * InCrement)
        End If
        ' The non-seismic variant omits the 1.33 factor and uses the narrower 10/11 increment
        ' layout.
        If SeismicEffect.Checked = False Then
            If dMin = c1 Then txt = "t3=√(6α³fp×c1^²/(0.75Fy))"
            If dMin = d1 Then txt = "t3=√(6α³fp×d1^²/(0.75Fy))"
            If dMin = c2 Then txt = "t3=√(6α³fp×c2^²/(0.75Fy))"

            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (10 * InCrement)
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + (11 * InCrement)
        End If
        txt = "t3=" & Str(Format(t23, "0.000")) & " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX
        ' The jump to row 10 leaves row 9 blank, separating the three partial thicknesses from the
        ' governing one.
        StartPointDrawY = StartY + (10 * InCrement)

        'گام هشتم

        txt = "t=max(t1,t2,t3) ,   t=" & Str(Format(tPl, "0.000")) & " Cm "

        ' The governing thickness tPl is displayed with its max(t1,t2,t3) label, but this method
        ' does not recompute it.
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (21.15 * InCrement)
        txt = "- ضخامت لازم براي ورق صفحه ستون "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        StartPointDrawX = StartX

        ' The check row is placed relative to the current Y rather than StartY, so it always
        ' follows the step-8 row directly.
        StartPointDrawY = StartPointDrawY + InCrement

        ' tPlate is divided by 10 to compare a millimetre plate thickness with the centimetre
        ' requirement. For example, tPlate=20 gives 2.000 cm, which passes when tPl=1.850.
        ' Equality counts as a pass, although the text still prints ">".
        If tPlate / 10 >= tPl Then
            txt = "ضخامت موجود  t=" & Str(Format(tPlate / 10, "0.000")) & " Cm  >  ضخامت لازم  t=" & Str(Format(tPl, "0.000")) & " Cm  o.k"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (19 * InCrement)
            ' The status icon is drawn at 19 increments on the comparison row, and the conclusion
            ' then moves down one more row.
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (21.15 * InCrement)
            StartPointDrawY = StartPointDrawY + (InCrement)
            ' The conclusion quotes tPlate in millimetres, not the centimetre value used in the
            ' comparison.
            txt = "بنابراین ازورق به ضخامت" & Str(Format(tPlate, "0.000")) & "میلیمتراستفاده میکنیم"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
        Else
            ' On failure the row is drawn with Brush04 instead of Brush03, and the conclusion uses
            ' Brush04 as well, so the whole failing result shares one brush.
            txt = "ضخامت موجود  t=" & Str(Format(tPlate / 10, "0.000")) & " Cm  <  ضخامت لازم  t=" & Str(Format(tPl, "0.000")) & " Cm  n.g"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (19 * InCrement)
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (21.15 * InCrement)
            StartPointDrawY = StartPointDrawY + (InCrement)
            txt = "ضخامت ورق موجود کفایت نمی کند"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
        End If
    End Sub

End Class
