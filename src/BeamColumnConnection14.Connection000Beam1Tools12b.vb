' Draws the Beam1 connection parts for one view onto the form's drawing surface, in two
' independent sections switched by the ColumnTools and BeamTools arguments. Each part's position
' is worked out as an offset from the centre point (Xc, Yc), scaled by DrawScale, and written into
' the shared x and y fields just before the matching drawing helper is called. Dimensions are
' passed to the helpers in model units along with DrawScale. Check boxes and shape buttons on the
' form decide which parts are drawn, and the earlier choices shift the later ones: plates push the
' angles and stiffeners outward.
Partial Public Class BeamColumnConnection14
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Screen y grows downward here: parts above the beam use Yc minus an offset, and parts below
	''' use Yc plus an offset. ColumnTools and BeamTools are compared with the text "Yes".
	''' </summary>
	Public Sub Connection000Beam1Tools12b(ByVal ev As Object, ByVal Brush0 As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Brush4 As Object, ByVal Brush5 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, ByVal ColumnTools As Object, ByVal BeamTools As Object)

		Dim hPlate6Beam1 As Single
		Dim PlateGap As Single

		'Beam1
		'=====
		If ColumnTools = "Yes" Then
			'HorizontalPlateBeam1CheckBox in SC web
			'--------------------------------------
			If Plate5Beam1CheckBox.Checked = True Then
				If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
					' The upper column plate is lifted by its own thickness plus half the beam
					' depth. With hBeam1=300, t1SCTopBeam1Left=20 and DrawScale=0.5, y = Yc - 85.
					y = Yc - DrawScale * (t1SCTopBeam1Left + hBeam1 / 2)
					x = Xc - DrawScale * hWboxIColumn / 2
					DrawPlateH(ev, Pen, DrawScale, Brush4, x, y, hWboxIColumn, t1SCTopBeam1Left, "No")
				End If
			End If

			If Plate4Beam1CheckBox.Checked = True Then
				If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
					' The lower plate starts exactly at the beam's lower face. No thickness is
					' added, unlike the upper plate, so the two plates sit mirrored about the
					' beam.
					y = Yc + DrawScale * hBeam1 / 2
					x = Xc - DrawScale * hWboxIColumn / 2
					DrawPlateH(ev, Pen, DrawScale, Brush4, x, y, hWboxIColumn, t1SCBottomBeam1Left, "No")
				End If
			End If

			'HorizontalStiffenerPlateBeam1CheckBox in SC
			'-------------------------------------------
			If Plate4Beam1CheckBox.Checked = True Then
				If Plate5Beam1CheckBox.Checked = True Then
					If Plate6Beam1CheckBox.Checked = True Then
						' The stiffener pair is drawn only when plates 4, 5 and 6 are all checked.
						' It is shortened by PlateGap and centred vertically: with hBeam1=300 the
						' plate is 296 high and y = Yc - 148*DrawScale.
						PlateGap = 4

						hPlate6Beam1 = hBeam1 - PlateGap

						y = Yc - DrawScale * (hBeam1 - PlateGap) / 2
						If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
							' The left plate's right edge ends PlateGap short of the left face of
							' the column web. That edge is half the web thickness left of Xc.
							x = Xc - DrawScale * (tWboxImColumn / 2 + bSCBeam1Left + PlateGap)
							MainPlate(ev, Pen, Brush4, DrawScale, x, y, bSCBeam1Left, hPlate6Beam1, 0, 0, b1SCBeam1Left, h1SCBeam1Left, b1SCBeam1Left, h1SCBeam1Left, 0, 0, 0, "Yes", "No")

							' The right plate mirrors the left one, starting PlateGap past the
							' right web face. The left and right MainPlate calls put the b1/h1
							' values in different argument slots, so the two plates are not drawn
							' as identical copies.
							x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
							MainPlate(ev, Pen, Brush4, DrawScale, x, y, bSCBeam1Right, hPlate6Beam1, b1SCBeam1Right, h1SCBeam1Right, 0, 0, 0, 0, b1SCBeam1Right, h1SCBeam1Right, 0, "Yes", "No")
						End If
					End If
				End If

			End If
		End If

		'Beam1 Tools
		'==================================================
		If BeamTools = "Yes" Then

			PlateGap = 4

			If Plate1Beam1CheckBox.Checked = True Then
				' The top flange plate is drawn twice, centred on Xc, with widths b1TopBeam1 and
				' b2TopBeam1. Both use the same y and thickness, so the second outline overlays
				' the first.
				x = Xc - DrawScale * b1TopBeam1 / 2
				y = Yc - DrawScale * (t1TopBeam1 + hBeam1 / 2)
				DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b1TopBeam1, t1TopBeam1, "No")

				x = Xc - DrawScale * b2TopBeam1 / 2
				DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b2TopBeam1, t1TopBeam1, "No")
			End If

			If Plate0Beam1CheckBox.Checked = True Then
				' This mirrors the top plate. It starts at the beam's lower face and is drawn at
				' both widths b1BottomBeam1 and b2BottomBeam1.
				x = Xc - DrawScale * b1BottomBeam1 / 2
				y = Yc + DrawScale * hBeam1 / 2
				DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b1BottomBeam1, t1BottomBeam1, "No")

				x = Xc - DrawScale * b2BottomBeam1 / 2
				DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b2BottomBeam1, t1BottomBeam1, "No")
			End If

			'SplicePlateBeam1CheckBox
			'------------------------
			If Plate3Beam1CheckBox.Checked = True Then
				' The splice plate is centred vertically on Yc. Each shape button is tested
				' separately, so every checked shape adds its own plates.
				y = Yc - DrawScale * h1pBeam1 / 2
				If IPBBeam1ToolStripButtonEn.Checked = True Then
					x = Xc - DrawScale * (sPBeam1 / 2 + t1pBeam1)
					DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
				End If
				If IPEBeam1ToolStripButtonEn.Checked = True Then
					x = Xc - DrawScale * (sPBeam1 / 2 + t1pBeam1)
					DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
				End If
				If IPE2Beam1ToolStripButtonEn.Checked = True Then
					' IPE2 gets two plates, symmetric about Xc, each outside a web of tWPlateBeam1
					' and half the gap a01. The left x adds t1pBeam1 so that its right edge
					' mirrors the right plate's left edge.
					x = Xc - DrawScale * (sPBeam1 / 2 + tWPlateBeam1 + t1pBeam1 + a01 / 2)
					DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")

					x = Xc + DrawScale * (sPBeam1 / 2 + tWPlateBeam1 + a01 / 2)
					DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
				End If
				If BoxBeam1ToolStripButtonEn.Checked = True Then
					' The box plates sit outside the two webs, whose centrelines are at plus and
					' minus (bFboxIBeam1 - tWboxIBeam1)/2 from Xc.
					x = Xc - DrawScale * (bFboxIBeam1 / 2 - tWboxIBeam1 / 2 + t1pBeam1)
					DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")

					x = Xc + DrawScale * (bFboxIBeam1 / 2 - tWboxIBeam1 / 2)
					DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
				End If
				If IBeam1ToolStripButtonEn.Checked = True Then
					x = Xc - DrawScale * (tWboxImBeam1 / 2 + t1pBeam1)
					DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam1, h1pBeam1, "No")
				End If
			End If

			If AngleWebBeam1CheckBox.Checked = True Then
				If IPBBeam1ToolStripButtonEn.Checked = True Or IPEBeam1ToolStripButtonEn.Checked = True Then
					If Plate3Beam1CheckBox.Checked = True Then
						' When a splice plate is drawn, the left angle moves out by t1pBeam1 so it
						' sits outside the plate rather than overlapping it.
						x = Xc - DrawScale * (sPBeam1 / 2 + t1pBeam1 + a1LAngleWebBeam1)
					Else
						x = Xc - DrawScale * (sPBeam1 / 2 + a1LAngleWebBeam1)
					End If
					DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")

					x = Xc + DrawScale * (sPBeam1 / 2 + tWPlateBeam1)
					DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")
				End If
				If IPE2Beam1ToolStripButtonEn.Checked = True Then
					If Plate3Beam1CheckBox.Checked = True Then
						' IPE2 adds half of a01 and the web thickness to the offset, so the angles
						' clear both webs and, when checked, the splice plates.
						x = Xc - DrawScale * (a01 / 2 + sPBeam1 / 2 + a1LAngleWebBeam1 + tWPlateBeam1 + t1pBeam1)
					Else
						x = Xc - DrawScale * (a01 / 2 + sPBeam1 / 2 + a1LAngleWebBeam1 + tWPlateBeam1)
					End If
					DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")

					If Plate3Beam1CheckBox.Checked = True Then
						x = Xc + DrawScale * (a01 / 2 + sPBeam1 / 2 + tWPlateBeam1 + t1pBeam1)
					Else
						x = Xc + DrawScale * (a01 / 2 + sPBeam1 / 2 + tWPlateBeam1)
					End If
					DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")
				End If
				If BoxBeam1ToolStripButtonEn.Checked = True Then
					If Plate3Beam1CheckBox.Checked = True Then
						' For the box beam the angle offset starts at the web face, half the width
						' less half the web thickness, plus the splice thickness when a splice
						' plate is checked.
						x = Xc - DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2 + a1LAngleWebBeam1)
					Else
						x = Xc - DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2 + a1LAngleWebBeam1)
					End If
					DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")
					If Plate3Beam1CheckBox.Checked = True Then
						x = Xc + DrawScale * (bBeam1 / 2 + t1pBeam1 - tWboxIBeam1 / 2 + 0.0)
					Else
						x = Xc + DrawScale * (bBeam1 / 2 - tWboxIBeam1 / 2 + 0.0)
					End If
					DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")
				End If
				If IBeam1ToolStripButtonEn.Checked = True Then
					If Plate3Beam1CheckBox.Checked = True Then
						x = Xc - DrawScale * (tWboxImBeam1 / 2 + a1LAngleWebBeam1 + t1pBeam1)
					Else
						x = Xc - DrawScale * (tWboxImBeam1 / 2 + a1LAngleWebBeam1)
					End If
					DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")

					x = Xc + DrawScale * (tWboxImBeam1 / 2)
					DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam1, s1LAngleWebBeam1, AngleWebLengthBeam1, "Yes")
				End If
			End If

			'Top and buttom angles
			If AngleTopRightBeam1CheckBox.Checked = True Then
				If Plate1Beam1CheckBox.Checked = True Then
					' The top angle is stacked on the top flange plate when that plate exists.
					' Otherwise it starts at the beam's upper face.
					y = Yc - DrawScale * (hBeam1 / 2 + t1TopBeam1)
				Else
					y = Yc - DrawScale * (hBeam1 / 2)
				End If
				x = Xc
				DrawAngleViewTop(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleTopBeam1, s1LAngleTopBeam1, AngleLengthTopBeam1, "Yes")
			End If
			If AngleBottomRightBeam1CheckBox.Checked = True Then
				x = Xc
				If Plate0Beam1CheckBox.Checked = True Then
					' The bottom angle likewise sits below the bottom flange plate if one is
					' drawn.
					y = Yc + DrawScale * (hBeam1 / 2 + t1BottomBeam1)
				Else
					y = Yc + DrawScale * (hBeam1 / 2)
				End If
				DrawAngleViewBottom(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleBottomBeam1, s1LAngleBottomBeam1, AngleLengthBottomBeam1, "Yes")
			End If
			'Stiffener Plate
			If Plate2Beam1CheckBox.Checked = True Then
				' The stiffener starts below everything already hung under the beam. With
				' hBeam1=300, s1LAngleBottomBeam1=100, t1BottomBeam1=15 and DrawScale=1, y = Yc +
				' 265.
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
						y = Yc + DrawScale * (hBeam1 / 2)
					End If
				End If

				' Only the counts 1, 2 and 3 draw stiffeners; any other value draws none. Each
				' stiffener is drawn twice at the same x and y, at full height h1Sbeam1 and at
				' h1Sbeam1 - h2Sbeam1.
				If n1Sbeam1NumericUpDown.Value = 1 Then
					x = Xc - DrawScale * t1Sbeam1 / 2
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1 - h2Sbeam1, t1Sbeam1)
				End If

				If n1Sbeam1NumericUpDown.Value = 2 Then
					' The two stiffeners sit at plus and minus b1BottomBeam1/6. The left one is
					' shifted by its thickness so the pair is symmetric: with b1BottomBeam1=300
					' and t1Sbeam1=10, they span -60 to -50 and 50 to 60.
					x = Xc - DrawScale * (t1Sbeam1 + b1BottomBeam1 / 6)
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1 - h2Sbeam1, t1Sbeam1)
					x = Xc + DrawScale * (b1BottomBeam1 / 6)
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1 - h2Sbeam1, t1Sbeam1)
				End If

				If n1Sbeam1NumericUpDown.Value = 3 Then
					x = Xc - DrawScale * t1Sbeam1 / 2
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1 - h2Sbeam1, t1Sbeam1)
					' For three stiffeners there is one centred on Xc plus two at plus and minus
					' b1BottomBeam1/4. With a width of 300 the outer plates start at +75 and at
					' -(75 + t1Sbeam1).
					x = Xc + DrawScale * b1BottomBeam1 / 4
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1 - h2Sbeam1, t1Sbeam1)
					x = Xc - DrawScale * (b1BottomBeam1 / 4 + t1Sbeam1)
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1, t1Sbeam1)
					DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam1 - h2Sbeam1, t1Sbeam1)
				End If
			End If
		End If

	End Sub
End Class
