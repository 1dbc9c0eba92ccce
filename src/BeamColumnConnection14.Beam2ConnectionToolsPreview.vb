' Draws a scaled preview of beam 2 connection parts onto a given control, using dimension fields
' and pens, brushes and drawing helpers that the form supplies. Beam2ConnectionTools fits the
' drawing to the control and clears it to Azure. It then draws the centre axes and adds one part
' for each checked toolbar button. Several checked buttons draw on top of one another, because the
' surface is cleared only once. A positive thickness selects one pen, brush and "Yes" flag; zero
' or less selects the alternative style and "No". The drawing goes through a temporary Graphics
' from CreateGraphics, so the next repaint of the control erases it.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parameters are untyped, so DrawPlatForm is late-bound and must expose Width, Height and
    ''' CreateGraphics. A zero dX or dY makes one of the fit ratios infinite, and Math.Min then
    ''' takes the other ratio.
    ''' </summary>
    Public Sub Beam2ConnectionTools(ByVal DrawPlatForm, ByVal dX, ByVal dY, ByVal Zoom)
        '
        'dX is the width of the End-plate
        'dY is the height of the End Plate
        'Zoom should be smaller than 1, the smaller the zoom,the smaller the dwg will show
        '
        'Define auxially local axis and  platform myScale
        Dim myScale As Single, DimX As Single, DimY As Single
        Dim g As Graphics
        ' Takes the smaller ratio so the part fits in both directions. For example, a 400 by 300
        ' area with dX 200, dY 100 and Zoom 0.8 gives 1.6 and 2.4, so myScale is 1.6.
        myScale = Math.Min(CSng(Zoom * DrawPlatForm.Width / dX), CSng(Zoom * DrawPlatForm.Height / dY))
        'Charge Graphics g
        g = DrawPlatForm.CreateGraphics
        g.Clear(Color.Azure)
        ' From here on, coordinates and sizes are in part units, and each unit is drawn myScale
        ' pixels wide.
        g.ScaleTransform(myScale, myScale)
        ' Drawing area size in part units. With width 400 and myScale 1.6, DimX is 250 and MidDX is
        ' 125.
        DimX = DrawPlatForm.Width / myScale
        DimY = DrawPlatForm.Height / myScale
        'Define Axis Origine
        Dim MidDX As Single = DimX / 2
        Dim MidDY As Single = DimY / 2
        'Draw axes to show the boundary of the platform
        DrawChessLine(g, DrawPlatForm, Pen17, myScale, MidDX, MidDY)
        'Define Font Settings
        Dim drawFont As Font = New Font("Microsoft Sans Seri", 10 / myScale, FontStyle.Bold)
        Dim dX0, dY0 As Single 'LUP of base-plate or Diaphragm
        Dim StrBEnd As String = "" 'String Type of column sc
        Dim StrTEnd As String = "" 'String Type of column sc
        '=====Draw Web Plates==========================================================
        '=======Beam2===================================================================
        '==============Draw end-plates for beam2=======================================
        If Plate0Beam2ToolStripButton.Checked = True Then
            ' Shifts the plate start left of centre by half of its three lengths L1 + L2 + L3,
            ' multiplied by myScale, while the plate stays vertically at the centre line.
            dX0 = MidDX - myScale * (L1BottomBeam2 + L2BottomBeam2 + L3BottomBeam2) / 2
            dY0 = MidDY
            ' Both branches pass the lengths in the order L3, L2, L1 and the widths as b2, b1;
            ' only the pen, brush and flag depend on the thickness.
            If t1BottomBeam2 > 0 Then DrawPlate4030(g, Pen03, myScale, Brush12, dX0, dY0, b2BottomBeam2, b1BottomBeam2, L3BottomBeam2, L2BottomBeam2, L1BottomBeam2, 1, "Yes") Else DrawPlate4030(g, Pen19, myScale, Brush15, dX0, dY0, b2BottomBeam2, b1BottomBeam2, L3BottomBeam2, L2BottomBeam2, L1BottomBeam2, 1, "No")
            ' Every label is drawn at 0,0 with FormatH, so when several buttons are checked their
            ' labels land on the same spot.
            g.DrawString("Plate Thickness =" + Str(t1BottomBeam2) + "mm", drawFont, Brush07, 0, 0, FormatH)
            ' Places the axis marker 10 units in from the lower-right corner. Plates 0 to 3 use
            ' this corner, but plates 0 and 1 pass 2,3,1 while plates 2 and 3 pass 1,3,1.
            LocalCoordinationAxis2(g, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 2, 3, 1)
        End If
        If Plate1Beam2ToolStripButton.Checked = True Then
            dX0 = MidDX - myScale * (L1TopBeam2 + L2TopBeam2 + L3TopBeam2) / 2
            dY0 = MidDY
            If t1TopBeam2 > 0 Then DrawPlate4030(g, Pen03, myScale, Brush12, dX0, dY0, b2TopBeam2, b1TopBeam2, L3TopBeam2, L2TopBeam2, L1TopBeam2, 1, "Yes") Else DrawPlate4030(g, Pen19, myScale, Brush15, dX0, dY0, b2TopBeam2, b1TopBeam2, L3TopBeam2, L2TopBeam2, L1TopBeam2, 1, "No")
            g.DrawString("Plate Thickness =" + Str(t1TopBeam2) + "mm", drawFont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis2(g, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 2, 3, 1)
        End If
        '==============Draw End Plate for Beam2=======================================
        If Plate2Beam2ToolStripButton.Checked = True Then
            ' Centres the plate on both axes by stepping back half of b1 and half of h1, each
            ' multiplied by myScale.
            dX0 = MidDX - myScale * b1Sbeam2 / 2
            dY0 = MidDY - myScale * h1Sbeam2 / 2
            ' The plate counts as defined only when both the thickness and n1Sbeam2 are positive.
            ' The many zeros are arguments this preview does not use.
            If t1Sbeam2 > 0 And n1Sbeam2 > 0 Then MainPlate(g, Pen03, Brush12, myScale, dX0, dY0, b1Sbeam2, h1Sbeam2, 0, 0, 0, 0, 0, 0, b2Sbeam2, h2Sbeam2, 0, "Yes", "Yes") Else MainPlate(g, Pen19, Brush15, myScale, dX0, dY0, b1Sbeam2, h1Sbeam2, 0, 0, 0, 0, 0, 0, b2Sbeam2, h2Sbeam2, 0, "Yes", "No")
            g.DrawString("Plate Thickness =" + Str(t1Sbeam2) + "mm", drawFont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis2(g, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 1, 3, 1)
        End If
        '==============Draw Diaphragms======================================================
        If Plate3Beam2ToolStripButton.Checked = True Then
            dX0 = MidDX - myScale * b1pBeam2 / 2
            dY0 = MidDY - myScale * h1pBeam2 / 2
            If t1pBeam2 > 0 Then DrawPlateH(g, Pen03, myScale, Brush12, dX0, dY0, b1pBeam2, h1pBeam2, "Yes") Else DrawPlateH(g, Pen19, myScale, Brush15, dX0, dY0, b1pBeam2, h1pBeam2, "No")
            g.DrawString("Plate Thickness =" + Str(t1pBeam2) + "mm", drawFont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis2(g, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 1, 3, 1)
        End If
        '==========Draw Beam2 Stiffeners=================================================
        If Plate4Beam2ToolStripButton.Checked = True Then
            ' Reset so that the end type stays empty when no column button is checked. If more
            ' than one is checked, the last matching line wins, with PlusI taking precedence over
            ' all the others.
            StrBEnd = ""
            dX0 = MidDX
            dY0 = MidDY
            If IPBColumnToolStripButtonEn.Checked = True Then StrBEnd = "lwPlate"
            If IPE2ColumnToolStripButtonEn.Checked = True Then StrBEnd = "lrwPlate2IPE"
            If IPE3ColumnToolStripButtonEn.Checked = True Then StrBEnd = "lrwPlate3IPE"
            If BoxColumnToolStripButtonEn.Checked = True Then StrBEnd = "lrwPlateBox"
            If IColumnToolStripButtonEn.Checked = True Then StrBEnd = "lrwPlateI"
            If PlusIColumnToolStripButtonEn.Checked = True Then StrBEnd = "lrwPlatePlusI"
            ' The style test looks at the left thickness of either the bottom or the top
            ' stiffener. So the bottom stiffener is drawn in the "Yes" style when only the top one
            ' has a thickness.
            If t1SCBottomBeam2Left > 0 Or t1SCTopBeam2Left > 0 Then DrawColumnStiffenerV2(g, Pen03, Brush11, myScale, dX0, dY0, bSCBottomBeam2Left, b1SCBottomBeam2Left, h1SCBottomBeam2Left, bSCBottomBeam2Right, b1SCBottomBeam2Right, h1SCBottomBeam2Right, StrBEnd, "Yes") Else DrawColumnStiffenerV2(g, Pen19, Brush15, myScale, dX0, dY0, bSCBottomBeam2Left, b1SCBottomBeam2Left, h1SCBottomBeam2Left, bSCBottomBeam2Right, b1SCBottomBeam2Right, h1SCBottomBeam2Right, StrBEnd, "No")
            ' Only the bottom-left thickness is shown, even though right-side dimensions are drawn
            ' too.
            g.DrawString("Plate Thickness =" + Str(t1SCBottomBeam2Left) + "mm", drawFont, Brush07, 0, 0, FormatH)
            ' Stiffeners use the other axis helper, anchored 7 units from the left edge with order
            ' 3,2,1.
            LocalCoordinationAxis1(g, DrawPlatForm, 7, DrawPlatForm.Height - 10, 3, 2, 1)
        End If
        If Plate5Beam2ToolStripButton.Checked = True Then
            StrTEnd = ""
            dX0 = MidDX
            dY0 = MidDY
            If IPBColumnToolStripButtonEn.Checked = True Then StrTEnd = "lwPlate"
            If IPE2ColumnToolStripButtonEn.Checked = True Then StrTEnd = "lrwPlate2IPE"
            If IPE3ColumnToolStripButtonEn.Checked = True Then StrTEnd = "lrwPlate3IPE"
            If BoxColumnToolStripButtonEn.Checked = True Then StrTEnd = "lrwPlateBox"
            If IColumnToolStripButtonEn.Checked = True Then StrTEnd = "lrwPlateI"
            If PlusIColumnToolStripButtonEn.Checked = True Then StrTEnd = "lrwPlatePlusI"
            ' Mirrors the bottom stiffener block, with the same either-thickness style test, using
            ' the top dimensions and StrTEnd.
            If t1SCTopBeam2Left > 0 Or t1SCBottomBeam2Left > 0 Then DrawColumnStiffenerV2(g, Pen03, Brush11, myScale, dX0, dY0, bSCTopBeam2Left, b1SCTopBeam2Left, h1SCTopBeam2Left, bSCTopBeam2Right, b1SCTopBeam2Right, h1SCTopBeam2Right, StrTEnd, "Yes") Else DrawColumnStiffenerV2(g, Pen19, Brush15, myScale, dX0, dY0, bSCTopBeam2Left, b1SCTopBeam2Left, h1SCTopBeam2Left, bSCTopBeam2Right, b1SCTopBeam2Right, h1SCTopBeam2Right, StrTEnd, "No")
            g.DrawString("Plate Thickness =" + Str(t1SCTopBeam2Left) + "mm", drawFont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis1(g, DrawPlatForm, 7, DrawPlatForm.Height - 10, 3, 2, 1)
        End If
        '=======Draw Angle Beam2=================================================
        If AngleTopLeftBeam2Button.Checked = True Then
            ' Offsets the angle from the centre by half its leg a1 (times myScale) in both
            ' directions. For example, a1 = 100 with myScale 1.6 moves it 80 right and 80 down.
            dX0 = MidDX + myScale * a1LAngleTopBeam2 / 2 : dY0 = MidDY + myScale * a1LAngleTopBeam2 / 2
            ' The same Graphics is passed twice, and the scale argument is myScale unchanged.
            Call DrawAngleSectionTopLeft(g, g, 1 * myScale, dX0, dY0, Pen03, Brush05, a1LAngleTopBeam2, s1LAngleTopBeam2, r1LAngleTopBeam2, r2LAngleTopBeam2, e1LAngleTopBeam2)
        End If
        If AngleBottomLeftBeam2Button.Checked = True Then
            ' The bottom angle moves up instead of down, so it mirrors the top angle about the
            ' horizontal centre line.
            dX0 = MidDX + myScale * a1LAngleBottomBeam2 / 2 : dY0 = MidDY - myScale * a1LAngleBottomBeam2 / 2
            Call DrawAngleSectionBattomLeft(g, g, 1 * myScale, dX0, dY0, Pen03, Brush05, a1LAngleBottomBeam2, s1LAngleBottomBeam2, r1LAngleBottomBeam2, r2LAngleBottomBeam2, e1LAngleBottomBeam2)
        End If
        If AngleWebBeam2Button.Checked = True Then
            dX0 = MidDX + myScale * a1LAngleWebBeam2 / 2 : dY0 = MidDY + myScale * a1LAngleWebBeam2 / 2
            ' The web angle reuses the top-left routine and offset, only with its own dimension
            ' fields.
            Call DrawAngleSectionTopLeft(g, g, 1 * myScale, dX0, dY0, Pen03, Brush05, a1LAngleWebBeam2, s1LAngleWebBeam2, r1LAngleWebBeam2, r2LAngleWebBeam2, e1LAngleWebBeam2)
        End If
        ' Both objects are created in this method, so it releases them once drawing is finished.
        drawFont.Dispose()
        g.Dispose()
    End Sub
End Class
