Imports System.Math

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The design check: bearing under P, M22 and M33, the anchor bolts, the plate thickness of the
    ''' stiffener layout chosen and the bending of the plate strips, in the units the sheets print
    ''' (sizes in mm, stresses in Kg/Cm2, thicknesses in Cm). AISC and the Iranian code (DesignCode)
    ''' take the same allowable-stress rules, as the sheets print them. Sets the thickness mark.
    ''' </summary>
    Public Sub Calculation()
        GoodImage = ImageList.Images(1)
        BadImage = ImageList.Images(0)

        'Bearing on the concrete
        Area1 = bPlate * dPlate / 100
        Fp2 = 0.35 * Fc * Sqrt(Area2 / Area1)
        Fp3 = 0.7 * Fc
        Fp5 = Min(Fp2, Fp3)
        If M33 <> 0 And M22 = 0 Then
            StressBasePlate12(Nothing)
        Else
            StressBasePlate13(Nothing)
        End If
        FyMojaz = 0.75 * FyPlate * StressFactor

        'Anchor bolts
        Ft = 0.33 * Fu
        Ast1 = (T + 0.9 * Vtotal) / Ft
        Ab = PI * (dTor / 10) ^ 2 / 4
        nTor = Int(Ast1 / Ab) + 1

        'Column section
        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Or ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Or
           ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
            tf1 = tFboxIColumn
        Else
            tf1 = tPColumn + tFPlateColumn
        End If
        a = hColumn - 2 * tf1
        a1 = yColumn - hColumn / 2
        a2 = dPlate - yColumn - hColumn / 2
        c1 = xColumn - bColumn / 2 - ts2
        c2 = bPlate - xColumn - bColumn / 2 - ts2
        d1 = Max(xColumn, bPlate - xColumn) - ts2 / 2
        a3 = (a - tp2s3) / 2

        If MainStiffnerToolStripEn.Checked = False Then
            'Cantilevers m and n beyond 0.95hC and 0.80bC (0.95bC for a box)
            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
                b = 0.95 * bColumn
            Else
                b = 0.8 * bColumn
            End If
            d = 0.95 * hColumn
            n1 = xColumn - b / 2
            n2 = bPlate - xColumn - b / 2
            m1 = yColumn - d / 2
            m2 = dPlate - yColumn - d / 2
            m = Max(Max(m1, m2), Max(n1, n2))
            tPl = Sqrt(3 * fp1 * (m / 10) ^ 2 / FyMojaz)

            PlateSection(bPlate, If(MenuItemBracingBottomEn.Checked, br4h, 0), br4t, 1)
            Ma2b = fp1 * (bPlate / 10) * (m1 / 10) ^ 2 / 2 : Ixx2b = Ix : Sx2b = Sx : Yvar2b = Yx : f2b = Ma2b / Sx2b
            PlateSection(bPlate, If(MenuItemBracingTopEn.Checked, br3h, 0), br3t, 1)
            Ma2t = fp1 * (bPlate / 10) * (m2 / 10) ^ 2 / 2 : Ixx2t = Ix : Sx2t = Sx : Yvar2t = Yx : f2t = Ma2t / Sx2t
            PlateSection(dPlate, If(MenuItemBracingLeftEn.Checked, br1h, 0), br1t, 1)
            Ma3l = fp1 * (dPlate / 10) * (n1 / 10) ^ 2 / 2 : Ixx3l = Ix : Sx3l = Sx : Yvar3l = Yx : f3l = Ma3l / Sx3l
            PlateSection(dPlate, If(MenuItemBracingRightEn.Checked, br2h, 0), br2t, 1)
            Ma3r = fp1 * (dPlate / 10) * (n2 / 10) ^ 2 / 2 : Ixx3r = Ix : Sx3r = Sx : Yvar3r = Yx : f3r = Ma3r / Sx3r

            If f2b <= FyMojaz And f2t <= FyMojaz And f3l <= FyMojaz And f3r <= FyMojaz Then
                tPlateCheckedPicture.Image = GoodImage
            Else
                tPlateCheckedPicture.Image = BadImage
            End If
        Else
            'Flange outstand b beside the web, as CalDimension02 dimensions it
            b = (bColumn - sPColumn) / 2
            If ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then b = a11 - sPColumn
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then b = bColumn / 2 - tWboxIm / 2
            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
                b = bColumn / 2 - tWboxIColumn - tWboxIm / 2
                If tWboxIm = 0 Then b = bColumn - 2 * tWboxIColumn
            End If
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then b = (bColumn - tWboxImColumn) / 2
            ab2 = Max(a, b) / Min(a, b)
            t2a = Sqrt(6 * Alpha1(ab2) * fp1 * (Min(a, b) / 10) ^ 2 / FyMojaz)
            t2b = Sqrt(6 * Alpha2(ab2) * fp1 * (Min(a, b) / 10) ^ 2 / FyMojaz)
            ad23 = Max(a1, a2) / d1
            t23 = Sqrt(6 * Alpha3(ad23) * fp1 * (d1 / 10) ^ 2 / FyMojaz)

            If SecondaryStiffnerToolStripEn.Checked = False Then
                c = Max(c1, c2) / 10
                t11 = Sqrt(3 * fp1 * c ^ 2 / FyMojaz)
                tPl = Max(Max(t11, t2a), Max(t2b, t23))
            Else
                If LeftAndRigthStiffnerToolStripButtonEn.Checked = False Then
                    ad13 = Max(c1, c2) / a3
                    t13 = Sqrt(6 * Alpha3(ad13) * fp1 * (a3 / 10) ^ 2 / FyMojaz)
                Else
                    ab1a = Max(c1, a3) / Min(c1, a3)
                    ab1b = Max(c2, a3) / Min(c2, a3)
                    t13a = Sqrt(6 * Alpha1(ab1a) * fp1 * (Min(c1, a3) / 10) ^ 2 / FyMojaz)
                    t13b = Sqrt(6 * Alpha1(ab1b) * fp1 * (Min(c2, a3) / 10) ^ 2 / FyMojaz)
                    t13 = Max(t13a, t13b)
                End If
                If LeftAndRigthStiffnerToolStripButtonEn.Checked = False And TopAndBottomStiffnerToolStripButtonEn.Checked = False Then
                    d40 = Max(Max(a1, a2), Max(c1, c2))
                    t40 = Sqrt(3 * fp1 * (d40 / 10) ^ 2 / FyMojaz)
                    tPl = Max(Max(t13, t2a), Max(t23, t40))
                End If
                If LeftAndRigthStiffnerToolStripButtonEn.Checked = True And TopAndBottomStiffnerToolStripButtonEn.Checked = False Then
                    aMax = Max(a1, a2)
                    dMin = Min(Min(c1, d1), c2)
                    ad23 = aMax / dMin
                    t23 = Sqrt(6 * Alpha3(ad23) * fp1 * (dMin / 10) ^ 2 / FyMojaz)
                    tPl = Max(Max(t13, t2a), t23)
                End If
                If TopAndBottomStiffnerToolStripButtonEn.Checked = True Then
                    'Panels closed by the end stiffeners: the span squared is the shorter side
                    ReDim aa(1), cc(1), ad(1), aj(1), cj(1), [add](1), txt1(1), txt2(1)
                    aa(0) = a1 : aa(1) = a2 : aj(0) = "a1" : aj(1) = "a2"
                    cc(0) = d1 : cc(1) = d1 : cj(0) = "d1" : cj(1) = "d1"
                    t23 = 0
                    For i As Integer = 0 To 1
                        ad(i) = Max(aa(i), cc(i)) / Min(aa(i), cc(i))
                        [add](i) = ad(i)
                        If aa(i) >= cc(i) Then txt1(i) = aj(i) & "/" & cj(i) & "=" Else txt1(i) = cj(i) & "/" & aj(i) & "="
                        If aa(i) <= cc(i) Then txt2(i) = aj(i) Else txt2(i) = cj(i)
                        t3 = Sqrt(6 * Alpha1(ad(i)) * fp1 * (Min(aa(i), cc(i)) / 10) ^ 2 / FyMojaz)
                        If t3 >= t23 Then t23 = t3 : tIndex = i : tIndex1 = i
                    Next
                    If LeftAndRigthStiffnerToolStripButtonEn.Checked = False Then
                        'Left and right panels c by a3 with one free edge
                        aj(0) = "a3" : aj(1) = "a3" : cj(0) = "c1" : cj(1) = "c2"
                        ad(0) = c1 / a3 : ad(1) = c2 / a3
                        If Alpha3(ad(1)) > Alpha3(ad(0)) Then tIndex = 1 Else tIndex = 0
                        t13 = Sqrt(6 * Alpha3(ad(tIndex)) * fp1 * (a3 / 10) ^ 2 / FyMojaz)
                    End If
                    tPl = Max(Max(t13, t2a), t23)
                End If
            End If
            If tPlate / 10 >= tPl Then
                tPlateCheckedPicture.Image = GoodImage
            Else
                tPlateCheckedPicture.Image = BadImage
            End If

            'Stiffeners with the plate: the a strip carries the main stiffener and its two side plates
            aMax = Max(a1, a2)
            PlateSection(bPlate, hs2, ts2, 3)
            Ma2 = fp1 * (bPlate / 10) * (aMax / 10) ^ 2 / 2 : Ixx2 = Ix : Sx2 = Sx : Yvar2 = Yx : f2 = Ma2 / Sx2
            PlateSection(dPlate, If(SecondaryStiffnerToolStripEn.Checked, hp1s3, 0), tp1s3, 1)
            Ma3l = fp1 * (dPlate / 10) * (c1 / 10) ^ 2 / 2 : Ixx3l = Ix : Sx3l = Sx : Yvar3l = Yx : f3l = Ma3l / Sx3l
            PlateSection(dPlate, If(SecondaryStiffnerToolStripEn.Checked, hp2s3, 0), tp2s3, 1)
            Ma3r = fp1 * (dPlate / 10) * (c2 / 10) ^ 2 / 2 : Ixx3r = Ix : Sx3r = Sx : Yvar3r = Yx : f3r = Ma3r / Sx3r
        End If

    End Sub

    ''' <summary>
    ''' The strip of plate W mm wide and tPlate thick with nRib ribs hRib high and tRib thick on it:
    ''' Yx (mm, from the underside) is its neutral axis, Ix (Cm4) its inertia and Sx (Cm3) its
    ''' modulus at the farther face.
    ''' </summary>
    Private Sub PlateSection(ByVal W, ByVal hRib, ByVal tRib, ByVal nRib)
        Dim A1p, A2p, y1p, y2p As Single
        A1p = (W / 10) * (tPlate / 10) : y1p = tPlate / 20
        A2p = nRib * (tRib / 10) * (hRib / 10) : y2p = (tPlate + hRib / 2) / 10
        Yx = (A1p * y1p + A2p * y2p) / (A1p + A2p)
        Ix = (W / 10) * (tPlate / 10) ^ 3 / 12 + A1p * (Yx - y1p) ^ 2 + nRib * (tRib / 10) * (hRib / 10) ^ 3 / 12 + A2p * (y2p - Yx) ^ 2
        Sx = Ix / Max(Yx, (tPlate + hRib) / 10 - Yx)
        Yx = 10 * Yx
    End Sub

    ''' <summary>
    ''' Bearing for one axis: H is the plate side along the eccentricity e (mm), Mo = P e (Kg-mm) the
    ''' moment about the plate centre, Bw the other side, g the distance from the plate centre to the
    ''' anchor row in tension and nBolt its bolt count. Inside the kern fp(max), fp(min); beyond it
    ''' the cubic for the bearing length xfp and the anchor tension T, both taken times P so that a
    ''' moment alone (P = 0, e infinite) gives their limits.
    ''' </summary>
    Private Sub BearingStress(ByVal e, ByVal Mo, ByVal H, ByVal Bw, ByVal g, ByVal nBolt)
        fpmax = (P + 6 * Mo / H) / Area1
        fpmin = (P - 6 * Mo / H) / Area1
        If Abs(e) <= H / 6 Then
            fp1 = Max(fpmax, fpmin)
            xfp = H
            T = 0
            K1 = 0 : K2 = 0 : K3 = 0
        Else
            As1 = nBolt * PI * dTor ^ 2 / 4
            K1 = 3 * (Abs(e) - H / 2)
            K2 = 6 * 10 * As1 * (g + Abs(e)) / Bw
            K3 = -K2 * (H / 2 + g)
            ' A moment alone (P = 0, e infinite): the cubic divided by e, K1x² + K2x + K3 = 0.
            If P = 0 Then K1 = 3 : K2 = 6 * 10 * As1 / Bw : K3 = -K2 * (H / 2 + g)
            Dim lo As Single = 0
            Dim hi As Single = H
            For i As Integer = 1 To 60
                xfp = (lo + hi) / 2
                If P * xfp ^ 3 + 3 * (Abs(Mo) - P * H / 2) * xfp ^ 2 + 60 * As1 * (P * g + Abs(Mo)) * (xfp - H / 2 - g) / Bw > 0 Then hi = xfp Else lo = xfp
            Next
            T = (Abs(Mo) - P * (H / 2 - xfp / 3)) / (H / 2 - xfp / 3 + g)
            fp1 = 2 * (P + T) / (xfp * Bw / 100)
        End If
    End Sub

    ''' <summary>
    ''' Bearing under P and M33 (eccentricity e33 along bPlate), drawn in the 1-2 view on PictureBox
    ''' unless it is Nothing.
    ''' </summary>
    Public Sub StressBasePlate12(ByVal PictureBox)
        Area1 = bPlate * dPlate / 100
        Dim Mo As Single = 10 * M33 + P * (xColumn - bPlate / 2)
        e33 = If(Mo = 0, 0, Mo / P)
        e22 = 0
        Dim nb As Single = If(yHoleCheckBox.Checked, 2 * nYhole, nYhole)
        If e33 >= 0 Then
            BearingStress(e33, Mo, bPlate, dPlate, bPlate / 2 - dxL - If(yHoleCheckBox.Checked, dxLR / 2, 0), nb)
        Else
            BearingStress(e33, Mo, bPlate, dPlate, bPlate / 2 - dxR - If(yHoleCheckBox.Checked, dxLR / 2, 0), nb)
        End If
        If PictureBox IsNot Nothing Then DrawStressView(PictureBox, e33, M33, bPlate, dxL, dxR, "V2", V22)
    End Sub

    ''' <summary>
    ''' Bearing under P and M22 (eccentricity e22 along dPlate), drawn in the 1-3 view on PictureBox
    ''' unless it is Nothing.
    ''' </summary>
    Public Sub StressBasePlate13(ByVal PictureBox)
        Area1 = bPlate * dPlate / 100
        Dim Mo As Single = 10 * M22 + P * (dPlate / 2 - yColumn)
        e22 = If(Mo = 0, 0, Mo / P)
        e33 = 0
        Dim nb As Single = If(xHoleCheckBox.Checked, 2 * nXhole, nXhole)
        If e22 >= 0 Then
            BearingStress(e22, Mo, dPlate, bPlate, dPlate / 2 - dyT - If(xHoleCheckBox.Checked, dyTB / 2, 0), nb)
        Else
            BearingStress(e22, Mo, dPlate, bPlate, dPlate / 2 - dyB - If(xHoleCheckBox.Checked, dyTB / 2, 0), nb)
        End If
        If PictureBox IsNot Nothing Then DrawStressView(PictureBox, e22, M22, dPlate, dyT, dyB, "V3", V33)
    End Sub

    ''' <summary>
    ''' The plate of length L (mm) with its load, shear, bearing and anchor tension, on PictureBox.
    ''' A positive e bears on the far end and pulls the anchor row at dL from the near end; the 1-3
    ''' view is mirrored as on the sheets, its near end at the plate's top edge.
    ''' </summary>
    Private Sub DrawStressView(ByVal PictureBox, ByVal e, ByVal Mo, ByVal L, ByVal dL, ByVal dR, ByVal Vname, ByVal V)
        Dim grp As Graphics = ViewGraphics(PictureBox)
        Dim s As Single = 0.6 * PictureBox.Width / L
        Dim x0 As Single = 0.2 * PictureBox.Width
        Dim y0 As Single = 0.45 * PictureBox.Height
        grp.FillRectangle(Brush19, x0, y0 - s * tPlate, s * L, s * tPlate)
        grp.DrawRectangle(Pen03, x0, y0 - s * tPlate, s * L, s * tPlate)
        If Mo = 0 Then
            DrawPointLoad123a1(grp, grp, e, P, s, Pen04, 8, Brush07, x0 + s * (L / 2 + e), y0 - s * tPlate, -1, FormatH)
        Else
            DrawPointLoad123b1(grp, e, P, s, Pen04, 8, Brush07, x0 + s * L / 2, y0 - s * tPlate, -1, FormatH)
        End If
        If V <> 0 Then DrawShearLoad(grp, grp, Vname, V, 1, Pen04, 8, Brush07, x0 + If(V < 0, s * L, 0), y0, -Sign(V), FormatF)
        If T = 0 Then
            DrawHorizontalStress(grp, e, Format(fpmin, "#.00"), Format(fpmax, "#.00"), 1, Pen04, 8, Brush09, x0, y0, s * L, 1, "Left", FormatH)
        ElseIf e > 0 Then
            DrawHorizontalStress(grp, e, 0, Format(fp1, "#.00"), 1, Pen04, 8, Brush09, x0 + s * (L - xfp), y0, s * xfp, 1, "Left", FormatH)
            DrawPointLoad123t(grp, e, T, 1, Pen04, 8, Brush07, x0 + s * dL, y0 + 30, -1, 1, FormatH)
        Else
            DrawHorizontalStress(grp, e, Format(fp1, "#.00"), 0, 1, Pen04, 8, Brush09, x0, y0, s * xfp, 1, "Left", FormatH)
            DrawPointLoad123t(grp, e, T, 1, Pen04, 8, Brush07, x0 + s * (L - dR), y0 + 30, -1, -1, FormatF)
        End If
        grp.Dispose()
        PictureBox.Invalidate()
    End Sub

    ''' <summary>
    ''' Moment coefficient α¹ of a plate held on four edges under a uniform load, M = α¹·fp·s² with
    ''' s the shorter side, for the ratio r (longer over shorter side) of its sides.
    ''' </summary>
    Public Function Alpha1(ByVal r) As Single
        Return AlphaTable(r, New Single() {1, 1.2, 1.4, 1.6, 1.8, 2, 3, 4, 5}, _
                          New Single() {0.0479, 0.0627, 0.0755, 0.0862, 0.0948, 0.1017, 0.1189, 0.1235, 0.125})
    End Function

    ''' <summary>
    ''' The moment coefficient α² of the same plate across its longer side.
    ''' </summary>
    Public Function Alpha2(ByVal r) As Single
        Return AlphaTable(r, New Single() {1, 1.2, 1.4, 1.6, 1.8, 2, 3, 4, 5}, _
                          New Single() {0.0479, 0.0501, 0.0502, 0.0498, 0.0486, 0.0464, 0.0406, 0.0384, 0.0375})
    End Function

    ''' <summary>
    ''' Moment coefficient α³ of a plate held on three edges with one free edge, M = α³·fp·s², s the
    ''' span along the free edge and r the held length over s; below 0.5 it falls with r².
    ''' </summary>
    Public Function Alpha3(ByVal r) As Single
        If r < 0.5 Then Return 0.24 * r ^ 2
        Return AlphaTable(r, New Single() {0.5, 0.6, 0.7, 0.8, 0.9, 1, 1.2, 1.4, 2, 3}, _
                          New Single() {0.06, 0.074, 0.088, 0.097, 0.107, 0.112, 0.12, 0.126, 0.132, 0.133})
    End Function

    Private Function AlphaTable(ByVal r As Single, ByVal rr() As Single, ByVal vv() As Single) As Single
        If r <= rr(0) Then Return vv(0)
        For i As Integer = 1 To rr.Length - 1
            If r <= rr(i) Then Return vv(i - 1) + (vv(i) - vv(i - 1)) * (r - rr(i - 1)) / (rr(i) - rr(i - 1))
        Next
        Return vv(rr.Length - 1)
    End Function

End Class
