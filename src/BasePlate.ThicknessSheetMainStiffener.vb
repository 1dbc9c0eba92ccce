' Draws the base-plate thickness calculation sheet for the main-stiffener case onto the supplied
' Graphics object. It first has CalDimension02 draw the dimensioned figure at the
' StartX23/StartY23 origin, then writes formula rows at StartX/StartY, one InCrement per row, with
' the formula on the left, the value in the middle and a caption at column 21.15 drawn with
' FormatF. Every value shown (c, t11, ab2, t2a, t2b, ad23, t23, tPl, tPlate) is read from shared
' class fields, so they must already hold current results before this runs. The sheet ends by
' comparing the available plate thickness against the required one and marking the result with an
' image.
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    Public Sub PrintBasePlateTicknesWithMainStiffner(ByVal grp, ByVal Drawscale, ByVal StartX23, ByVal StartY23, ByVal StartX, ByVal StartY)

        ' Index 1 of the ImageList is used as the pass mark and index 0 as the fail mark, so
        ' reordering the list swaps the marks.
        GoodImage = ImageList.Images.Item(1)
        BadImage = ImageList.Images.Item(0)

        ' FontScale is set before the CalDimension02 call because it is passed in as that call's
        ' text scale.
        FontScale = 10

        StartPointDrawX = StartX23
        StartPointDrawY = StartY23

        ' StartPointDrawX/Y are shared fields used as a drawing cursor, so they are reset to the
        ' StartX/StartY origin right after this call.
        CalDimension02(grp, StartPointDrawX, StartPointDrawY, Drawscale, FontScale)

        StartPointDrawX = StartX
        ' Rows sit at StartY plus a whole number of InCrement steps, beginning one step down; row
        ' 8 is left empty as a gap before the totals.
        StartPointDrawY = StartY + InCrement

        '------------Formula Heading-------------------------------
        txt = "c=max(c1,c2)"

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 5 * InCrement

        txt = ","
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 6 * InCrement

        ' The value is formatted to three decimals, so c = 2.5 prints as "c= 2.500 Cm" with the
        ' Str spacing.
        txt = "c=" & Str(Format(c, "0.000")) & " Cm"

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)


        StartPointDrawX = StartX + 21.15 * InCrement

        txt = "- درناحیه کنسول چپ وراست"

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        '-------------------------------------------
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 2 * InCrement

        ' The two Ifs together cover both checkbox states; the seismic form shows the 1.33
        ' increase on the allowable stress. Only the displayed formula changes, and t11 is printed
        ' as stored.
        If SeismicEffect.Checked Then
            txt = "t1=√(3fp×c^²/(1.33×0.75Fy))"
        End If
        If Not SeismicEffect.Checked Then
            txt = "t1=√(3fp×c^²/(0.75Fy))"
        End If

        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 12 * InCrement

        txt = ","
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 13 * InCrement

        txt = "t1=" & Str(Format(t11, "0.000")) & " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        '----------------------------------------------
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 3 * InCrement

        ' Alpha1 and Alpha2 are evaluated here from ab2, so the coefficients shown are computed at
        ' draw time rather than read from a field.
        txt = "a/b=" & Str(Format(ab2, "0.000")) & "  ,  α¹=" & Str(Format(Alpha1(ab2), _
                  "0.000")) & "  ,  α²=" & Str(Format(Alpha2(ab2), "0.000"))
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 21.15 * InCrement

        txt = "- درناحیه زیرستون و درامتداد aوb"

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        '----------------------------------------------
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 4 * InCrement

        If SeismicEffect.Checked Then
            txt = "t2a=√(6α¹fp×b^²/(1.33×0.75Fy))"
        End If
        If Not SeismicEffect.Checked Then
            txt = "t2a=√(6α¹fp×b^²/(0.75Fy))"
        End If

        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 12 * InCrement
        txt = ","
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + 13 * InCrement

        txt = "t2a=" & Str(Format(t2a, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX
        StartPointDrawY = StartY + 5 * InCrement

        If SeismicEffect.Checked Then
            txt = "t2b=√(6α²fp×b^²/(1.33×0.75Fy))"
        End If
        If Not SeismicEffect.Checked Then
            txt = "t2b=√(6α²fp×b^²/(0.75Fy))"
        End If
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 12 * InCrement
        txt = ","
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 13 * InCrement
        txt = "t2b=" & Str(Format(t2b, "0.000")) & " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)


        '----------------------------------------------     
        StartPointDrawY = StartY + 6 * InCrement

        StartPointDrawX = StartX

        ' The label names whichever of a1 or a2 is larger, with a tie going to a1; both branches
        ' print the same ad23 ratio.
        If a1 >= a2 Then
            txt = "a1/d1=" & Str(Format(ad23, "0.000"))
        End If

        If a2 > a1 Then
            txt = "a2/d1=" & Str(Format(ad23, "0.000"))
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 5 * InCrement
        txt = ","
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 6 * InCrement
        ' Alpha3 is also evaluated at draw time from ad23.
        txt = "α³=" & Str(Format(Alpha3(ad23), "0.000"))

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 21.15 * InCrement

        txt = "- درناحیه بالاوپایین ستون با يك لبه آزاد"

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        '----------------------------------------------
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 7 * InCrement

        If SeismicEffect.Checked Then
            txt = "t3=√(6α³fp×d1^²/(1.33×0.75Fy))"
        End If

        If Not SeismicEffect.Checked Then
            txt = "t3=√(6α³fp×d1^²/(0.75Fy))"
        End If
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 12 * InCrement
        txt = ","
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 13 * InCrement
        txt = "t3=" & Str(Format(t23, "0.000")) & " Cm"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        '-----------------------------------------------------------
        StartPointDrawX = StartX
        StartPointDrawY = StartY + 9 * InCrement

        ' The row prints tPl as the governing thickness but does not take the maximum itself; tPl
        ' must already be that maximum.
        txt = "t=max(t1,t2a,t2b,t3) ,   t=" & Str(Format(tPl, "0.000")) & " Cm "
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + 21.15 * InCrement

        txt = "- ضخامت ورق صفحه ستون "

        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        StartPointDrawX = StartX
        StartPointDrawY = StartPointDrawY + InCrement

        If (tPlate / 10) >= tPl Then
            txt = "ضخامت موجود  t=" & Str(Format(tPlate / 10, "0.000")) & " Cm  >  ضخامت لازم  t=" & _
                  Str(Format(tPl, "0.000")) & " Cm  o.k"
            grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)


            ' The pass or fail image goes on the same row as the comparison text, at column 19.
            StartPointDrawX = StartX + 19 * InCrement
            grp.DrawImage(GoodImage, StartPointDrawX, StartPointDrawY)

            StartPointDrawX = StartX + 21.15 * InCrement
            ' The conclusion is moved one row down into the caption column. A pass draws it with
            ' Brush07, while a fail draws both the comparison and the conclusion with Brush04.
            StartPointDrawY = StartPointDrawY + InCrement

            txt = "بنابراین ازورق به ضخامت" & Str(Format(tPlate, "0.000")) & "میلیمتراستفاده میکنیم"
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)

        Else
            txt = "ضخامت موجود  t=" & Str(Format(tPlate / 10, "0.000")) & " Cm  <  ضخامت لازم  t=" & _
                  Str(Format(tPl, "0.000")) & " Cm  n.g"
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
