' Draws one report block about base plate thickness onto a graphics surface, covering three plate
' regions: left/right of the column, under the column, and the top/bottom panels. For each region
' it prints the side ratio, α¹ from Alpha1, the thickness formula and the computed thickness. It
' then prints the governing thickness tPl and compares it with the supplied plate tPlate. The
' method only reads result fields (t13a, t13b, ab1a, ab1b, t13, ab2, t2a, ad, t23, tPl), so they
' must hold current values before it is called. It writes the shared drawing fields
' StartPointDrawX, StartPointDrawY, txt, GoodImage and BadImage, and places each row at StartY
' plus a multiple of InCrement.
Imports System.Drawing.Drawing2D

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' grp, StartX and StartY are typed Object, so DrawString, DrawImage and the coordinate
    ''' arithmetic are resolved at run time rather than checked at compile time.
    ''' </summary>
    Public Sub PrintBasePlateTicknesEndLeftAndRightAndTopAndBottomStiffner(ByVal grp As Object, ByVal StartX As Object, ByVal StartY As Object)
        ' Image index 1 marks a pass and index 0 a fail, so ImageList must hold at least two
        ' images.
        GoodImage = ImageList.Images(1)
        BadImage = ImageList.Images(0)


        StartPointDrawX = StartX
        ' Row one sits a full InCrement below StartY, leaving the StartY line itself empty.
        StartPointDrawY = StartY + 1.0F * InCrement

        ' The region with the larger of t13a and t13b is reported; a tie goes to the c1 side. The
        ' label puts the longer side first, e.g. c1=30, a3=20 gives "c1/a3=".
        If t13a >= t13b Then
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
        ' Str gives a non-negative value a leading space, which separates it from the "=".
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        ' α¹ goes on the same row, 4 increments right, using the ratio of the same region chosen
        ' above.
        StartPointDrawX = StartX + 4 * InCrement
        If t13a >= t13b Then
            txt = ",   α¹=" & Str(Format(Alpha1(ab1a), "0.000"))
        Else
            txt = ",   α¹=" & Str(Format(Alpha1(ab1b), "0.000"))
        End If

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        ' Captions sit at 21.15 increments and are drawn with FormatF, unlike the numeric text.
        StartPointDrawX = StartX + 21.15 * InCrement
        txt = "- درناحیه چپ و راست ستون بدون لبه آزاد"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 2.0F * InCrement
        ' Exactly one of the two seismic blocks runs. The seismic formula carries the extra 1.33
        ' factor and is longer, so its comma and value move to 12 and 13 increments instead of 10
        ' and 11.
        If SeismicEffect.Checked = True Then
            ' The formula squares the shorter side, e.g. c1=30, a3=20 prints a3^².
            If t13a >= t13b Then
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
            StartPointDrawX = StartX + 12 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 13 * InCrement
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
            StartPointDrawX = StartX + 10 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            ' StartPointDrawX is left here so the value below lands just after the comma.
            StartPointDrawX = StartX + 11 * InCrement
        End If


        ' The value printed is t13, not t13a or t13b; the branch above only chose the labels.
        txt = "t1=" & Str(Format(t13, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + 3.0F * InCrement

        ' This is the region under the column. With a=40 and b=30 the label is "a/b", and t2
        ' squares b, the shorter side.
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
        StartPointDrawY = StartY + 4.0F * InCrement
        If SeismicEffect.Checked = True Then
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
        txt = "t2=" & Str(Format(t2a, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + 5.0F * InCrement

        ' The top/bottom panel is read from parallel arrays at tIndex: aa and cc are compared, aj
        ' and cj supply side names spliced into the text, and ad supplies the ratio. tIndex must
        ' be valid for all five arrays.
        If aa(tIndex) <= cc(tIndex) Then
            txt = cj(tIndex) & "/" & aj(tIndex) & "=" & Str(Format(ad(tIndex), "0.000"))
        Else
            txt = aj(tIndex) & "/" & cj(tIndex) & "=" & Str(Format(ad(tIndex), "0.000"))
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 4 * InCrement
        txt = ",   α¹=" & Str(Format(Alpha1(ad(tIndex)), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + 21.15 * InCrement
        txt = "- درناحیه بالا و پایین صفحه ستون بدون لبه آزاد"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 6.0F * InCrement
        If SeismicEffect.Checked = True Then
            ' As in the other regions, the shorter side is squared: aa<=cc prints aj^².
            If aa(tIndex) <= cc(tIndex) Then
                txt = "t3=√(6α¹fp×" & aj(tIndex) & "^²/(1.33×0.75Fy))"
            Else
                txt = "t3=√(6α¹fp×" & cj(tIndex) & "^²/(1.33×0.75Fy))"
            End If
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 12 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 13 * InCrement
        End If
        If SeismicEffect.Checked = False Then
            If aa(tIndex) <= cc(tIndex) Then
                txt = "t3=√(6α¹fp×" & aj(tIndex) & "^²/(0.75Fy))"
            Else
                txt = "t3=√(6α¹fp×" & cj(tIndex) & "^²/(0.75Fy))"
            End If
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 10 * InCrement
            txt = ","
            grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 11 * InCrement
        End If
        txt = "t3=" & Str(Format(t23, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX
        ' The jump from row 6 to row 8 leaves a blank row before the summary.
        StartPointDrawY = StartY + 8.0F * InCrement

        ' tPl is shown as the maximum of the three thicknesses; it is read here, not computed from
        ' t13, t2a and t23.
        txt = "t=max(t1,t2,t3) ,   t=" & Str(Format(tPl, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 21.15 * InCrement
        txt = "- ضخامت لازم براي ورق صفحه ستون "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX
        StartPointDrawY = StartPointDrawY + InCrement
        ' tPlate is in millimetres and is divided by 10 to compare in cm with tPl. Equality
        ' passes, e.g. tPlate=25 gives 2.5 ≥ tPl=2.4, which is o.k.
        If tPlate / 10.0F >= tPl Then
            txt = "ضخامت موجود  t=" & Str(Format(tPlate / 10.0F, "0.000")) & " Cm  >  ضخامت لازم  t=" & Str(Format(tPl, "0.000")) & " Cm  o.k"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)


            StartPointDrawX = StartX + 19 * InCrement
            ' The pass icon sits at 19 increments on the status row, and the recommendation goes
            ' one row lower. StartPointDrawY is left on that last row.
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 21.15 * InCrement
            StartPointDrawY = StartPointDrawY + InCrement
            ' The undivided tPlate is printed here because this sentence states the size in
            ' millimetres.
            txt = "بنابراین ازورق به ضخامت" & Str(Format(tPlate, "0.000")) & "میلیمتراستفاده میکنیم"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)

        Else
            ' The fail branch draws both the status row and its caption with Brush04, where the
            ' pass branch uses Brush03 and Brush07.
            txt = "ضخامت موجود  t=" & Str(Format(tPlate / 10.0F, "0.000")) & " Cm  <  ضخامت لازم  t=" & Str(Format(tPl, "0.000")) & " Cm  n.g"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 19 * InCrement
            grp.DrawImage(BadImage, StartPointDrawX, StartPointDrawY)
            StartPointDrawX = StartX + 21.15 * InCrement
            StartPointDrawY = StartPointDrawY + InCrement
            txt = "ضخامت ورق موجود کفایت نمی کند"
            grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
        End If

    End Sub


End Class
