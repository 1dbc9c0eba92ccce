' Draws one view of the beam-4 connection. When ColumnTools is "Yes" it draws the column's
' horizontal stiffener plates at the beam's top and bottom flange levels, and the two side plates.
' When BeamTools is "Yes" it draws the flange cover plates, web plates, web angles, top and bottom
' angles, and the vertical stiffeners below the beam. Each screen point is Xc or Yc plus a model
' dimension times DrawScale. Screen y grows downward, so minus means above the beam centre. The
' column and beam type menu items choose the formulas, and parts drawn later are shifted by the
' thicknesses of checked earlier parts. Coordinates pass through the form fields x, y and x1 to
' y4. The parameters are Object, so the "Yes" tests and the arithmetic are resolved at run time.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Sub Connection180Beam4Tools13(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Brush4 As Object, ByVal Brush5 As Object,
                          ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object,
                          ByVal Weld As Object, ByVal ColumnTools As Object, ByVal BeamTools As Object)

      Dim hPlate6Beam4 As Single
      Dim PlateGap As Single = 4.0F
      ' The column-side parts are drawn only when the caller passes the string "Yes"; any other
      ' value skips this whole block.
      If ColumnTools = "Yes" Then
        If Plate5Beam4CheckBox.Checked = True Then
          ' The top stiffener's y is one plate thickness above the beam's top edge, which lies
          ' hBeam4/2 above Yc. For example, with hBeam4 = 300 and t1SCTopBeam4Left = 15, y1 = Yc -
          ' 165·DrawScale.
          y1 = Yc - DrawScale * (t1SCTopBeam4Left + hBeam4 / 2.0F)
          y2 = Yc - DrawScale * (t1SCTopBeam4Left + hBeam4 / 2.0F)
          If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then
            ' For rolled or built-up IPE columns, the plate starts inside the column by the wall
            ' and face-plate thicknesses. For example, hColumn = 300, tPColumn = 10 and
            ' tFPlateColumn = 15 give x1 = Xc - 125·DrawScale. The width passed below is hPColumn
            ' - 2·tPColumn.
            x1 = Xc - DrawScale * (hColumn / 2.0F - tPColumn - tFPlateColumn)
            x2 = Xc + DrawScale * (hColumn / 2.0F - tPColumn - tFPlateColumn)
            DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, (hPColumn - 2.0F * tPColumn), t1SCTopBeam4Left, "No")
          End If
          If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
            x1 = Xc - DrawScale * (hColumn / 2.0F - tFboxIColumn)
            x2 = Xc + DrawScale * (hColumn / 2.0F - tFboxIColumn)
            DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam4Left, "No")
          End If
          If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
            x1 = Xc - DrawScale * (hColumn / 2.0F - tFboxIColumn)
            x2 = Xc + DrawScale * (hColumn / 2.0F - tFboxIColumn)
            DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam4Left, "No")
          End If
          If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
            ' For the plus-shaped girder, the plate is centred on Xc with width hWboxIColumn.
            x1 = Xc - DrawScale * hWboxIColumn / 2
            x2 = Xc + DrawScale * hWboxIColumn / 2
            DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam4Left, "No")
          End If
        End If
        If Plate4Beam4CheckBox.Checked = True Then
          ' The bottom stiffener's y is exactly the beam's bottom edge, hBeam4/2 below Yc. The
          ' plate of thickness t1SCBottomBeam4Left is drawn from there.
          y3 = Yc + DrawScale * (hBeam4 / 2.0F)
          y4 = Yc + DrawScale * (hBeam4 / 2.0F)
          If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then
            x3 = Xc - DrawScale * (hColumn / 2.0F - tPColumn - tFPlateColumn)
            x4 = Xc + DrawScale * (hColumn / 2.0F - tPColumn - tFPlateColumn)
            DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, (hPColumn - 2.0F * tPColumn), t1SCBottomBeam4Left, "No")
          End If
          If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
            x3 = Xc - DrawScale * (hColumn / 2.0F - tFboxIColumn)
            x4 = Xc + DrawScale * (hColumn / 2.0F - tFboxIColumn)
            DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam4Left, "No")
          End If
          If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
            x3 = Xc - DrawScale * (hColumn / 2.0F - tFboxIColumn)
            x4 = Xc + DrawScale * (hColumn / 2.0F - tFboxIColumn)
            DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam4Left, "No")
          End If
          If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
            x3 = Xc - DrawScale * hWboxIColumn / 2
            x4 = Xc - DrawScale * tWboxImColumn / 2
            x5 = Xc + DrawScale * tWboxImColumn / 2
            DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam4Left, "No")
          End If
        End If
        ' hPlate6Beam4 is a height in model units, while y below is already in screen units.
        hPlate6Beam4 = hBeam4
        ' The side plates are PlateGap (4) units shorter than the beam and are centred, leaving a
        ' 2-unit gap at top and bottom. With hBeam4 = 300 they are 296 high.
        hPlate6Beam4 = hPlate6Beam4 - PlateGap
        y = Yc - DrawScale * (hBeam4 - PlateGap) / 2
        ' Side plates are drawn only when the top, bottom and side plate boxes are all checked and
        ' the column is the plus-shaped girder. Any other combination draws no side plates.
        If Plate4Beam4CheckBox.Checked Then
          If Plate5Beam4CheckBox.Checked Then
            If Plate6Beam4CheckBox.Checked Then
              If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                ' Both side plates stand off the column web by PlateGap, one on each side.
                x = Xc - DrawScale * (tWboxImColumn / 2.0F + bSCBeam4Right + PlateGap)
                ' The first plate's x is its full width bSCBeam4Right, plus PlateGap, plus half
                ' the web, to the left of Xc. That puts its right edge PlateGap from the web face.
                ' For example, tWboxImColumn = 10, bSCBeam4Right = 100 and PlateGap = 4 give x =
                ' Xc - 109·DrawScale.
                MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCBeam4Right, hPlate6Beam4, 0, 0, b1SCBeam4Right, h1SCBeam4Right, b1SCBeam4Right, h1SCBeam4Right, 0, 0, 0, "Yes", "No")
                x = Xc + DrawScale * (tWboxImColumn / 2.0F + PlateGap)
                MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCBeam4Left, hPlate6Beam4, b1SCBeam4Left, h1SCBeam4Left, 0, 0, 0, 0, b1SCBeam4Left, h1SCBeam4Left, 0, "Yes", "No")
              End If
            End If
          End If
        End If
      End If

      ' The beam-side parts are drawn independently of the column block; both blocks can run in
      ' one call.
      If BeamTools = "Yes" Then
        If Plate1Beam4CheckBox.Checked = True Then 'top flange
          x = Xc - DrawScale * b1TopBeam4 / 2
          ' The top flange plate sits directly on the beam: its y is hBeam4/2 plus its own
          ' thickness above Yc.
          y = Yc - DrawScale * (t1TopBeam4 + hBeam4 / 2.0F)
          DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b1TopBeam4, t1TopBeam4, "No")
        End If
        If Plate0Beam4CheckBox.Checked = True Then 'Bottom Flange
          x = Xc - DrawScale * b1BottomBeam4 / 2
          y = Yc + DrawScale * hBeam4 / 2
          DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b1BottomBeam4, t1BottomBeam4, "No")
        End If
        If Plate3Beam4CheckBox.Checked Then
          y = Yc - DrawScale * h1pBeam4 / 2
          If IPBBeam4ToolStripButtonEn.Checked Then
            ' For IPB and IPE beams there is a single web plate, on the right of the web gap
            ' sPBeam4.
            x = Xc + DrawScale * (sPBeam4 / 2.0F)
            DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
          End If
          If IPEBeam4ToolStripButtonEn.Checked Then
            x = Xc + DrawScale * (sPBeam4 / 2.0F)
            DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
          End If
          If IPE2Beam4ToolStripButtonEn.Checked Then
            ' For double IPE beams the two plates mirror each other. The left one is moved left by
            ' its own thickness so both outer faces lie a04/2 + sPBeam4/2 + tWPlateBeam4 from Xc.
            ' For example, sP = 10, tWPlate = 8, a04 = 20 and t1p = 12 give x = -35 and +23 model
            ' units.
            x = Xc - DrawScale * (sPBeam4 / 2.0F + tWPlateBeam4 + t1pBeam4 + a04 / 2.0F)
            DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
            x = Xc + DrawScale * (sPBeam4 / 2.0F + tWPlateBeam4 + a04 / 2.0F)
            DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
          End If
          If BoxBeam4ToolStripButtonEn.Checked Then
            ' For box beams the plates sit against the inner web faces at ±(bFboxIBeam4/2 -
            ' tWboxIBeam4/2). The left plate is shifted by its thickness, which mirrors the pair.
            x = Xc - DrawScale * (bFboxIBeam4 / 2.0F - tWboxIBeam4 / 2.0F + t1pBeam4)
            DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
            x = Xc + DrawScale * (bFboxIBeam4 / 2.0F - tWboxIBeam4 / 2.0F)
            DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
          End If
          If IBeam4ToolStripButtonEn.Checked Then
            x = Xc + DrawScale * (tWboxImBeam4 / 2.0F)
            DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam4, h1pBeam4, "No")
          End If
        End If
        If AngleWebBeam4CheckBox.Checked = True Then
          If IPBBeam4ToolStripButtonEn.Checked Or IPEBeam4ToolStripButtonEn.Checked Then
            ' The right-hand angle moves outward by t1pBeam4 when a web plate is present, so it
            ' sits on the plate. The left-hand angle needs no such shift, because IPB and IPE
            ' beams get a plate only on the right.
            If Plate3Beam4CheckBox.Checked Then
              x = Xc + DrawScale * (sPBeam4 / 2.0F + t1pBeam4)
            Else
              x = Xc + DrawScale * (sPBeam4 / 2.0F)
            End If
            DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, 0, AngleWebLengthBeam4, "Yes")
            x = Xc - DrawScale * (sPBeam4 / 2.0F + tWPlateBeam4 + a1LAngleWebBeam4)
            DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, 0, AngleWebLengthBeam4, "Yes")
          End If
          If IPE2Beam4ToolStripButtonEn.Checked Then
            If Plate3Beam4CheckBox.Checked Then
              ' For double IPE beams, plates exist on both sides, so both angles shift outward by
              ' t1pBeam4 when Plate3 is checked. The left one also shifts by its leg
              ' a1LAngleWebBeam4.
              x = Xc - DrawScale * (a04 / 2.0F + sPBeam4 / 2.0F + a1LAngleWebBeam4 + tWPlateBeam4 + t1pBeam4)
            Else
              x = Xc - DrawScale * (a04 / 2.0F + sPBeam4 / 2.0F + a1LAngleWebBeam4 + tWPlateBeam4)
            End If
            DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, 0, AngleWebLengthBeam4, "Yes")
            If Plate3Beam4CheckBox.Checked Then
              x = Xc + DrawScale * (a04 / 2.0F + sPBeam4 / 2.0F + tWPlateBeam4 + t1pBeam4)
            Else
              x = Xc + DrawScale * (a04 / 2.0F + sPBeam4 / 2.0F + tWPlateBeam4)
            End If
            DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, 0, AngleWebLengthBeam4, "Yes")
          End If
          If BoxBeam4ToolStripButtonEn.Checked Then
            If Plate3Beam4CheckBox.Checked Then
              ' The box beam angles follow the same outward shift, measured from bBeam4/2 -
              ' tWboxIBeam4/2 rather than from the flange width used for the plates.
              x = Xc - DrawScale * (bBeam4 / 2.0F + t1pBeam4 - tWboxIBeam4 / 2.0F + a1LAngleWebBeam4)
            Else
              x = Xc - DrawScale * (bBeam4 / 2.0F - tWboxIBeam4 / 2.0F + a1LAngleWebBeam4)
            End If
            DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, 0, AngleWebLengthBeam4, "Yes")
            If Plate3Beam4CheckBox.Checked Then
              x = Xc + DrawScale * (bBeam4 / 2.0F + t1pBeam4 - tWboxIBeam4 / 2.0F)
            Else
              x = Xc + DrawScale * (bBeam4 / 2.0F - tWboxIBeam4 / 2.0F)
            End If
            DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, 0, AngleWebLengthBeam4, "Yes")
          End If
          If IBeam4ToolStripButtonEn.Checked Then
            If Plate3Beam4CheckBox.Checked Then
              x = Xc + DrawScale * (tWboxImBeam4 / 2.0F + t1pBeam4)
            Else
              x = Xc + DrawScale * (tWboxImBeam4 / 2.0F)
            End If
            DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, 0, AngleWebLengthBeam4, "Yes")
            x = Xc - DrawScale * (tWboxImBeam4 / 2.0F + a1LAngleWebBeam4)
            DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam4, 0, AngleWebLengthBeam4, "Yes")
          End If
        End If
        If AngleTopLeftBeam4CheckBox.Checked Then 'angle top
          If Plate1Beam4CheckBox.Checked Then
            ' The top angle rests on the top cover plate when that plate is drawn; otherwise it
            ' rests on the beam's top edge.
            y = Yc - DrawScale * (hBeam4 / 2.0F + t1TopBeam4)
          Else
            y = Yc - DrawScale * (hBeam4 / 2.0F)
          End If
          x = Xc
          DrawAngleViewTop(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleTopBeam4, 0, AngleLengthTopBeam4, "Yes")
        End If
        If Plate2Beam4CheckBox.Checked Then
          ' The stiffeners start below the bottom cover plate's thickness and, when the bottom
          ' angle is present, also below its leg s1LAngleBottomBeam4.
          If AngleBottomLeftBeam4CheckBox.Checked Then
            If Plate0Beam4CheckBox.Checked Then
              y = Yc + DrawScale * (hBeam4 / 2.0F + s1LAngleBottomBeam4 + t1BottomBeam4)
            Else
              y = Yc + DrawScale * (hBeam4 / 2.0F + s1LAngleBottomBeam4)
            End If
          Else
            If Plate0Beam4CheckBox.Checked Then
              y = Yc + DrawScale * (hBeam4 / 2.0F + t1BottomBeam4)
            Else
              y = Yc + DrawScale * (hBeam4 / 2.0F)
            End If
          End If
          If n1Sbeam4NumericUpDown.Value = 1 Then ' two plates on the middle, one at the web and  one at the bottom end of Left vertical angle
            ' Each stiffener position is drawn twice from the same point, at heights h1Sbeam4 and
            ' h1Sbeam4 - h2Sbeam4. Counts other than 1, 2 or 3 draw no stiffeners.
            x = Xc - DrawScale * t1Sbeam4 / 2
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, (h1Sbeam4 - h2Sbeam4), t1Sbeam4)
          End If
          If n1Sbeam4NumericUpDown.Value = 2 Then
            ' Two stiffeners are placed at ±b1BottomBeam4/6, and the left one is shifted by its
            ' thickness so they mirror. For example, b1BottomBeam4 = 180 and t1Sbeam4 = 10 give x
            ' = -40 and +30.
            x = Xc - DrawScale * (t1Sbeam4 + b1BottomBeam4 / 6.0F)
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, (h1Sbeam4 - h2Sbeam4), t1Sbeam4)
            x = Xc + DrawScale * (b1BottomBeam4 / 6.0F)
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, (h1Sbeam4 - h2Sbeam4), t1Sbeam4)
          End If
          If n1Sbeam4NumericUpDown.Value = 3 Then
            x = Xc - DrawScale * t1Sbeam4 / 2
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, (h1Sbeam4 - h2Sbeam4), t1Sbeam4)
            ' Three stiffeners are one centred plate plus a mirrored pair at ±b1BottomBeam4/4.
            ' With the same 180 and 10, the pair sits at +45 and -55.
            x = Xc + DrawScale * b1BottomBeam4 / 4
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, (h1Sbeam4 - h2Sbeam4), t1Sbeam4)
            x = Xc - DrawScale * (b1BottomBeam4 / 4.0F + t1Sbeam4)
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam4, t1Sbeam4)
            DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, (h1Sbeam4 - h2Sbeam4), t1Sbeam4)
          End If
        End If
        If AngleBottomLeftBeam4CheckBox.Checked Then
          x = Xc
          If Plate0Beam4CheckBox.Checked Then
            ' The bottom angle hangs from the bottom cover plate if one is drawn, else from the
            ' beam's bottom edge, centred on Xc.
            y = Yc + DrawScale * (hBeam4 / 2.0F + t1BottomBeam4)
          Else
            y = Yc + DrawScale * (hBeam4 / 2.0F)
          End If
          DrawAngleViewBottom(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleBottomBeam4, 0, AngleLengthBottomBeam4, "Yes")
        End If
      End If
    End Sub
  End Class
