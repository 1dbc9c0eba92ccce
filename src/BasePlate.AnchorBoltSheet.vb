' Draws the anchor-bolt part of a base-plate calculation sheet onto the object passed as grp. It
' reads form-level values (shears V22 and V33, tension T, resultant Vtotal, strengths Fu and Ft,
' areas Ast1 and Ab, bolt size dTor and count nTor, hole counts, e22 and e33), so these must be
' computed before the call. Most rows pair a formula or value on the left with a right-aligned
' Persian description. It ends by comparing the required bolt count with the holes provided in
' each direction. Option Strict Off lets grp and the coordinates stay untyped and late-bound, and
' lets Str accept the string returned by Format.
Option Strict Off
Option Explicit On

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Draws the anchor-bolt section as rows at StartY + k*InCrement, with k from 1 to 9. Values
    ''' and formulas start at 10, 20.15 and 21 increments across, and labels are drawn at 40.15
    ''' increments with FormatF.
    ''' </summary>
    Public Sub PrintBasePlateAncerBolt(ByVal grp, ByVal StartX, ByVal StartY)
        ' Each row sets Y first and then moves X through the columns. StartPointDrawX,
        ' StartPointDrawY and txt are shared fields that are overwritten on every step, so each
        ' DrawString must follow its own assignments.
        StartPointDrawX = StartX + (10 * InCrement)
        StartPointDrawY = StartY + (1 * InCrement)
        ' Str puts a leading space before a non-negative number, so V22 = 500 prints as "V2= 500
        ' Kg".
        txt = "V2=" & Str(V22) & " Kg  ,  V3=" & Str(V33) & " Kg"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (40.15 * InCrement)
        txt = "نيروي برشي وارد بر پاي ستون در راستاي 2 و 3"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX + (10 * InCrement)
        StartPointDrawY = StartY + (2 * InCrement)
        txt = "Fu=" & Str(Format(Fu, "#")) & " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (40.15 * InCrement)
        txt = "حد مقاومت نهايي  فولاد در میل مهارها ( ازنوع" & RClass & " )"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX + (10 * InCrement)
        StartPointDrawY = StartY + (3 * InCrement)
        txt = "Ft=0.33Fu"
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (20.15 * InCrement)
        txt = "بنابراین"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX + (21 * InCrement)
        txt = "Ft=" & Str(Format(Ft, "#")) & " Kg/Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (40.15 * InCrement)
        txt = "تنش مجازکششی"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX + (10 * InCrement)
        StartPointDrawY = StartY + (4 * InCrement)
        ' This default covers both loads being zero. It also covers Vtotal = 0 with T <= 0, and T
        ' = 0 with Vtotal <= 0. Only T > 0 or Vtotal > 0 changes it in the first two branches.
        txt = "T= 0.0 Kg  ,  V= 0.0 Kg"
        If Vtotal = 0 Then
            If T > 0 Then
                txt = "T=" & Str(Format(T, "#.##")) & " Kg  ,  V= 0.0 Kg"
            End If
        ElseIf T = 0 Then
            If Vtotal > 0 Then
                txt = "T= 0.0 Kg  ,  V=√(v2²+v3²)=" & Str(Format(Vtotal, "#.##")) & " Kg"
            End If
        Else
            ' Any other pair with both values non-zero lands here. For example, T = 1200.5 and
            ' Vtotal = 300 give "T= 1200.5 Kg  ,  V=√(v2²+v3²)= 300 Kg".
            txt = "T=" & Str(Format(T, "#.##")) & " Kg  ,  V=√(v2²+v3²)=" & Str(Format(Vtotal, "#.##")) & " Kg"
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (40.15 * InCrement)
        ' The description depends only on Vtotal. A zero resultant shear selects the tension-only
        ' wording, even when T is also zero.
        If Vtotal = 0 Then
            txt = "نیروی کششی وارد برمیل مهارها"
        Else
            txt = "نیروی کششی وبرشي وارد برمیل مهارها"
        End If
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX + (10 * InCrement)
        StartPointDrawY = StartY + (5 * InCrement)
        ' The formula text is fixed. Ast1 is only displayed here, rounded to two decimals, and it
        ' is not recomputed from T, Vtotal or Fu.
        txt = "As>=(T+0.9V)/0.33Fu"
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (20.15 * InCrement)
        txt = "بنابراین"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX + (21 * InCrement)
        txt = "As=" & Str(Format(Ast1, "#.00")) & " Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (40.15 * InCrement)
        txt = "سطح مقطع فولاد موردنیاز"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        StartPointDrawY = StartY + (6 * InCrement)
        StartPointDrawX = StartX + (10 * InCrement)
        txt = "At=πD²/4"
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (20.15 * InCrement)
        txt = "بنابراین"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX + (21 * InCrement)
        ' Ab is printed with two decimals as the area of one bolt, and the description shows the
        ' diameter dTor.
        txt = "At=" & Str(Format(Ab, "#.00")) & " Cm2"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)

        StartPointDrawX = StartX + (40.15 * InCrement)
        txt = "سطح مقطع میل مهاربه قطر" & Str(dTor)
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        StartPointDrawY = StartY + (7 * InCrement)
        StartPointDrawX = StartX + (10 * InCrement)
        txt = "n=[As/At]+1"
        grp.DrawString(txt, oFont4, Brush08, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (20.15 * InCrement)
        txt = "بنابراین"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)
        StartPointDrawX = StartX + (21 * InCrement)
        ' nTor is printed as stored. The bracketed rule above is display text only.
        txt = "n=" & Str(nTor)
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY)
        StartPointDrawX = StartX + (40.15 * InCrement)
        txt = "حداقل تعدادمیل مهارهای لازم"
        grp.DrawString(txt, oFont4, Brush03, StartPointDrawX, StartPointDrawY, FormatF)

        ' Both variables are Single. Ticking a direction's checkbox doubles that direction's hole
        ' count, so nXhole = 2 becomes 4.
        Dim nXholeProvided, nYholeProvided As Single
        If xHoleCheckBox.Checked = False Then
            nXholeProvided = nXhole
        Else
            nXholeProvided = 2 * nXhole
        End If
        If yHoleCheckBox.Checked = False Then
            nYholeProvided = nYhole
        Else
            nYholeProvided = 2 * nYhole
        End If

        StartPointDrawX = StartX + (40.15 * InCrement)
        StartPointDrawY = StartY + (8 * InCrement)
        ' The X check runs only when some load exists and e22 is non-zero. Its three comparisons
        ' exclude each other, so one message is drawn. For example, nTor = 4 with nXholeProvided =
        ' 2 takes the last branch and draws in Brush04 instead of Brush07.
        If T > 0 Or Vtotal > 0 Then
            If Not e22 = 0 Then
                If nXholeProvided = nTor Then
                    txt = "موردقبول , تعداد " & Str(nTor) & "عددمیل مهار موجود به قطر " & Str(dTor) & "میلیمتر کفایت میکند."
                    grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                End If
                If nXholeProvided > nTor Then
                    txt = "موردقبول , ولی تعداد" & Str(nXholeProvided) & "عددمیل مهار موجود بیشترازتعدادمیل مهارهای لازم میباشد."
                    grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                End If
                If nXholeProvided < nTor Then
                    txt = "موردقبول نیست,تعداد " & Str(nXholeProvided) & " عددمیل مهارموجودکمترازتعدادمیل مهارهای لازم میباشد ."
                    grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
                End If
            End If
        End If
        ' The Y check repeats the X logic with nYholeProvided and e33. It draws at the same row-8
        ' coordinates as the X message.
        If T > 0 Or Vtotal > 0 Then
            If Not e33 = 0 Then
                If nYholeProvided = nTor Then
                    txt = "موردقبول , تعداد " & Str(nTor) & "عددمیل مهار موجود به قطر " & Str(dTor) & "میلیمتر کفایت میکند."
                    grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                End If
                If nYholeProvided > nTor Then
                    txt = "موردقبول , ولی تعداد " & Str(nYholeProvided) & "عددمیل مهار موجود بیشترازتعدادمیل مهارهای لازم میباشد."
                    grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
                End If
                If nYholeProvided < nTor Then
                    txt = "موردقبول نیست,تعداد " & Str(nYholeProvided) & " عددمیل مهارموجودکمترازتعدادمیل مهارهای لازم میباشد ."
                    grp.DrawString(txt, oFont4, Brush04, StartPointDrawX, StartPointDrawY, FormatF)
                End If
            End If
        End If
        ' The zero-load advice is drawn only when T and Vtotal are both exactly zero. The note
        ' spans rows 8 and 9, and row 9 is used only by this branch.
        If T = 0 And Vtotal = 0 Then
            StartPointDrawY = StartY + (8 * InCrement)
            txt = "با توجه به اینکه هیچ  نیرویی به میل مهارها وارد نمیشود  و  بنا به اهمیت ساختمان میتوانید از 2 تا 6  "
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
            StartPointDrawY = StartY + (9 * InCrement)
            txt = "عدد میل مهارسایز 18 تا 20 میلیمترویابالاتراستفاده نمائید."
            grp.DrawString(txt, oFont4, Brush07, StartPointDrawX, StartPointDrawY, FormatF)
        End If
    End Sub
End Class
