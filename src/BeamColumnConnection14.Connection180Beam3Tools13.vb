' Draws the connection details of the third beam in a section view centred on (Xc, Yc). Every size
' is multiplied by DrawScale to get drawing units, and y grows downward, so Yc minus a value lies
' above the beam axis. When ColumnTools is "Yes", the code draws column stiffeners at the beam's
' flange levels, choosing the layout from whichever column type menu item is checked. When
' BeamTools is "Yes", it draws flange plates, web plates, web, top and bottom angles and seat
' stiffeners, each behind its own check box. The coordinates x, y, x1, y1, x3 and y3 are not
' declared in this method, and each is overwritten just before the drawing call that uses it.
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ColumnTools and BeamTools are compared with the exact string "Yes"; any other value skips
    ''' that whole group. Brush4 fills the short column stiffeners, Brush2 the long stiffeners and
    ''' seat plates, Brush1 and Brush0 the top and bottom flange plates, Brush3 the web plates and
    ''' web angles, and Brush5 the top and bottom angles.
    ''' </summary>
    Public Sub Connection180Beam3Tools13(ev, Brush0, Brush1, Brush2, Brush3, Brush4, Brush5, Pen, Xc, Yc, DrawScale, FontScale, Weld, ColumnTools, BeamTools)
        Dim PlateGap, hPlate6Beam3 As Single
        ' PlateGap is in the same units as the section sizes and is scaled by DrawScale like them. It
        ' sets both the long stiffener length and their gap to the web.
        PlateGap = 4 'beam to column gap
        'Column Tools
        If ColumnTools = "Yes" Then
            ' The top short stiffener is lifted by its own thickness above the beam's top face, so
            ' it sits just outside the beam depth. Example: hBeam3 = 300 and t1SCTopBeam3Right =
            ' 10 give y1 = Yc - 160 * DrawScale.
            If Plate5Beam3CheckBox.Checked = True Then 'short tops stiffener right
                y1 = Yc - DrawScale * (hBeam3 / 2 + t1SCTopBeam3Right)
                ' The column type checks are separate Ifs rather than ElseIf, so each checked type
                ' draws its own plate. IPB, 2IPE and 3IPE share one formula.
                If ColumnTypeIPBToolStripMenuItemEn.Checked = True Or ColumnType2IPEToolStripMenuItemEn.Checked = True Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then 'IPB
                    ' The plate starts tPColumn + tFPlateColumn inside the column's left edge and
                    ' spans hPColumn - 2 * tPColumn. Example: hColumn = 300, tPColumn = 10 and
                    ' tFPlateColumn = 15 give x1 = Xc - 125 * DrawScale.
                    x1 = Xc - DrawScale * (hColumn / 2 - tPColumn - tFPlateColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hPColumn - 2 * tPColumn, t1SCTopBeam3Right, "No")
                End If
                ' For the box girder, the stiffener spans the web height hWboxIColumn starting one
                ' flange thickness inside the column edge. It is drawn with DoshPen03 instead of
                ' the Pen passed in.
                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then 'Plate girder: Box 
                    x1 = Xc - DrawScale * (hColumn / 2 - tFboxIColumn)
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam3Right, "No")
                End If
                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then 'Plate girder: I
                    x1 = Xc - DrawScale * (hColumn / 2 - tFboxIColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam3Right, "No")
                End If
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then 'Plate girder: +I
                    x1 = Xc - DrawScale * hWboxIColumn / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam3Right, "No")
                End If
            End If
            If Plate4Beam3CheckBox.Checked = True Then 'short bottom stiffener right
                ' The bottom stiffener starts at the beam's bottom face with no thickness offset,
                ' mirroring the top one, which ends there.
                y3 = Yc + DrawScale * (hBeam3 / 2)
                If ColumnTypeIPBToolStripMenuItemEn.Checked = True Or ColumnType2IPEToolStripMenuItemEn.Checked = True Or ColumnType3IPEToolStripMenuItemEn.Checked = True Then 'IPB
                    x3 = Xc - DrawScale * (hColumn / 2 - tPColumn - tFPlateColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hPColumn - 2 * tPColumn, t1SCBottomBeam3Right, "No")
                End If
                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then 'Plate girder: Box 
                    x3 = Xc - DrawScale * (hColumn / 2 - tFboxIColumn)
                    DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam3Right, "No")
                End If
                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then 'Plate girder: I
                    x3 = Xc - DrawScale * (hColumn / 2 - tFboxIColumn)
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam3Right, "No")
                End If
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then 'Plate girder: +I
                    x3 = Xc - DrawScale * hWboxIColumn / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam3Right, "No")
                End If
            End If
            ' The long stiffeners are the beam depth less the gap. y puts their top edge half that
            ' length above Yc, so they stay centred on the beam. Example: hBeam3 = 300 gives hPlate6Beam3 =
            ' 296, top edge at Yc - 148 * DrawScale.
            hPlate6Beam3 = hBeam3 - PlateGap 'Clear distance
            y = Yc - DrawScale * (hBeam3 - PlateGap) / 2
            If Plate4Beam3CheckBox.Checked = True And Plate5Beam3CheckBox.Checked = True And Plate6Beam3CheckBox.Checked = True Then
                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                    ' Each long stiffener stops PlateGap short of its face of the column web, whose
                    ' thickness is tWboxImColumn.
                    x = Xc - DrawScale * (tWboxImColumn / 2 + bSCBeam3Right + PlateGap)
                    ' Here x is the left edge, so with width bSCBeam3Right the right edge ends at
                    ' Xc - (tWboxImColumn / 2 + PlateGap) * DrawScale. Example: tWboxImColumn = 10
                    ' and bSCBeam3Right = 100 give x = Xc - 109 * DrawScale. The left and right
                    ' plates pass their b1/h1 pairs in different argument slots of MainPlate.
                    MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCBeam3Right, hPlate6Beam3, 0, 0, b1SCBeam3Right, h1SCBeam3Right, b1SCBeam3Right, h1SCBeam3Right, 0, 0, 0, "Yes", "No")
                    ' The right plate's left edge is the mirror of the left plate's right edge,
                    ' PlateGap clear of the web face.
                    x = Xc + DrawScale * (tWboxImColumn / 2 + PlateGap)
                    MainPlate(ev, Pen, Brush2, DrawScale, x, y, bSCBeam3Left, hPlate6Beam3, b1SCBeam3Left, h1SCBeam3Left, 0, 0, 0, 0, b1SCBeam3Left, h1SCBeam3Left, 0, "Yes", "No")
                End If
            End If
        End If
        'Beam Tools
        If BeamTools = "Yes" Then
            ' Two top plates of widths b1TopBeam3 and b2TopBeam3 are each centred on Xc. They
            ' share one y and thickness, so the narrower one is outlined over the wider.
            If Plate1Beam3CheckBox.Checked = True Then 'Top
                x = Xc - DrawScale * b1TopBeam3 / 2
                y = Yc - DrawScale * (t1TopBeam3 + hBeam3 / 2)
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b1TopBeam3, t1TopBeam3, "No")
                x = Xc - DrawScale * b2TopBeam3 / 2
                DrawPlateH(ev, Pen, DrawScale, Brush1, x, y, b2TopBeam3, t1TopBeam3, "No")
            End If
            If Plate0Beam3CheckBox.Checked = True Then 'Bottom
                x = Xc - DrawScale * b1BottomBeam3 / 2
                ' The bottom plates hang from the beam's bottom face, using the same two-width
                ' overlay as the top plates.
                y = Yc + DrawScale * hBeam3 / 2
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b1BottomBeam3, t1BottomBeam3, "No")
                x = Xc - DrawScale * b2BottomBeam3 / 2
                DrawPlateH(ev, Pen, DrawScale, Brush0, x, y, b2BottomBeam3, t1BottomBeam3, "No")
            End If
            If Plate3Beam3CheckBox.Checked = True Then 'Web
                ' Every web plate has height h1pBeam3 and is centred vertically on Yc.
                y = Yc - DrawScale * h1pBeam3 / 2
                If IPBBeam3ToolStripButtonEn.Checked = True Then
                    ' IPB and IPE draw one plate whose left edge is sPBeam3 / 2 right of centre.
                    x = Xc + DrawScale * sPBeam3 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If
                If IPEBeam3ToolStripButtonEn.Checked = True Then
                    x = Xc + DrawScale * sPBeam3 / 2
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If
                If IPE2Beam3ToolStripButtonEn.Checked = True Then
                    ' The left plate subtracts its own thickness t1pBeam3, so its right edge and
                    ' the right plate's left edge sit at the same distance sPBeam3 / 2 +
                    ' tWPlateBeam3 + a03 / 2 on either side of Xc.
                    x = Xc - DrawScale * (sPBeam3 / 2 + tWPlateBeam3 + t1pBeam3 + a03 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                    x = Xc + DrawScale * (sPBeam3 / 2 + tWPlateBeam3 + a03 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If
                If BoxBeam3ToolStripButtonEn.Checked = True Then
                    ' The box plates are symmetric about Xc: the left one's right edge and the
                    ' right one's left edge both lie bFboxIBeam3 / 2 - tWboxIBeam3 / 2 from the
                    ' centre.
                    x = Xc - DrawScale * (bFboxIBeam3 / 2 - tWboxIBeam3 / 2 + t1pBeam3)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                    x = Xc + DrawScale * (bFboxIBeam3 / 2 - tWboxIBeam3 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If
                If IBeam3ToolStripButtonEn.Checked = True Then
                    x = Xc + DrawScale * (tWboxImBeam3 / 2)
                    DrawPlateH(ev, Pen, DrawScale, Brush3, x, y, t1pBeam3, h1pBeam3, "No")
                End If
            End If
            ' A web plate is only drawn on some sides. Where one is drawn (Plate3Beam3CheckBox),
            ' the angle on that side moves outward by t1pBeam3 so it rests on the plate instead of
            ' the web.
            If AngleWebBeam3CheckBox.Checked = True Then 'Beam Side Plates
                If IPBBeam3ToolStripButtonEn.Checked = True Or IPEBeam3ToolStripButtonEn.Checked = True Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        ' A right-hand angle takes x as its left edge; a left-hand angle subtracts
                        ' the leg a1LAngleWebBeam3 so that its right edge lands on the face.
                        x = Xc + DrawScale * (sPBeam3 / 2 + t1pBeam3)
                    Else
                        x = Xc + DrawScale * (sPBeam3 / 2)
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")
                    ' For IPB and IPE the web plate sits only on the right, so this left angle has
                    ' no t1pBeam3 shift. It is measured from Xc - (sPBeam3 / 2 + tWPlateBeam3).
                    x = Xc - DrawScale * (sPBeam3 / 2 + tWPlateBeam3 + a1LAngleWebBeam3)
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")
                End If
                If IPE2Beam3ToolStripButtonEn.Checked = True Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        ' For IPE2 both sides carry a web plate, so both angles shift by t1pBeam3
                        ' when it is checked.
                        x = Xc - DrawScale * (a03 / 2 + sPBeam3 / 2 + a1LAngleWebBeam3 + tWPlateBeam3 + t1pBeam3)
                    Else
                        x = Xc - DrawScale * (a03 / 2 + sPBeam3 / 2 + a1LAngleWebBeam3 + tWPlateBeam3)
                    End If
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")
                    If Plate3Beam3CheckBox.Checked = True Then
                        x = Xc + DrawScale * (a03 / 2 + sPBeam3 / 2 + tWPlateBeam3 + t1pBeam3)
                    Else
                        x = Xc + DrawScale * (a03 / 2 + sPBeam3 / 2 + tWPlateBeam3)
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")
                End If
                If BoxBeam3ToolStripButtonEn.Checked = True Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        ' The box angles are placed from the half-width bBeam3 / 2, less half the
                        ' web thickness.
                        x = Xc - DrawScale * (bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2 + a1LAngleWebBeam3)
                    Else
                        x = Xc - DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2 + a1LAngleWebBeam3)
                    End If
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")
                    If Plate3Beam3CheckBox.Checked = True Then
                        x = Xc + DrawScale * (bBeam3 / 2 + t1pBeam3 - tWboxIBeam3 / 2 + 0)
                    Else
                        x = Xc + DrawScale * (bBeam3 / 2 - tWboxIBeam3 / 2 + 0)
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")
                End If
                If IBeam3ToolStripButtonEn.Checked = True Then
                    If Plate3Beam3CheckBox.Checked = True Then
                        x = Xc + DrawScale * (tWboxImBeam3 / 2 + t1pBeam3)
                    Else
                        x = Xc + DrawScale * (tWboxImBeam3 / 2)
                    End If
                    DrawAngleViewRight(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")
                    x = Xc - DrawScale * (tWboxImBeam3 / 2 + a1LAngleWebBeam3)
                    DrawAngleViewLeft(ev, ev, DrawScale, x, Yc, Pen, Brush3, a1LAngleWebBeam3, s1LAngleWebBeam3, AngleWebLengthBeam3, "Yes")
                End If
            End If
            If AngleTopRightBeam3CheckBox.Checked = True Then 'Top Right
                ' The top angle sits on the top flange plate when one is drawn, otherwise on the
                ' beam's top face, at x = Xc.
                If Plate1Beam3CheckBox.Checked = True Then
                    y = Yc - DrawScale * (hBeam3 / 2 + t1TopBeam3)
                Else
                    y = Yc - DrawScale * (hBeam3 / 2)
                End If
                x = Xc
                DrawAngleViewTop(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleTopBeam3, s1LAngleTopBeam3, AngleLengthTopBeam3, "Yes")
            End If
            If AngleBottomRightBeam3CheckBox.Checked = True Then 'Bottom Right  
                x = Xc
                ' The bottom angle hangs below the bottom flange plate when one is drawn,
                ' otherwise below the beam's bottom face.
                If Plate0Beam3CheckBox.Checked = True Then
                    y = Yc + DrawScale * (hBeam3 / 2 + t1BottomBeam3)
                Else
                    y = Yc + DrawScale * (hBeam3 / 2)
                End If
                DrawAngleViewBottom(ev, ev, DrawScale, x, y, Pen, Brush5, a1LAngleBottomBeam3, s1LAngleBottomBeam3, AngleLengthBottomBeam3, "Yes")
            End If
            If Plate2Beam3CheckBox.Checked = True Then 'Right
                ' The seat stiffeners start below whatever is already stacked under the beam: half
                ' depth, then the bottom plate thickness, then the bottom angle leg
                ' s1LAngleBottomBeam3. Example: hBeam3 = 300, t1BottomBeam3 = 12 and
                ' s1LAngleBottomBeam3 = 100 give y = Yc + 262 * DrawScale.
                If AngleBottomRightBeam3CheckBox.Checked = True Then
                    If Plate0Beam3CheckBox.Checked = True Then
                        y = Yc + DrawScale * (hBeam3 / 2 + s1LAngleBottomBeam3 + t1BottomBeam3)
                    Else
                        y = Yc + DrawScale * (hBeam3 / 2 + s1LAngleBottomBeam3)
                    End If
                Else
                    If Plate0Beam3CheckBox.Checked = True Then
                        y = Yc + DrawScale * (hBeam3 / 2 + t1BottomBeam3)
                    Else
                        y = Yc + DrawScale * (hBeam3 / 2)
                    End If
                End If
                ' Only counts of 1, 2 or 3 draw anything. Each stiffener is outlined twice at the
                ' same spot, once at the full height h1Sbeam3 and once at h1Sbeam3 - h2Sbeam3.
                If n1Sbeam3NumericUpDown.Value = 1 Then
                    x = Xc - DrawScale * t1Sbeam3 / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3 - h2Sbeam3, t1Sbeam3)
                End If
                If n1Sbeam3NumericUpDown.Value = 2 Then
                    ' Two stiffeners sit symmetrically b1BottomBeam3 / 6 either side of Xc.
                    ' Example: b1BottomBeam3 = 180 and t1Sbeam3 = 10 put the left one from Xc - 40
                    ' to Xc - 30 and the right one from Xc + 30 to Xc + 40, each times DrawScale.
                    x = Xc - DrawScale * (t1Sbeam3 + b1BottomBeam3 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3 - h2Sbeam3, t1Sbeam3)
                    x = Xc + DrawScale * (b1BottomBeam3 / 6)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3 - h2Sbeam3, t1Sbeam3)
                End If
                If n1Sbeam3NumericUpDown.Value = 3 Then
                    ' With three stiffeners, one is centred on Xc and the other two sit
                    ' b1BottomBeam3 / 4 either side of it.
                    x = Xc - DrawScale * (t1Sbeam3) / 2
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3 - h2Sbeam3, t1Sbeam3)
                    x = Xc + DrawScale * b1BottomBeam3 / 4
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3 - h2Sbeam3, t1Sbeam3)
                    ' The left outer plate subtracts its own thickness so that it mirrors the
                    ' right one at Xc + b1BottomBeam3 / 4.
                    x = Xc - DrawScale * (b1BottomBeam3 / 4 + t1Sbeam3)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3, t1Sbeam3)
                    DrawPlateV(ev, Pen, DrawScale, Brush2, x, y, h1Sbeam3 - h2Sbeam3, t1Sbeam3)
                End If
            End If
        End If
    End Sub
End Class
