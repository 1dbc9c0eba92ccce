' Redraws the preview panels of the beam-column connection form and keeps the column plate inputs
' in range. Beam4ConnectionTools fits a drawing area into a panel and paints whichever plates,
' stiffeners or angles the toolbar buttons select. Each ChangedNN routine calls SetData and then
' repaints one panel, but only when solsalioControl1 is 2; ChangedAll runs SetData and then every
' one of them. The loading preview is split in two: PreParation_Loading sets LoadingScale and the
' scaled LoadingGrp, and SteelConnection_Loading must follow it to draw with them. IPBColumn and
' IPEColumn copy a chosen section's sizes into the column fields, redraw when solsalioControl2 is
' 2, and then reset the NumericUpDown limits.
Imports System.Math
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    'Control Variable
    Public solsalioControl1 As Single
    ''' <summary>
    ''' Gates the redraw and the BankData entry in IPBColumn and IPEColumn, which act only when it
    ''' equals 2; solsalioControl1 gates the ChangedNN routines in the same way.
    ''' </summary>
    Public solsalioControl2 As Single

    'Scale
    ''' <summary>
    ''' Fits a dX by dY drawing area into the panel, reduced by Zoom. Using the smaller of the two
    ''' factors keeps the whole area visible on both axes. For example, Zoom 0.8 on a 300 by 200
    ''' panel with dX = dY = 200 gives kX = 1.2 and kY = 0.8, so k = 0.8.
    ''' </summary>
    Sub Beam4ConnectionTools(ByVal DrawPlatForm As Object, ByVal dX As Object, ByVal dY As Object, ByVal Zoom As Object)
        Dim kX As Single = Zoom * DrawPlatForm.Width / dX
        Dim kY As Single = Zoom * DrawPlatForm.Height / dY
        Dim myScale As Single = Min(kX, kY)
        ' set the stage
        Dim FormGraph As Graphics
        ' A Graphics from CreateGraphics paints straight onto the control and is not kept by it,
        ' so the picture lasts only until the control next repaints itself; it is disposed at the
        ' end of this routine.
        FormGraph = DrawPlatForm.CreateGraphics()

        FormGraph.Clear(Color.Azure)
        ' The transform is applied before any coordinates are worked out, so every position and
        ' size passed to the drawing helpers below is in model units, not pixels.
        FormGraph.ScaleTransform(myScale, myScale)

        Dim DimX, DimY As Single
        ' DimX and DimY are the panel size in model units. A 300 by 200 panel at scale 0.8 gives
        ' 375 by 250, so the centre Xc, Yc is (187.5, 125).
        DimX = DrawPlatForm.Width / myScale
        DimY = DrawPlatForm.Height / myScale

        Dim Xc, Yc As Single
        Xc = DimX / 2
        Yc = DimY / 2

        DrawChessLine(FormGraph, DrawPlatForm, Pen17, myScale, Xc, Yc)
        ' The size is divided by myScale to cancel the transform, so the text shows at about 10
        ' points on screen. At scale 0.8 the font is 12.5, which renders at 10.
        Dim drawFont As New Font("Microsoft Sans Seri", 10 / myScale, FontStyle.Bold)
        Dim Xi, Yi As Single
        ' Each button is tested on its own, so several checked buttons all draw onto the same
        ' Graphics in this order, and each label is written at the origin (0, 0).
        If Plate0Beam4ToolStripButton.Checked Then
            Xi = Xc
            ' The plate is moved up by half its scaled total length. With scale 0.8 and L1 + L2 +
            ' L3 = 250, Yi = Yc - 100.
            Yi = Yc - myScale * (L1BottomBeam4 + L2BottomBeam4 + L3BottomBeam4) / 2
            ' A positive thickness picks Pen03, Brush12 and "Yes"; a zero or negative thickness
            ' picks Pen19, Brush15 and "No". The same split is used for each plate below.
            If t1BottomBeam4 > 0 Then
                DrawPlate4031(FormGraph, Pen03, myScale, Brush12, Xi, Yi, b1BottomBeam4, b2BottomBeam4, L1BottomBeam4, L2BottomBeam4, L3BottomBeam4, 1, "Yes")
            Else
                DrawPlate4031(FormGraph, Pen19, myScale, Brush15, Xi, Yi, b1BottomBeam4, b2BottomBeam4, L1BottomBeam4, L2BottomBeam4, L3BottomBeam4, 1, "No")
            End If
            ' Str leaves a leading space for a non-negative number, so a thickness of 12 reads
            ' "Plate Thickness = 12mm".
            FormGraph.DrawString("Plate Thickness =" + Str(t1BottomBeam4) + "mm", drawFont, Brush07, 0, 0, FormatH)
            ' The axis position comes from the panel's pixel width and height less 10, not from
            ' DimX and DimY.
            LocalCoordinationAxis2(FormGraph, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 2, 3, 1)
        End If
        If Plate1Beam4ToolStripButton.Checked Then
            Xi = Xc
            Yi = Yc - myScale * (L1TopBeam4 + L2TopBeam4 + L3TopBeam4) / 2
            If t1TopBeam4 > 0 Then
                DrawPlate4031(FormGraph, Pen03, myScale, Brush12, Xi, Yi, b1TopBeam4, b2TopBeam4, L1TopBeam4, L2TopBeam4, L3TopBeam4, 1, "Yes")
            Else
                DrawPlate4031(FormGraph, Pen19, myScale, Brush15, Xi, Yi, b1TopBeam4, b2TopBeam4, L1TopBeam4, L2TopBeam4, L3TopBeam4, 1, "No")
            End If
            FormGraph.DrawString("Plate Thickness =" + Str(t1TopBeam4) + "mm", drawFont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis2(FormGraph, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 2, 3, 1)
        End If

        If Plate2Beam4ToolStripButton.Checked Then
            ' Offsetting by half the scaled width and height puts the reference corner so the
            ' plate sits around the centre.
            Xi = Xc - myScale * b1Sbeam4 / 2
            Yi = Yc - myScale * h1Sbeam4 / 2
            ' Both the thickness and n1Sbeam4 must be positive for the "Yes" style. VB's And
            ' evaluates both sides.
            If t1Sbeam4 > 0 And n1Sbeam4 > 0 Then
                MainPlate(FormGraph, Pen03, Brush12, myScale, Xi, Yi, b1Sbeam4, h1Sbeam4, 0, 0, 0, 0, 0, 0, b2Sbeam4, h2Sbeam4, 0, "Yes", "Yes")
            Else
                MainPlate(FormGraph, Pen19, Brush15, myScale, Xi, Yi, b1Sbeam4, h1Sbeam4, 0, 0, 0, 0, 0, 0, b2Sbeam4, h2Sbeam4, 0, "Yes", "No")
            End If

            FormGraph.DrawString("Plate Thickness =" + Str(t1Sbeam4) + "mm", drawFont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis1(FormGraph, DrawPlatForm, 7, DrawPlatForm.Height - 10, 1, 2, 1)
        End If
        If Plate3Beam4ToolStripButton.Checked Then
            Xi = Xc - myScale * b1pBeam4 / 2
            Yi = Yc - myScale * h1pBeam4 / 2
            If t1pBeam4 > 0 Then
                DrawPlateH(FormGraph, Pen03, myScale, Brush12, Xi, Yi, b1pBeam4, h1pBeam4, "Yes")
            Else
                DrawPlateH(FormGraph, Pen19, myScale, Brush15, Xi, Yi, b1pBeam4, h1pBeam4, "No")
            End If
            FormGraph.DrawString("Plate Thickness =" + Str(t1pBeam4) + "mm", drawFont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis1(FormGraph, DrawPlatForm, 7, DrawPlatForm.Height - 10, 1, 2, 1)
        End If
        If Plate4Beam4ToolStripButton.Checked Then
            Dim Colname As String = ""
            Xi = Xc
            Yi = Yc
            ' The checks run in sequence and a later match overwrites an earlier one, so if
            ' several buttons are checked the last one wins. If none is checked, Colname stays "".
            If IPBColumnToolStripButtonEn.Checked Then Colname = "lwPlate"
            If IPE2ColumnToolStripButtonEn.Checked Then Colname = "lrwPlate2IPE"
            If IPE3ColumnToolStripButtonEn.Checked Then Colname = "lrwPlate3IPE"
            If BoxColumnToolStripButtonEn.Checked Then Colname = "lrwPlateBox"
            If IColumnToolStripButtonEn.Checked Then Colname = "lrwPlateI"
            If PlusIColumnToolStripButtonEn.Checked Then Colname = "lrwPlatePlusI"

            ' The test uses the Left thicknesses of both the bottom and top stiffeners, so either
            ' one being positive selects the "Yes" style. The top-stiffener block below uses the
            ' same test.
            If t1SCBottomBeam4Left > 0 Or t1SCTopBeam4Left > 0 Then
                DrawColumnStiffenerV2(FormGraph, Pen03, Brush11, myScale, Xi, Yi, bSCBottomBeam4Left, b1SCBottomBeam4Left, h1SCBottomBeam4Left, bSCBottomBeam4Right, b1SCBottomBeam4Right, h1SCBottomBeam4Right, Colname, "Yes")
            Else
                DrawColumnStiffenerV2(FormGraph, Pen19, Brush15, myScale, Xi, Yi, bSCBottomBeam4Left, b1SCBottomBeam4Left, h1SCBottomBeam4Left, bSCBottomBeam4Right, b1SCBottomBeam4Right, h1SCBottomBeam4Right, Colname, "No")
            End If

            ' Only the bottom-left thickness is shown, whatever the right-side values are.
            FormGraph.DrawString("Plate Thickness =" + Str(t1SCBottomBeam4Left) + "mm", drawFont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis1(FormGraph, DrawPlatForm, 7, DrawPlatForm.Height - 10, 3, 2, 1)
        End If
        If Plate5Beam4ToolStripButton.Checked Then
            Dim Colname As String = ""
            Xi = Xc
            Yi = Yc
            If IPBColumnToolStripButtonEn.Checked Then Colname = "lwPlate"
            If IPE2ColumnToolStripButtonEn.Checked Then Colname = "lrwPlate2IPE"
            If IPE3ColumnToolStripButtonEn.Checked Then Colname = "lrwPlate3IPE"
            If BoxColumnToolStripButtonEn.Checked Then Colname = "lrwPlateBox"
            If IColumnToolStripButtonEn.Checked Then Colname = "lrwPlateI"
            If PlusIColumnToolStripButtonEn.Checked Then Colname = "lrwPlatePlusI"

            If t1SCBottomBeam4Left > 0 Or t1SCTopBeam4Left > 0 Then
                DrawColumnStiffenerV2(FormGraph, Pen03, Brush11, myScale, Xi, Yi, bSCTopBeam4Left, b1SCTopBeam4Left, h1SCTopBeam4Left, bSCTopBeam4Right, b1SCTopBeam4Right, h1SCTopBeam4Right, Colname, "Yes")
            Else
                DrawColumnStiffenerV2(FormGraph, Pen19, Brush15, myScale, Xi, Yi, bSCTopBeam4Left, b1SCTopBeam4Left, h1SCTopBeam4Left, bSCTopBeam4Right, b1SCTopBeam4Right, h1SCTopBeam4Right, Colname, "No")
            End If

            FormGraph.DrawString("Plate Thickness =" + Str(t1SCTopBeam4Left) + "mm", drawFont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis1(FormGraph, DrawPlatForm, 7, DrawPlatForm.Height - 10, 3, 2, 1)
        End If
        If AngleTopLeftBeam4Button.Checked Then
            ' The top angle's reference point is shifted right and down by half its scaled leg a1;
            ' the bottom angle below is shifted up instead.
            Xi = Xc + myScale * a1LAngleTopBeam4 / 2
            Yi = Yc + myScale * a1LAngleTopBeam4 / 2
            DrawAngleSectionTopLeft(FormGraph, FormGraph, myScale * 1, Xi, Yi, Pen03, Brush05, a1LAngleTopBeam4, s1LAngleTopBeam4, r1LAngleTopBeam4, r2LAngleTopBeam4, e1LAngleTopBeam4)
        End If
        If AngleBottomLeftBeam4Button.Checked Then
            Xi = Xc + myScale * a1LAngleBottomBeam4 / 2
            Yi = Yc - myScale * a1LAngleBottomBeam4 / 2
            DrawAngleSectionBattomLeft(FormGraph, FormGraph, myScale * 1, Xi, Yi, Pen03, Brush05, a1LAngleBottomBeam4, s1LAngleBottomBeam4, r1LAngleBottomBeam4, r2LAngleBottomBeam4, e1LAngleBottomBeam4)
        End If
        If AngleWebBeam4Button.Checked Then
            Xi = Xc + myScale * a1LAngleWebBeam4 / 2
            Yi = Yc + myScale * a1LAngleWebBeam4 / 2
            DrawAngleSectionTopLeft(FormGraph, FormGraph, myScale * 1, Xi, Yi, Pen03, Brush05, a1LAngleWebBeam4, s1LAngleWebBeam4, r1LAngleWebBeam4, r2LAngleWebBeam4, e1LAngleWebBeam4)
        End If
        drawFont.Dispose()
        FormGraph.Dispose()
    End Sub

    ''' <summary>
    ''' deltaX, deltaY, LoadingScale and LoadingGrp are form-level fields that
    ''' SteelConnection_Loading reads afterwards.
    ''' </summary>
    Sub PreParation_Loading(ByVal dX As Object, ByVal dY As Object)
        deltaX = Zoom05 * Loading.Width / dX
        deltaY = Zoom05 * Loading.Height / dY
        LoadingScale = Min(deltaX, deltaY)
        ' The previous Graphics is disposed before it is replaced, so repeated calls do not pile
        ' up undisposed objects.
        If LoadingGrp IsNot Nothing Then LoadingGrp.Dispose()
        LoadingGrp = Loading.CreateGraphics()

        LoadingGrp.Clear(Color.Azure)
        LoadingGrp.ScaleTransform(LoadingScale, LoadingScale)
    End Sub
    Sub SteelConnection_Loading()
        Dim Xc, Yc As Single
        ' The centre is in model units and divides by LoadingScale, so PreParation_Loading must
        ' have set it first. A 400 by 300 panel at scale 1.5 gives Xc 133.3 and Yc 100.
        Xc = Loading.Width / LoadingScale / 2
        Yc = Loading.Height / LoadingScale / 2

        DrawChessLine(LoadingGrp, Loading, Pen17, LoadingScale, Xc, Yc)
        SteelConnection_View13(LoadingGrp, Loading, LoadingScale, 1, Xc, Yc)
        LocalCoordinationAxis2(LoadingGrp, Loading, Loading.Width - 10, Loading.Height - 10, 1, 3, 1)
    End Sub

    ''' <summary>
    ''' SetData runs here and again at the start of each ChangedNN, so every panel draws from
    ''' freshly read data.
    ''' </summary>
    Sub ChangedAll()
        SetData()
        Changed02()
        Changed03()
        Changed04()
        Changed05()
        Changed06()
        Changed07()
        Changed08()
        Changed09()
        Changed10()
        Changed11()
        Changed12()
        Changed13()
        Changed23()
    End Sub

    Sub Changed04()
        SetData()
        ' Nothing is drawn unless solsalioControl1 is 2. The same gate applies to every ChangedNN
        ' routine.
        If solsalioControl1 = 2 Then Beam1ConnectionTools(RightConnectionTools, 200, 200, Zoom04)
    End Sub
    Sub Changed09()
        SetData()
        If solsalioControl1 = 2 Then Beam2ConnectionTools(LeftConnectionTools, 200, 200, Zoom09)
    End Sub

    Sub Changed10()
        SetData()
        If solsalioControl1 = 2 Then Beam3ConnectionTools(TopConnectionTools, 200, 200, Zoom10)
    End Sub
    Sub Changed11()
        SetData()
        ' Routes the bottom panel to Beam4ConnectionTools with a 200 by 200 drawing area and
        ' Zoom11.
        If solsalioControl1 = 2 Then Beam4ConnectionTools(BottomConnectionTools, 200, 200, Zoom11)
    End Sub
    Sub Changed05()
        SetData()
        If solsalioControl1 = 2 Then
            PreParation_Loading(200, 200)
            SteelConnection_Loading()
        End If
    End Sub

    Sub Changed02()
        SetData()
        ' Unlike the other panels, the column section is fitted to bColumn by hColumn rather than
        ' a fixed 200 by 200 area.
        If solsalioControl1 = 2 Then ColumnSection_Draw23(ColumnSection23, bColumn, hColumn, Zoom02)
    End Sub

    Sub Changed03()
        SetData()
        If solsalioControl1 = 2 Then Beam1Section_Draw23(Beam1Section23, 200, 200, Zoom03)
    End Sub
    Sub Changed06()
        SetData()
        If solsalioControl1 = 2 Then Beam2Section_Draw23(Beam2Section23, 200, 200, Zoom06)
    End Sub
    Sub Changed07()
        SetData()
        If solsalioControl1 = 2 Then Beam3Section_Draw23(Beam3Section23, 200, 200, Zoom07)
    End Sub
    Sub Changed08()
        SetData()
        If solsalioControl1 = 2 Then Beam4Section_Draw23(Beam4Section23, 200, 200, Zoom08)
    End Sub
    Sub Changed13()
        SetData()
        If solsalioControl1 = 2 Then
            PreParation_Draw13(200, 200)
            SteelConnection_Draw13()
        End If
    End Sub
    Sub Changed12()
        SetData()
        If solsalioControl1 = 2 Then
            PreParation_Draw12(200, 200)
            SteelConnection_Draw12()
        End If
    End Sub
    Sub Changed23()
        SetData()
        If solsalioControl1 = 2 Then
            PreParation_Draw23(200, 200)
            SteelConnection_Draw23()
        End If
    End Sub

    Sub IPBColumn(ByVal IPBindex As Object)

        ' The hIPB, bIPB, sIPB, tIPB and rIPB fields read next are the ones in place after
        ' IPBData(IPBindex) runs.
        IPBData(IPBindex)
        hPColumn = hIPB
        bPColumn = bIPB
        sPColumn = sIPB
        tPColumn = tIPB
        rPColumn = rIPB
        ' The redraw and the BankData(4) entry happen only when solsalioControl2 is 2. The input
        ' limits below are set either way.
        If solsalioControl2 = 2 Then
            SetData()
            ' ChangedAll calls SetData again, so it runs twice on this path. BankData(4) is
            ' written only after the redraw.
            ChangedAll()
            BankData(4) = IPBindex
        End If
        ' The web plate may be no taller than the clear depth between the flanges and root radii.
        ' With h 300, t 19 and r 27 that is 300 - 92 = 208.
        hWPlateColumnNumericUpDown.Maximum = hIPB - 2 * (tIPB + rIPB)
        ' With b 300 and t 19, the flange plate limit is 300 + 38 = 338.
        bFPlateColumnNumericUpDown.Maximum = bIPB + 2 * tIPB
    End Sub

    Sub IPEColumn(ByVal IPEindex As Object)
        IPEData(IPEindex)
        hPColumn = hIPE
        bPColumn = bIPE
        sPColumn = sIPE
        tPColumn = tIPE
        rPColumn = rIPE
        If solsalioControl2 = 2 Then
            SetData()
            ChangedAll()
            BankData(5) = IPEindex
        End If
        ' The same clear-depth limit as for IPB sections, here taken from the copied IPE values.
        hWPlateColumnNumericUpDown.Maximum = hPColumn - 2 * (tPColumn + rPColumn)
        If IPE2ColumnToolStripButton2En.Checked Then
            ' For two IPE sections with a11 200, b 150 and t 10, the limits are a maximum of 370
            ' and a minimum of 200 - 150 + 20 = 70.
            bFPlateColumnNumericUpDown.Maximum = bPColumn + a11 + 2 * tPColumn
            bFPlateColumnNumericUpDown.Minimum = a11 - bPColumn + 2 * tPColumn
        End If
        ' With neither button checked, the flange plate limits keep their earlier values.
        If IPE3ColumnToolStripButton2En.Checked Then
            ' For three IPE sections with a11 200, b 150 and t 10, the maximum is 150 + 420 = 570
            ' and the minimum is 420 - 150 = 270.
            bFPlateColumnNumericUpDown.Maximum = bPColumn + 2 * (a11 + tPColumn)
            bFPlateColumnNumericUpDown.Minimum = 2 * (a11 + tPColumn) - bPColumn
        End If
    End Sub
End Class
