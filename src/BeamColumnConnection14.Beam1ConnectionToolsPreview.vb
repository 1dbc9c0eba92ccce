' Draws a scaled preview of the beam-1 connection parts whose tool-strip buttons are checked.
' Beam1ConnectionTools derives one uniform scale from the surface size and the model extents,
' clears the surface and draws a grid, then runs an independent block for each button: plates,
' column stiffeners and angle sections. Every checked block draws onto the same surface, so a
' later one draws over an earlier one. The plate and stiffener blocks pick the pen, the brush and
' a "Yes"/"No" flag from whether a thickness is positive, print that thickness at the top-left
' corner and add a local axis marker. All blocks share one Graphics and one Font, which are
' disposed at the end.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Sub Beam1ConnectionTools(ByVal DrawPlatForm, ByVal dX, ByVal dY, ByVal Zoom)

        ' kX and kY are surface pixels per model unit in each direction, times Zoom. For example,
        ' Width 400, dX 200 and Zoom 0.9 give kX 1.8, and Height 300, dY 200 give kY 1.35, so
        ' myScale is 1.35 and the whole extent fits without distortion.
        Dim kX As Single = Zoom * DrawPlatForm.Width / dX
        Dim kY As Single = Zoom * DrawPlatForm.Height / dY
        Dim myScale As Single = Math.Min(kX, kY)
        ' CreateGraphics draws straight onto the control, so anything drawn here is lost when the
        ' control next repaints.
        Dim newGraphics As Graphics = DrawPlatForm.CreateGraphics()
        newGraphics.Clear(Color.Azure)
        ' After this transform, coordinates are in model units, so the surface size is divided by
        ' myScale to give its size in those units. With the numbers above, 400/1.35 is about
        ' 296.3, and the centre Width2 is about 148.1.
        newGraphics.ScaleTransform(myScale, myScale)
        Dim Width1 As Single = DrawPlatForm.Width / myScale
        Dim Height1 As Single = DrawPlatForm.Height / myScale
        Dim Width2 As Single = Width1 / 2
        Dim Height2 As Single = Height1 / 2
        DrawChessLine(newGraphics, DrawPlatForm, Pen17, myScale, Width2, Height2)
        ' Dividing the size by myScale cancels the transform, so the text comes out at roughly 10
        ' points on screen.
        Dim myFont As New Font("Microsoft Sans Seri", 10 / myScale, FontStyle.Bold)
        Dim xD, yD As Single
        Dim Orient1, Orient2 As String
        If (Plate0Beam1ToolStripButton.Checked) Then
            ' The start x is the centre moved left by half of L1+L2+L3 times myScale. With myScale
            ' 1.35 and lengths that sum to 100, xD is 148.1 - 67.5 = 80.6.
            xD = Width2 - myScale * (L1BottomBeam1 + L2BottomBeam1 + L3BottomBeam1) / 2
            yD = Height2
            ' A positive thickness picks Pen03, Brush12 and "Yes". Zero or a negative thickness
            ' picks Pen19, Brush15 and "No".
            If t1BottomBeam1 > 0 Then
                Call DrawPlate4030(newGraphics, Pen03, myScale, Brush12, xD, yD, b1BottomBeam1, b2BottomBeam1, L1BottomBeam1, L2BottomBeam1, L3BottomBeam1, 1, "Yes")
            Else
                Call DrawPlate4030(newGraphics, Pen19, myScale, Brush15, xD, yD, b1BottomBeam1, b2BottomBeam1, L1BottomBeam1, L2BottomBeam1, L3BottomBeam1, 1, "No")
            End If
            ' The label sits at the transformed origin, the top-left corner. Str puts a leading
            ' space before a non-negative number, giving "Plate Thickness = 12mm".
            newGraphics.DrawString("Plate Thickness =" & Str(t1BottomBeam1) & "mm", myFont, Brush07, 0, 0, FormatH)
            ' The marker is placed 10 pixels in from the bottom-right corner. The trailing numbers
            ' vary by block: 2,3,1 for the top and bottom plates, 1,3,1 for the Sbeam and p
            ' plates, and 3,2,1 for the stiffeners.
            Call LocalCoordinationAxis2(newGraphics, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 2, 3, 1)
        End If
        If (Plate1Beam1ToolStripButton.Checked) Then
            xD = Width2 - myScale * (L1TopBeam1 + L2TopBeam1 + L3TopBeam1) / 2
            yD = Height2
            If t1TopBeam1 > 0 Then
                Call DrawPlate4030(newGraphics, Pen03, myScale, Brush12, xD, yD, b1TopBeam1, b2TopBeam1, L1TopBeam1, L2TopBeam1, L3TopBeam1, 1, "Yes")
            Else
                Call DrawPlate4030(newGraphics, Pen19, myScale, Brush15, xD, yD, b1TopBeam1, b2TopBeam1, L1TopBeam1, L2TopBeam1, L3TopBeam1, 1, "No")
            End If
            newGraphics.DrawString("Plate Thickness =" & Str(t1TopBeam1) & "mm", myFont, Brush07, 0, 0, FormatH)
            Call LocalCoordinationAxis2(newGraphics, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 2, 3, 1)
        End If
        If (Plate2Beam1ToolStripButton.Checked) Then
            xD = Width2 - myScale * b1Sbeam1 / 2
            yD = Height2 - myScale * h1Sbeam1 / 2
            ' Both the thickness and n1Sbeam1 must be positive. Only the last flag changes with
            ' this test.
            If t1Sbeam1 > 0 And n1Sbeam1 > 0 Then
                Call MainPlate(newGraphics, Pen03, Brush12, myScale, xD, yD, b1Sbeam1, h1Sbeam1, 0, 0, 0, 0, b2Sbeam1, h2Sbeam1, 0, 0, 0, "Yes", "Yes")
            Else
                Call MainPlate(newGraphics, Pen19, Brush15, myScale, xD, yD, b1Sbeam1, h1Sbeam1, 0, 0, 0, 0, b2Sbeam1, h2Sbeam1, 0, 0, 0, "Yes", "No")
            End If
            newGraphics.DrawString("Plate Thickness =" & Str(t1Sbeam1) & "mm", myFont, Brush07, 0, 0, FormatH)
            Call LocalCoordinationAxis2(newGraphics, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 1, 3, 1)
        End If
        If (Plate3Beam1ToolStripButton.Checked) Then
            xD = Width2 - myScale * b1pBeam1 / 2
            yD = Height2 - myScale * h1pBeam1 / 2
            If t1pBeam1 > 0 Then
                Call DrawPlateH(newGraphics, Pen03, myScale, Brush12, xD, yD, b1pBeam1, h1pBeam1, "Yes")
            Else
                Call DrawPlateH(newGraphics, Pen19, myScale, Brush15, xD, yD, b1pBeam1, h1pBeam1, "No")
            End If
            newGraphics.DrawString("Plate Thickness =" & Str(t1pBeam1) & "mm", myFont, Brush07, 0, 0, FormatH)
            Call LocalCoordinationAxis2(newGraphics, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 1, 3, 1)
        End If
        If (Plate4Beam1ToolStripButton.Checked) Then
            Orient1 = ""
            xD = Width2
            yD = Height2
            ' The checks run in sequence, so if several column buttons are checked the last one
            ' wins, which is PlusI. If none is checked, Orient1 stays empty.
            If IPBColumnToolStripButtonEn.Checked Then Orient1 = "lwPlate"
            If IPE2ColumnToolStripButtonEn.Checked Then Orient1 = "lrwPlate2IPE"
            If IPE3ColumnToolStripButtonEn.Checked Then Orient1 = "lrwPlate3IPE"
            If BoxColumnToolStripButtonEn.Checked Then Orient1 = "lrwPlateBox"
            If IColumnToolStripButtonEn.Checked Then Orient1 = "lrwPlateI"
            If PlusIColumnToolStripButtonEn.Checked Then Orient1 = "lrwPlatePlusI"
            ' Either the top or the bottom left thickness turns on the filled style. The label,
            ' however, shows only the bottom-left thickness.
            If t1SCTopBeam1Left > 0 Or t1SCBottomBeam1Left > 0 Then
                Call DrawColumnStiffenerV2(newGraphics, Pen03, Brush11, myScale, xD, yD, bSCBottomBeam1Left, b1SCBottomBeam1Left, h1SCBottomBeam1Left, bSCBottomBeam1Right, b1SCBottomBeam1Right, h1SCBottomBeam1Right, Orient1, "Yes")
            Else
                Call DrawColumnStiffenerV2(newGraphics, Pen19, Brush15, myScale, xD, yD, bSCBottomBeam1Left, b1SCBottomBeam1Left, h1SCBottomBeam1Left, bSCBottomBeam1Right, b1SCBottomBeam1Right, h1SCBottomBeam1Right, Orient1, "No")
            End If
            newGraphics.DrawString("Plate Thickness =" & Str(t1SCBottomBeam1Left) & "mm", myFont, Brush07, 0, 0, FormatH)
            ' This axis marker sits near the bottom-left corner, at x = 7.
            Call LocalCoordinationAxis1(newGraphics, DrawPlatForm, 7, DrawPlatForm.Height - 10, 3, 2, 1)
        End If
        If (Plate5Beam1ToolStripButton.Checked) Then
            Orient2 = ""
            xD = Width2
            yD = Height2
            If IPBColumnToolStripButtonEn.Checked Then Orient2 = "lwPlate"
            If IPE2ColumnToolStripButtonEn.Checked Then Orient2 = "lrwPlate2IPE"
            If IPE3ColumnToolStripButtonEn.Checked Then Orient2 = "lrwPlate3IPE"
            If BoxColumnToolStripButtonEn.Checked Then Orient2 = "lrwPlateBox"
            If IColumnToolStripButtonEn.Checked Then Orient2 = "lrwPlateI"
            If PlusIColumnToolStripButtonEn.Checked Then Orient2 = "lrwPlatePlusI"
            ' This uses the same condition as the bottom stiffener block, with top dimensions
            ' passed in its place.
            If t1SCTopBeam1Left > 0 Or t1SCBottomBeam1Left > 0 Then
                Call DrawColumnStiffenerV2(newGraphics, Pen03, Brush11, myScale, xD, yD, bSCTopBeam1Left, b1SCTopBeam1Left, h1SCTopBeam1Left, bSCTopBeam1Right, b1SCTopBeam1Right, h1SCTopBeam1Right, Orient2, "Yes")
            Else
                Call DrawColumnStiffenerV2(newGraphics, Pen19, Brush15, myScale, xD, yD, bSCTopBeam1Left, b1SCTopBeam1Left, h1SCTopBeam1Left, bSCTopBeam1Right, b1SCTopBeam1Right, h1SCTopBeam1Right, Orient2, "No")
            End If
            newGraphics.DrawString("Plate Thickness =" & Str(t1SCTopBeam1Left) & "mm", myFont, Brush07, 0, 0, FormatH)
            Call LocalCoordinationAxis1(newGraphics, DrawPlatForm, 7, DrawPlatForm.Height - 10, 3, 2, 1)
        End If
        ' The angle blocks always use Pen03 and Brush05 and print no thickness. Each one shifts
        ' its anchor by half the leg a1 times myScale: the top-right angle moves left and down,
        ' the bottom-right angle moves left and up, and the web angle moves right and down.
        If (AngleTopRightBeam1Button.Checked) Then
            xD = Width2 - myScale * a1LAngleTopBeam1 / 2
            yD = Height2 + myScale * a1LAngleTopBeam1 / 2
            DrawAngleSectionTopRight(newGraphics, newGraphics, 1 * myScale, xD, yD, Pen03, Brush05, a1LAngleTopBeam1, s1LAngleTopBeam1, r1LAngleTopBeam1, r2LAngleTopBeam1, e1LAngleTopBeam1)
        End If
        If (AngleBottomRightBeam1Button.Checked) Then
            xD = Width2 - myScale * a1LAngleBottomBeam1 / 2
            yD = Height2 - myScale * a1LAngleBottomBeam1 / 2
            DrawAngleSectionBattomRight(newGraphics, newGraphics, 1 * myScale, xD, yD, Pen03, Brush05, a1LAngleBottomBeam1, s1LAngleBottomBeam1, r1LAngleBottomBeam1, r2LAngleBottomBeam1, e1LAngleBottomBeam1)
        End If
        If (AngleWebBeam1Button.Checked) Then
            xD = Width2 + myScale * a1LAngleWebBeam1 / 2
            yD = Height2 + myScale * a1LAngleWebBeam1 / 2
            DrawAngleSectionTopLeft(newGraphics, newGraphics, 1 * myScale, xD, yD, Pen03, Brush05, a1LAngleWebBeam1, s1LAngleWebBeam1, r1LAngleWebBeam1, r2LAngleWebBeam1, e1LAngleWebBeam1)
        End If
        ' Both objects are released only after every block has drawn, since they are all drawn
        ' with the same Graphics and Font.
        myFont.Dispose()
        newGraphics.Dispose()

    End Sub

End Class
