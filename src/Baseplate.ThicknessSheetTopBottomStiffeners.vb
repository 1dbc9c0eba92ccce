' Draws the worked base-plate thickness check for a plate with top and bottom stiffeners onto the
' graphics surface `grp`, at rows spaced by `InCrement` below `StartY`. It prints three cases, t1,
' t2 and t3, each as a ratio line with its α coefficient and then a formula line with its value.
' It then prints the governing thickness `tPl` and compares it with the supplied `tPlate`. The
' thickness values (`t13`, `t2a`, `t23`, `tPl`), the ratios and the selected indexes are read from
' shared form fields, so they must be calculated before this is called. The shared
' `StartPointDrawX`/`StartPointDrawY` cursor and `txt` are overwritten throughout.
Imports System.Math

Partial Public Class BasePlate
    Inherits Form

    Public Sub PrintBasePlateTicknesEndTopAndBottomStiffner(ByVal grp, ByVal StartX, ByVal StartY)
        ' The two status icons are taken by position from `ImageList`: index 1 is the pass mark
        ' and index 0 is the fail mark.
        GoodImage = ImageList.Images(1)
        BadImage = ImageList.Images(0)
        StartPointDrawX = StartX
        StartPointDrawY = StartY + InCrement
        ' The edge ratio label and value come from the arrays at `tIndex`, and `Alpha3` is
        ' evaluated on the same `ad(tIndex)`. The `aj` entry at that index is also used as the
        ' span name in the t1 formula below, so the ratio and formula lines stay consistent.
        txt = cj(tIndex) + "/" + aj(tIndex) + "=" + Str(Format(ad(tIndex), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (4 * InCrement) : txt = ",   α³=" + Str(Format(Alpha3(ad(tIndex)), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (21.15 * InCrement) : StartPointDrawY = StartY + InCrement
        txt = "- درناحیه چپ وراست ستون بایک لبه آزاد "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX : StartPointDrawY = StartY + (2 * InCrement)
        ' The two `If` blocks test opposite states of `SeismicEffect`, so exactly one formula is
        ' drawn. The seismic version carries the extra `1.33×` term and is longer, so its comma
        ' and value start 2 increments further right (12/13 instead of 10/11).
        If SeismicEffect.Checked = True Then
            txt = "t1=√(6α³fp×" + aj(tIndex) + "^²/(1.33×0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (12 * InCrement) : txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (13 * InCrement)
        End If
        If SeismicEffect.Checked = False Then
            txt = "t1=√(6α³fp×" + aj(tIndex) + "^²/(0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (10 * InCrement) : txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (11 * InCrement)
        End If
        ' The value is drawn at whichever X the chosen formula branch left behind.
        StartPointDrawY = StartY + (2 * InCrement) : txt = "t1=" + Str(Format(t13, "0.000")) + " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX : StartPointDrawY = StartY + (3 * InCrement)
        ' The same `b <= a` test picks both the printed ratio name and the span in the t2 formula.
        ' For example, with a=40 and b=30 it prints "a/b" and uses b² in the formula. `ab2` itself
        ' is calculated elsewhere and is only displayed here.
        If b <= a Then
            txt = "a/b=" + Str(Format(ab2, "0.000"))
        Else
            txt = "b/a=" + Str(Format(ab2, "0.000"))
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (4 * InCrement) : txt = ",   α¹=" + Str(Format(Alpha1(ab2), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (21.15 * InCrement)
        txt = "- درناحیه زیرستون و درامتداد aوb"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX : StartPointDrawY = StartY + (4 * InCrement)
        If SeismicEffect.Checked = True Then
            If b <= a Then
                txt = "t2=√(6α¹fp×b^²/(1.33×0.75Fy))"
            Else
                txt = "t2=√(6α¹fp×a^²/(1.33×0.75Fy))"
            End If
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (12 * InCrement) : txt = ","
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
            StartPointDrawX = StartX + (10 * InCrement) : txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (11 * InCrement)
        End If
        txt = "t2=" + Str(Format(t2a, "0.000")) + " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX : StartPointDrawY = StartY + (5 * InCrement)
        ' The t3 row uses the second index `tIndex1`. `txt1` supplies the ratio prefix, `[add]`
        ' supplies the ratio fed to `Alpha1`, and `txt2` supplies the span name in the formula.
        txt = txt1(tIndex1) + Str(Format([add](tIndex1), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (4 * InCrement) : txt = ",   α¹=" + Str(Format(Alpha1([add](tIndex1)), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (21.15 * InCrement) : txt = "- درناحیه بالا و پایین ستون بدون لبه آزاد"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX : StartPointDrawY = StartY + (6 * InCrement)
        If SeismicEffect.Checked = True Then
            txt = "t3=√(6α¹fp×" + txt2(tIndex1) + "^²/(1.33×0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (12 * InCrement) : txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (13 * InCrement)
        End If
        If SeismicEffect.Checked = False Then
            txt = "t3=√(6α¹fp×" + txt2(tIndex1) + "^²/(0.75Fy))"
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (10 * InCrement) : txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (11 * InCrement)
        End If
        txt = "t3=" + Str(Format(t23, "0.000")) + " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        ' Row 7 is skipped on purpose, which leaves a blank line before the governing result.
        ' `tPl` is shown as the maximum of the three cases but is not computed here.
        StartPointDrawX = StartX : StartPointDrawY = StartY + (8 * InCrement)
        txt = "t=max(t1,t2,t3) ,   t=" + Str(Format(tPl, "0.000")) + " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (21.15 * InCrement) : txt = "- ضخامت لازم براي ورق صفحه ستون "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        ' Rows now advance from the current Y, so the comparison lands on row 9 and the conclusion
        ' line on row 10.
        StartPointDrawX = StartX : StartPointDrawY = StartPointDrawY + InCrement
        ' `tPlate` is converted to centimetres by dividing by 10 before it is compared with `tPl`.
        ' A plate exactly equal to the required thickness passes. For example, `tPlate`=20 gives
        ' 2.000 Cm, which passes against `tPl`=1.850.
        If (tPlate / 10) >= tPl Then
            txt = "ضخامت موجود  t=" + Str(Format(tPlate / 10, "0.000")) + " Cm  >  ضخامت لازم  t=" + Str(Format(tPl, "0.000")) + " Cm  o.k"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (19 * InCrement)
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (21.15 * InCrement) : StartPointDrawY = StartPointDrawY + InCrement
            ' The conclusion reports `tPlate` without the division, while the comparison line
            ' above shows the centimetre value.
            txt = "بنابراین ازورق به ضخامت" + Str(Format(tPlate, "0.000")) + "میلیمتراستفاده میکنیم"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
        Else
            ' In the failing case the comparison text and conclusion are drawn with `Brush04`
            ' instead of `Brush03`/`Brush07`, and the fail icon is drawn at the same 19-increment
            ' offset as the pass icon.
            txt = "ضخامت موجود  t=" + Str(Format(tPlate / 10, "0.000")) + " Cm  <  ضخامت لازم  t=" + Str(Format(tPl, "0.000")) + " Cm  n.g"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (19 * InCrement)
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + (21.15 * InCrement) : StartPointDrawY = StartPointDrawY + InCrement
            txt = "ضخامت ورق موجود کفایت نمی کند"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
        End If
    End Sub
End Class
