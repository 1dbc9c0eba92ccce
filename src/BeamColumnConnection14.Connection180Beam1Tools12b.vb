' Draws a cross-section of a beam-to-column connection by choosing, from checkbox and toolbar
' states, which plates, flanges, stiffeners and angles to paint and where. Every position is found
' from the centre point Xc, Yc plus model dimensions multiplied by DrawScale. The result is then
' passed to the shared drawing helpers DrawPlateH, DrawPlateV, MainPlate and the DrawAngleView
' routines. Two blocks run independently: column-side parts when ColumnTools is "Yes", and
' beam-side parts when BeamTools is "Yes". The variables x and y are not declared in the method,
' so each helper call uses whatever values were assigned just before it.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class BeamColumnConnection14

  Inherits System.Windows.Forms.Form

#Region " Connection Scale"
  ''' <summary>
  ''' The parameters are untyped, so they are late-bound Objects. Screen Y grows downward, so
  ''' subtracting from Yc moves a part up, and adding to it moves a part down. The flags match only
  ''' the exact string "Yes".
  ''' </summary>
  Sub Connection180Beam1Tools12b(ByVal ev, ByVal Brush0, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Brush4, ByVal Brush5, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal ColumnTools, ByVal BeamTools)

    'CrossSection Articles
    If ColumnTools = "Yes" Then

      '------------ Beam1 Beam(s) ----------------------------------------------------------------

      '.Beam1 Plate5 (StiffenerLeft)
      If Plate5Beam1CheckBox.Checked = True Then
        ' The plate's lower edge lands on the beam's top face. The plate is as wide as the column
        ' box and is centred on Xc. Example: hBeam1=300, t1SCTopBeam1Left=10, DrawScale=0.5 gives
        ' y=Yc-155, and the lower edge sits at Yc-150.
        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
          y = Yc - DrawScale * (t1SCTopBeam1Left + hBeam1 / 2)
          x = Xc - DrawScale * hWboxIColumn / 2
          DrawPlateH(ev, Pen, DrawScale, Brush4, x, y, hWboxIColumn, t1SCTopBeam1Left, "No")
        End If
      End If

      'Plate4 (.Beam1 Beam BottomFlange)
      If Plate4Beam1CheckBox.Checked = True Then
        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
          ' The plate's top edge starts at the beam's bottom face and the plate extends downward
          ' by its thickness.
          y = Yc + DrawScale * hBeam1 / 2
          x = Xc - DrawScale * hWboxIColumn / 2
          DrawPlateH(ev, Pen, DrawScale, Brush4, x, y, hWboxIColumn, t1SCBottomBeam1Left, "No")
        End If
      End If

      '.Beam1 Web plate6
      '------------ .Beam1 Web ------------------------------------------------------------------
      'Plate4 (.Beam1 Beam BottomFlange)
      If Plate4Beam1CheckBox.Checked = True Then
        'Plate5 (.Beam1 Beam UpperFlange)
        If Plate5Beam1CheckBox.Checked = True Then
          'Plate6 (.Beam1 Beam Web)
          If Plate6Beam1CheckBox.Checked = True Then

            ' The web plates need all three plate checkboxes, and PlateGap is in model units. The
            ' plate height is reduced by PlateGap and the plate is centred on Yc. Example:
            ' hBeam1=300 gives a height of 296, leaving 2 clear above and 2 clear below.
            Dim PlateGap As Single = 4
            Dim hPlate6Beam1 As Single = hBeam1 - PlateGap


            y = Yc - DrawScale * (hBeam1 - PlateGap) / 2
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
              ' The left plate ends PlateGap short of the column web's left face at
              ' tWboxImColumn/2. The right plate starts PlateGap beyond the web's right face,
              ' which keeps both plates clear of the web.
              x = Xc - DrawScale * (tWboxImColumn / 2 + bSCBeam1Right + PlateGap)
              MainPlate(ev, Pen, Brush4, DrawScale, x, y, bSCBeam1Right, hPlate6Beam1, 0, 0, b1SCBeam1Right, h1SCBeam1Right, b1SCBeam1Right, h1SCBeam1Right, 0, 0, 0, "Yes", "No")

              x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
              MainPlate(ev, Pen, Brush4, DrawScale, x, y, bSCBeam1Left, hPlate6Beam1, b1SCBeam1Left, h1SCBeam1Left, 0, 0, 0, 0, b1SCBeam1Left, h1SCBeam1Left, 0, "Yes", "No")
            End If
          End If
        End If
      End If

      '------------ .Beam1 Web ------------------------------------------------------------------

      '------------ .Beam1 Beam(s) ------------------------------------------------------------------

    End If

    ' This block is evaluated separately from the column block, so both sets can appear in one
    ' drawing.
    If BeamTools = "Yes" Then

      Dim bPlate3Beam1 As Single = 4

      '------------ .Beam1 Flanges ----------------------------------------------------------------
      'Plate1 (.Beam1 Beam UpperFlange)
      If Plate1Beam1CheckBox.Checked = True Then
        ' Each flange is centred horizontally on Xc. The top flange sits above the beam depth and
        ' the bottom flange sits below it.
        x = Xc - DrawScale * b1TopBeam1 / 2
        y = Yc - DrawScale * (t1TopBeam1 + hBeam1 / 2)
        DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b1TopBeam1, t1TopBeam1, "No")
      End If
      'Plate0 (Beam1 Beam BottomFlange)
      If Plate0Beam1CheckBox.Checked = True Then
        x = Xc - DrawScale * b1BottomBeam1 / 2
        y = Yc + DrawScale * hBeam1 / 2
        DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b1BottomBeam1, t1BottomBeam1, "No")
      End If

      '------------ .Beam1 Flanges ----------------------------------------------------------------

      '------------ .Beam1 Web ----------------------------------------------------------------
      'Web Plates Fin
      'Plate3 (ExtendBeam1)
      If Plate3Beam1CheckBox.Checked = True Then
        ' The fin plates are vertically centred on Yc and drawn with width t1pBeam1 and height
        ' h1pBeam1. Each section toggle is tested separately, so every toggle that is checked adds
        ' its own plates.
        y = Yc - DrawScale * h1pBeam1 / 2
        If IPBBeam1ToolStripButtonEn.Checked = True Then
          ' For a single web, one plate is drawn just right of the half gap sPBeam1/2.
          x = Xc + DrawScale * sPBeam1 / 2
          DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
        End If
        If IPEBeam1ToolStripButtonEn.Checked = True Then
          x = Xc + DrawScale * sPBeam1 / 2
          DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
        End If
        If IPE2Beam1ToolStripButtonEn.Checked = True Then
          ' The two plates mirror each other about Xc. Example: sPBeam1=10, tWPlateBeam1=8,
          ' a01=20, t1pBeam1=12. The left plate spans -40 to -28 and the right plate starts at
          ' +28, all times DrawScale.
          x = Xc - DrawScale * (sPBeam1 / 2 + tWPlateBeam1 + t1pBeam1 + a01 / 2)
          DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
          x = Xc + DrawScale * (sPBeam1 / 2 + tWPlateBeam1 + a01 / 2)
          DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
        End If
        If BoxBeam1ToolStripButtonEn.Checked = True Then
          ' The plates are placed symmetrically at distance bFboxIBeam1/2 - tWboxIBeam1/2 from Xc.
          ' The left plate extends outward from that line by its own thickness.
          x = Xc - DrawScale * (bFboxIBeam1 / 2 - tWboxIBeam1 / 2 + t1pBeam1)
          DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
          x = Xc + DrawScale * (bFboxIBeam1 / 2 - tWboxIBeam1 / 2)
          DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
        End If
        If IBeam1ToolStripButtonEn.Checked = True Then
          x = Xc + DrawScale * (tWboxImBeam1 / 2)
          DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
        End If
      End If

      ' Web angles flank the web. When Plate3 is drawn, the left angle is pushed farther out by
      ' tWPlateBeam1 so it clears the plate. The right angle's offset is the same in both cases.
      If AngleWebBeam1CheckBox.Checked = True Then
        If IPBBeam1ToolStripButtonEn.Checked = True Or IPEBeam1ToolStripButtonEn.Checked = True Then
          If Plate3Beam1CheckBox.Checked = True Then
            x = Xc - DrawScale * (sPBeam1 / 2 + tWPlateBeam1 + a1LAngleWebBeam1)
          Else
            x = Xc - DrawScale * (sPBeam1 / 2 + a1LAngleWebBeam1)
          End If
          DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, 0, AngleWebLengthBeam1, "Yes")
          x = Xc + DrawScale * (sPBeam1 / 2 + t1pBeam1)
          DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, 0, AngleWebLengthBeam1, "Yes")
        End If

        ' With the double-web layout, both angles move out by a01/2 plus the web plate thickness.
        ' They also add t1pBeam1 when Plate3 is drawn.
        If IPE2Beam1ToolStripButtonEn.Checked = True Then
          If Plate3Beam1CheckBox.Checked = True Then
            x = Xc - DrawScale * (a01 / 2 + sPBeam1 / 2 + a1LAngleWebBeam1 + tWPlateBeam1 + t1pBeam1)
          Else
            x = Xc - DrawScale * (a01 / 2 + sPBeam1 / 2 + a1LAngleWebBeam1 + tWPlateBeam1)
          End If
          DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, 0, AngleWebLengthBeam1, "Yes")
          If Plate3Beam1CheckBox.Checked = True Then
            x = Xc + DrawScale * (a01 / 2 + sPBeam1 / 2 + tWPlateBeam1 + t1pBeam1)
          Else
            x = Xc + DrawScale * (a01 / 2 + sPBeam1 / 2 + tWPlateBeam1)
          End If
          DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, 0, AngleWebLengthBeam1, "Yes")
        End If

        ' The box layout measures from the beam half-width bBeam1/2 less half the web thickness.
        ' This puts the angles beside the box webs, and t1pBeam1 is added when fin plates are
        ' present.
        If BoxBeam1ToolStripButtonEn.Checked = True Then
          If Plate3Beam1CheckBox.Checked = True Then
            x = Xc - DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2 + a1LAngleWebBeam1)
          Else
            x = Xc - DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2 + a1LAngleWebBeam1)
          End If
          DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, 0, AngleWebLengthBeam1, "Yes")
          If Plate3Beam1CheckBox.Checked = True Then
            x = Xc + DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2 + 0)
          Else
            x = Xc + DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2 + 0)
          End If
          DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, 0, AngleWebLengthBeam1, "Yes")
        End If

        If IBeam1ToolStripButtonEn.Checked = True Then
          If Plate3Beam1CheckBox.Checked = True Then
            x = Xc - DrawScale * (tWboxImBeam1 / 2 + a1LAngleWebBeam1)
          Else
            x = Xc - DrawScale * (tWboxImBeam1 / 2 + a1LAngleWebBeam1)
          End If
          DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, 0, AngleWebLengthBeam1, "Yes")
          x = Xc + DrawScale * (tWboxImBeam1 / 2 + t1pBeam1)
          DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, 0, AngleWebLengthBeam1, "Yes")
        End If
      End If

      ' The top angle is centred on Xc and rests on the top flange when that flange is drawn;
      ' otherwise it rests on the beam's top face.
      If AngleTopRightBeam1CheckBox.Checked = True Then
        If Plate1Beam1CheckBox.Checked = True Then
          y = Yc - DrawScale * (hBeam1 / 2 + t1TopBeam1)
        Else
          y = Yc - DrawScale * hBeam1 / 2
        End If
        x = Xc
        DrawAngleViewTop(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleTopBeam1, 0, AngleLengthTopBeam1, "Yes")
      End If

      'Plate2 (Beam1 Beam Web) !!!! CHANGE WIDTH OF ONE BOLT TO EQUAL TO THE WIDTH OF TWO BOLT AND VICE VERSA !!!!
      If Plate2Beam1CheckBox.Checked = True Then
        ' The stiffener's top edge is stacked below whatever is drawn under the beam: the bottom
        ' flange thickness and the bottom angle leg. Example: hBeam1=300, s1LAngleBottomBeam1=10,
        ' t1BottomBeam1=12, DrawScale=1 gives y=Yc+172.
        If AngleBottomRightBeam1CheckBox.Checked = True Then
          If Plate0Beam1CheckBox.Checked = True Then
            y = Yc + DrawScale * (hBeam1 / 2 + s1LAngleBottomBeam1 + t1BottomBeam1)
          Else
            y = Yc + DrawScale * (hBeam1 / 2 + s1LAngleBottomBeam1)
          End If
        Else
          If Plate0Beam1CheckBox.Checked = True Then
            y = Yc + DrawScale * (hBeam1 / 2 + t1BottomBeam1)
          Else
            y = Yc + DrawScale * hBeam1 / 2
          End If
        End If

        ' The stiffener count comes from the NumericUpDown. Only the values 1, 2 and 3 draw
        ' anything.
        If n1Sbeam1NumericUpDown.Value = 1 Then
          x = Xc - DrawScale * t1Sbeam1 / 2
          DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
        End If
        If n1Sbeam1NumericUpDown.Value = 2 Then
          ' Two stiffeners sit symmetrically with their inner faces at ±b1BottomBeam1/6. For
          ' example, b1BottomBeam1=180 leaves a clear gap of 60 centred on Xc.
          x = Xc - DrawScale * (t1Sbeam1 + b1BottomBeam1 / 6)
          DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
          x = Xc + DrawScale * (b1BottomBeam1 / 6)
          DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
        End If
        If n1Sbeam1NumericUpDown.Value = 3 Then
          ' Three stiffeners are drawn: one centred on Xc and two whose inner faces sit at
          ' ±b1BottomBeam1/4.
          x = Xc - DrawScale * t1Sbeam1 / 2
          DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
          x = Xc + DrawScale * b1BottomBeam1 / 4
          DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
          x = Xc - DrawScale * (b1BottomBeam1 / 4 + t1Sbeam1)
          DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
        End If
      End If

      ' The bottom angle is centred on Xc under the bottom flange when it is drawn, or else under
      ' the beam's bottom face.
      If AngleBottomRightBeam1CheckBox.Checked = True Then
        x = Xc
        If Plate0Beam1CheckBox.Checked = True Then
          y = Yc + DrawScale * (hBeam1 / 2 + t1BottomBeam1)
        Else
          y = Yc + DrawScale * hBeam1 / 2
        End If
        DrawAngleViewBottom(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleBottomBeam1, 0, AngleLengthBottomBeam1, "Yes")
      End If
    End If
  End Sub
#End Region
End Class
