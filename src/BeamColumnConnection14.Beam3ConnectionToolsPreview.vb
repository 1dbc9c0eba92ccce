' Draws a scaled preview of beam-3 connection plates, stiffeners and angles onto a control that is
' passed in. A scale is fitted from the control size and the given drawing extents, and the grid
' is drawn about the centre. Each checked toolbar button then adds its own part with a thickness
' label, and parts from several checked buttons overlap on the same surface. Dimensions come from
' form-level fields, and a part whose thickness is not positive is drawn with Pen19/Brush15 and
' the flag "No" rather than Pen03/Brush12 and "Yes".
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parameters have no type, so they are Object and members such as Width are resolved at
    ''' run time. dX and dY are the extents to fit, and Zoom enlarges or shrinks that fit.
    ''' </summary>
    Public Sub Beam3ConnectionTools(ByVal DrawPlatForm, ByVal dX, ByVal dY, ByVal Zoom)
        Dim kX As Single = Zoom * DrawPlatForm.Width / dX
        Dim kY As Single = Zoom * DrawPlatForm.Height / dY
        ' Taking the smaller factor keeps both extents inside the control. For example, a 400x300
        ' control with dX=200, dY=100 and Zoom=1 gives kX=2 and kY=3, so myScale=2. Because "/" is
        ' floating division, a zero dX makes kX infinite and leaves kY to decide.
        Dim myScale As Single = Math.Min(kX, kY)
        Dim myG As System.Drawing.Graphics
        Dim Myfont As System.Drawing.Font
        Dim xD, yD As Single
        Dim columnsectionID$, eorderSC2$
        ' This surface draws straight onto the control and is disposed at the end. The control's
        ' own Paint does not keep what is drawn here.
        myG = DrawPlatForm.CreateGraphics
        myG.Clear(Color.Azure)
        myG.ScaleTransform(myScale, myScale)
        ' Dividing by the scale gives the control size in drawing units. Their halves are
        ' therefore the visible centre after ScaleTransform.
        Dim W As Single = DrawPlatForm.Width / myScale
        Dim H As Single = DrawPlatForm.Height / myScale

        Dim xO, yO As Single
        xO = W / 2
        yO = H / 2
        DrawChessLine(myG, DrawPlatForm, Pen17, myScale, xO, yO)

        ' The size is divided by the scale so the label appears about 10 points high on screen,
        ' whatever the zoom.
        Myfont = New System.Drawing.Font("Microsoft Sans Seri", 10 / myScale, FontStyle.Bold)

        If Plate0Beam3ToolStripButton.Checked = True Then
            xD = xO : yD = yO
            ' The start point is moved up from the centre by myScale times half the summed plate
            ' lengths. For example, lengths 100+50+100 with myScale 2 give yD = yO - 250.
            yD = yO - myScale * (L1BottomBeam3 + L2BottomBeam3 + L3BottomBeam3) / 2

            ' A positive thickness selects the "present" pen, brush and flag. Zero or a negative
            ' thickness selects the alternate style.
            If t1BottomBeam3 > 0 Then
                DrawPlate4031(myG, Pen03, myScale, Brush12, xD, yD, b2BottomBeam3, b1BottomBeam3, L3BottomBeam3, L2BottomBeam3, L1BottomBeam3, 1, "Yes")
            Else
                DrawPlate4031(myG, Pen19, myScale, Brush15, xD, yD, b2BottomBeam3, b1BottomBeam3, L3BottomBeam3, L2BottomBeam3, L1BottomBeam3, 1, "No")
            End If
            ' Point 0,0 is the control's top-left corner, because the transform only scales.
            myG.DrawString("Plate Thickness =" & Str(t1BottomBeam3) & "mm", Myfont, Brush07, 0, 0, FormatH)

            LocalCoordinationAxis2(myG, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 2, 3, 1)
        End If

        If Plate1Beam3ToolStripButton.Checked = True Then
            xD = xO : yD = yO
            yD = yO - myScale * (L1TopBeam3 + L2TopBeam3 + L3TopBeam3) / 2

            If t1TopBeam3 > 0 Then
                DrawPlate4031(myG, Pen03, myScale, Brush12, xD, yD, b2TopBeam3, b1TopBeam3, L3TopBeam3, L2TopBeam3, L1TopBeam3, 1, "Yes")
            Else
                DrawPlate4031(myG, Pen19, myScale, Brush15, xD, yD, b2TopBeam3, b1TopBeam3, L3TopBeam3, L2TopBeam3, L1TopBeam3, 1, "No")
            End If
            myG.DrawString("Plate Thickness =" & Str(t1TopBeam3) & "mm", Myfont, Brush07, 0, 0, FormatH)

            LocalCoordinationAxis2(myG, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 2, 3, 1)
        End If

        If Plate2Beam3ToolStripButton.Checked = True Then
            ' The top-left corner is offset by half the width and height times myScale from the
            ' centre.
            xD = xO - myScale * b1Sbeam3 / 2 : yD = yO - myScale * h1Sbeam3 / 2

            ' Both the thickness and n1Sbeam3 must be positive for the "Yes" style. Only the last
            ' argument changes between the two calls.
            If t1Sbeam3 > 0 And n1Sbeam3 > 0 Then
                MainPlate(myG, Pen03, Brush12, myScale, xD, yD, b1Sbeam3, h1Sbeam3, 0, 0, 0, 0, b2Sbeam3, h2Sbeam3, 0, 0, 0, "Yes", "Yes")
            Else
                MainPlate(myG, Pen19, Brush15, myScale, xD, yD, b1Sbeam3, h1Sbeam3, 0, 0, 0, 0, b2Sbeam3, h2Sbeam3, 0, 0, 0, "Yes", "No")
            End If
            myG.DrawString("Plate Thickness =" & Str(t1Sbeam3) & "mm", Myfont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis1(myG, DrawPlatForm, 7, DrawPlatForm.Height - 10, 1, 2, 1)
        End If

        If Plate3Beam3ToolStripButton.Checked = True Then
            xD = xO - myScale * b1pBeam3 / 2 : yD = yO - myScale * h1pBeam3 / 2
            If t1pBeam3 > 0 Then
                DrawPlateH(myG, Pen03, myScale, Brush12, xD, yD, b1pBeam3, h1pBeam3, "Yes")
            Else
                DrawPlateH(myG, Pen19, myScale, Brush15, xD, yD, b1pBeam3, h1pBeam3, "No")
            End If
            myG.DrawString("Plate Thickness =" & Str(t1pBeam3) & "mm", Myfont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis1(myG, DrawPlatForm, 7, DrawPlatForm.Height - 10, 1, 2, 1)
        End If
        If Plate4Beam3ToolStripButton.Checked = True Then
            columnsectionID$ = ""
            xD = xO : yD = yO
            ' These checks run in sequence, so if several column buttons are checked the last one
            ' wins. If none is checked, the ID stays empty.
            If IPBColumnToolStripButtonEn.Checked = True Then columnsectionID$ = "lwPlate"
            If IPE2ColumnToolStripButtonEn.Checked = True Then columnsectionID$ = "lrwPlate2IPE"
            If IPE3ColumnToolStripButtonEn.Checked = True Then columnsectionID$ = "lrwPlate3IPE"

            If BoxColumnToolStripButtonEn.Checked = True Then columnsectionID$ = "lrwPlateBox"
            If IColumnToolStripButtonEn.Checked = True Then columnsectionID$ = "lrwPlateI"
            If PlusIColumnToolStripButtonEn.Checked = True Then columnsectionID$ = "lrwPlatePlusI"

            ' Either the bottom-left or the top-left stiffener thickness being positive selects
            ' the "Yes" style, even though this branch draws the bottom stiffener dimensions.
            If t1SCBottomBeam3Left > 0 Or t1SCTopBeam3Left > 0 Then
                DrawColumnStiffenerV2(myG, Pen03, Brush11, myScale, xD, yD, bSCBottomBeam3Left, b1SCBottomBeam3Left, h1SCBottomBeam3Left, bSCBottomBeam3Right, b1SCBottomBeam3Right, h1SCBottomBeam3Right, columnsectionID$, "Yes")

            Else
                DrawColumnStiffenerV2(myG, Pen19, Brush15, myScale, xD, yD, bSCBottomBeam3Left, b1SCBottomBeam3Left, h1SCBottomBeam3Left, bSCBottomBeam3Right, b1SCBottomBeam3Right, h1SCBottomBeam3Right, columnsectionID$, "No")

            End If
            ' The label shows only the bottom-left thickness, even when the style was chosen from
            ' the top one.
            myG.DrawString("Plate Thickness =" & Str(t1SCBottomBeam3Left) & "mm", Myfont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis1(myG, DrawPlatForm, 7, DrawPlatForm.Height - 10, 3, 2, 1)
        End If
        If Plate5Beam3ToolStripButton.Checked = True Then
            eorderSC2$ = ""
            xD = xO : yD = yO
            If IPBColumnToolStripButtonEn.Checked = True Then eorderSC2$ = "lwPlate"
            If IPE2ColumnToolStripButtonEn.Checked = True Then eorderSC2$ = "lrwPlate2IPE"
            If IPE3ColumnToolStripButtonEn.Checked = True Then eorderSC2$ = "lrwPlate3IPE"

            If BoxColumnToolStripButtonEn.Checked = True Then eorderSC2$ = "lrwPlateBox"
            If IColumnToolStripButtonEn.Checked = True Then eorderSC2$ = "lrwPlateI"
            If PlusIColumnToolStripButtonEn.Checked = True Then eorderSC2$ = "lrwPlatePlusI"


            ' This uses the same test as the bottom stiffener, so both previews always share one
            ' style.
            If t1SCBottomBeam3Left > 0 Or t1SCTopBeam3Left > 0 Then
                DrawColumnStiffenerV2(myG, Pen03, Brush11, myScale, xD, yD, bSCTopBeam3Left, b1SCTopBeam3Left, h1SCTopBeam3Left, bSCTopBeam3Right, b1SCTopBeam3Right, h1SCTopBeam3Right, eorderSC2$, "Yes")
            Else
                DrawColumnStiffenerV2(myG, Pen19, Brush15, myScale, xD, yD, bSCTopBeam3Left, b1SCTopBeam3Left, h1SCTopBeam3Left, bSCTopBeam3Right, b1SCTopBeam3Right, h1SCTopBeam3Right, eorderSC2$, "No")

            End If
            myG.DrawString("Plate Thickness =" & Str(t1SCTopBeam3Left) & "mm", Myfont, Brush07, 0, 0, FormatH)
            LocalCoordinationAxis1(myG, DrawPlatForm, 7, DrawPlatForm.Height - 10, 3, 2, 1)
        End If
        If AngleTopRightBeam3Button.Checked Then
            ' The anchor moves left and down from the centre by half the leg length times myScale.
            ' The other two angles shift in other directions.
            xD = xO - myScale * a1LAngleTopBeam3 / 2
            yD = yO + myScale * a1LAngleTopBeam3 / 2
            DrawAngleSectionTopRight(myG, myG, 1 * myScale, xD, yD, Pen03, Brush05, a1LAngleTopBeam3, s1LAngleTopBeam3, r1LAngleTopBeam3, r2LAngleTopBeam3, e1LAngleTopBeam3)
        End If
        If AngleBottomRightBeam3Button.Checked Then
            xD = xO - myScale * a1LAngleBottomBeam3 / 2
            yD = yO - myScale * a1LAngleBottomBeam3 / 2
            DrawAngleSectionBattomRight(myG, myG, 1 * myScale, xD, yD, Pen03, Brush05, a1LAngleBottomBeam3, s1LAngleBottomBeam3, r1LAngleBottomBeam3, r2LAngleBottomBeam3, e1LAngleBottomBeam3)
        End If
        If AngleWebBeam3Button.Checked Then
            xD = xO + myScale * a1LAngleWebBeam3 / 2
            yD = yO + myScale * a1LAngleWebBeam3 / 2
            DrawAngleSectionTopLeft(myG, myG, 1 * myScale, xD, yD, Pen03, Brush05, a1LAngleWebBeam3, s1LAngleWebBeam3, r1LAngleWebBeam3, r2LAngleWebBeam3, e1LAngleWebBeam3)
        End If
        ' Only the font and graphics created in this method are released. The shared pens, brushes
        ' and format belong to the form.
        Myfont.Dispose()
        myG.Dispose()
    End Sub

End Class
