' Draws, on the drawing surface ev, a right-hand view of beam 2's connection pieces at a column: a
' web angle, a seat plate, top and bottom flange plates, flange angles and column stiffener
' plates. Two string flags choose the groups: BeamTools for the beam-side pieces and ColumnTools
' for the stiffeners. Every point is Xc or Yc plus DrawScale times a model length, with y growing
' downward, so the top flange lies at Yc minus half the beam depth. Sizes, checkbox states and the
' column-type menu are read from fields shared across the partial class, and ModuleConnections and
' ModuleBasePlate do the painting. Coordinates stored while drawing the top and bottom stiffeners
' are reused afterwards to place the stiffener between them.
Partial Public Class BeamColumnConnection14
    Inherits Form

    ''' <summary>
    ''' Parameters have no declared types, so they are late-bound Objects. ev must support DrawLine.
    ''' Each brush fills one kind of piece: Brush0 the bottom plate, Brush1 the top plate, Brush2
    ''' the seat plate, Brush3 the web angle, Brush4 the stiffeners and Brush5 the flange angles.
    ''' Only the exact string "Yes" in BeamTools or ColumnTools turns its group on.
    ''' </summary>
    Public Sub Connection180Beam2Tools13(ByVal ev, ByVal Brush0, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Brush4, ByVal Brush5, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal ColumnTools, ByVal BeamTools)

        '****************
        Dim X12, X11, X22, X21 As Single
        Dim LBottom, LTop As Single

        ' Cumulative lengths for the stepped top plate, all measured from Xc. Example: L1 100, L2
        ' 150, L3 200 give LTop 450, aL 250 and bL 100.
        LTop = L1TopBeam2 + L2TopBeam2 + L3TopBeam2
        ' X12 and X11 mark the ends of the first two steps. They are only used when the plate's
        ' two widths differ.
        X12 = L1TopBeam2 + L2TopBeam2
        X11 = L1TopBeam2

        LBottom = L1BottomBeam2 + L2BottomBeam2 + L3BottomBeam2
        X22 = L1BottomBeam2 + L2BottomBeam2
        X21 = L1BottomBeam2

        ' Beam-side group. Pieces drawn later paint over earlier ones, so the flange angles at the
        ' end sit on top of the flange plates.
        If BeamTools = "Yes" Then
            If AngleWebBeam2CheckBox.Checked = True Then
                ModuleConnections.DrawAngleViewRight(ev, ev, DrawScale, Xc, Yc, Pen, Brush3, a1LAngleWebBeam2, s1LAngleWebBeam2, AngleWebLengthBeam2, "Yes")
                ' A guide line is drawn only when the angle leg reaches past the column gap.
                ' Example: GapXBeam2 10, leg 60, length 200, scale 2 put the line at Xc+20,
                ' running from Yc-200 to Yc+200.
                If a1LAngleWebBeam2 > GapXBeam2 Then
                    x = Xc + DrawScale * GapXBeam2
                    ev.DrawLine(DoshPen03, x, Yc - DrawScale * AngleWebLengthBeam2 / 2, x, Yc + DrawScale * AngleWebLengthBeam2 / 2)
                End If
            End If

            If Plate2Beam2CheckBox.Checked = True Then
                ' The seat plate needs a positive thickness and a positive count. Zero or negative
                ' values draw nothing.
                If t1Sbeam2 > 0 Then
                    If n1Sbeam2 > 0 Then
                        ' Below a bottom angle, the seat moves right and down by
                        ' s1LAngleBottomBeam2. It also moves down by the bottom plate thickness
                        ' when that plate is on. Example: h 300, s1 10, t1 12, scale 1 gives x =
                        ' Xc+10, y = Yc+172.
                        If AngleBottomLeftBeam2CheckBox.Checked = True Then
                            x = Xc + DrawScale * s1LAngleBottomBeam2
                            If Plate0Beam2CheckBox.Checked = True Then
                                y = Yc + DrawScale * (hBeam2 / 2 + s1LAngleBottomBeam2 + t1BottomBeam2)
                            Else
                                y = Yc + DrawScale * (hBeam2 / 2 + s1LAngleBottomBeam2)
                            End If
                        Else
                            x = Xc
                            If Plate0Beam2CheckBox.Checked = True Then
                                y = Yc + DrawScale * (hBeam2 / 2 + t1BottomBeam2)
                            Else
                                y = Yc + DrawScale * (hBeam2 / 2)
                            End If
                        End If
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, x, y, b1Sbeam2, h1Sbeam2, 0, 0, 0, 0, b2Sbeam2, h2Sbeam2, 0, 0, 0, "Yes", "No")
                    End If
                End If
            End If
'**********************
            If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then
                If Plate1Beam2CheckBox.Checked = True Then
                    ' y is the plate's upper edge, set one plate thickness above the top flange.
                    ' Example: h 300, t 12, scale 1 gives Yc-162. The bottom plate takes Yc+h/2,
                    ' so DrawPlateH draws downward from the y it is given.
                    y = Yc - DrawScale * (t1TopBeam2 + hBeam2 / 2)
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, y, LTop, t1TopBeam2, "No")
                    ' For a stepped plate, the full length is drawn first and the shorter X12 and
                    ' X11 outlines go over it. Each step boundary then shows as an edge. Reversing
                    ' the order would let the long fill hide the short ones.
                    If b1TopBeam2 <> b2TopBeam2 Then
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, y, X12, t1TopBeam2, "No")
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, y, X11, t1TopBeam2, "No")
                    End If
                End If

                If Plate0Beam2CheckBox.Checked = True Then
                    y = Yc + DrawScale * hBeam2 / 2
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, y, LBottom, t1BottomBeam2, "No")
                    ' Same stepped drawing for the bottom plate, using the lengths X22 and X21.
                    If b1BottomBeam2 <> b2BottomBeam2 Then
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, y, X22, t1BottomBeam2, "No")
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, y, X21, t1BottomBeam2, "No")
                    End If
                End If
            End If
            '************************
            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Or ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                If Plate1Beam2CheckBox.Checked = True Then
                    y = Yc - DrawScale * (t1TopBeam2 + hBeam2 / 2)
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, y, LTop, t1TopBeam2, "No")
                    If b1TopBeam2 <> b2TopBeam2 Then
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, y, X12, t1TopBeam2, "No")
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, y, X11, t1TopBeam2, "No")
                    End If
                End If

                If Plate0Beam2CheckBox.Checked = True Then
                    y = Yc + DrawScale * hBeam2 / 2
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, y, LBottom, t1BottomBeam2, "No")
                    If b1BottomBeam2 <> b2BottomBeam2 Then
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, y, X22, t1BottomBeam2, "No")
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, y, X21, t1BottomBeam2, "No")
                    End If
                End If
            End If
            '************************
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then '****************************   
                If Plate1Beam2CheckBox.Checked = True Then
                    y = Yc - DrawScale * (t1TopBeam2 + hBeam2 / 2)
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, y, LTop, t1TopBeam2, "No")
                    If b1TopBeam2 <> b2TopBeam2 Then
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, y, X12, t1TopBeam2, "No")
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush1, Xc, y, X11, t1TopBeam2, "No")
                    End If
                End If

                If Plate0Beam2CheckBox.Checked = True Then
                    y = Yc + DrawScale * hBeam2 / 2
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, y, LBottom, t1BottomBeam2, "No")
                    If b1BottomBeam2 <> b2BottomBeam2 Then
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, y, X22, t1BottomBeam2, "No")
                        ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush0, Xc, y, X21, t1BottomBeam2, "No")
                    End If
                End If
            End If
            '******************
            If AngleTopLeftBeam2CheckBox.Checked = True Then
                ' A top angle sits above the top plate when that plate is on, otherwise directly
                ' on the flange.
                If Plate1Beam2CheckBox.Checked = True Then
                    y = Yc - DrawScale * (hBeam2 / 2 + t1TopBeam2)
                Else
                    y = Yc - DrawScale * (hBeam2 / 2)
                End If
                ModuleConnections.DrawAngleSectionTopRight(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleTopBeam2, s1LAngleTopBeam2, r1LAngleTopBeam2, r2LAngleTopBeam2, e1LAngleTopBeam2)
            End If
            If AngleBottomLeftBeam2CheckBox.Checked = True Then
                ' A bottom angle sits below the bottom plate when it is on, matching the seat
                ' plate's offset above.
                If Plate0Beam2CheckBox.Checked = True Then
                    y = Yc + DrawScale * (hBeam2 / 2 + t1BottomBeam2)
                Else
                    y = Yc + DrawScale * (hBeam2 / 2)
                End If
                ModuleConnections.DrawAngleSectionBattomRight(ev, ev, DrawScale, Xc, y, Pen, Brush5, a1LAngleBottomBeam2, s1LAngleBottomBeam2, r1LAngleBottomBeam2, r2LAngleBottomBeam2, e1LAngleBottomBeam2)
            End If
        End If
    
        '*******************************************END BASIC MODEL TOOLS**************************************
        If ColumnTools = "Yes" Then
            ' Column group, top stiffener. y1 is its upper edge, one stiffener thickness above the
            ' top-flange level.
            If Plate5Beam2CheckBox.Checked = True Then '*********************************************************************************LineTopBaseBeam1_2 2-d
                y1 = Yc - DrawScale * (t1SCTopBeam2Left + hBeam2 / 2)
                If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then
                    ' For rolled columns the stiffener begins hColumn-tPColumn-tFPlateColumn left
                    ' of Xc and spans hPColumn-2·tPColumn. x2 stores its right end for the
                    ' stiffener drawn between them later.
                    x1 = Xc - DrawScale * (hColumn - tPColumn - tFPlateColumn)
                    x2 = x1 + DrawScale * (hPColumn - 2 * tPColumn)
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hPColumn - 2 * tPColumn, t1SCTopBeam2Left, "No")
                End If

                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
                    x1 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    x2 = x1 + DrawScale * hWboxIColumn
                    ' The box column draws its stiffener with DoshPen03 instead of Pen, which sets
                    ' it apart from the other column types.
                    ModuleConnections.DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam2Left, "No")
                End If

                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                    ' Same start as the box case, written as Xc plus scale times
                    ' (tFboxIColumn-hColumn).
                    x1 = Xc + DrawScale * (tFboxIColumn - hColumn)
                    x2 = x1 + DrawScale * hWboxIColumn
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam2Left, "No")
                End If

                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                    x1 = Xc + DrawScale * (tFboxIColumn - hColumn)
                    x2 = x1 + DrawScale * hWboxIColumn
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush4, x1, y1, hWboxIColumn, t1SCTopBeam2Left, "No")
                End If
                '***********************************************
                y1 = Yc - DrawScale * (hBeam2 / 2)
                ' With the line above, y1 is replaced by the top-flange level after the top
                ' stiffener is drawn. The later stiffener therefore starts at the flange, not at
                ' the top stiffener's upper edge.
                y2 = Yc - DrawScale * (hBeam2 / 2)
            End If

            If Plate4Beam2CheckBox.Checked = True Then '*********************************************************************************LineBottomBaseBeam1_2 4-d
                ' The bottom stiffener's upper edge is the bottom-flange level. y4 keeps the same
                ' value for use further down.
                y3 = Yc + DrawScale * (hBeam2 / 2)
                y4 = Yc + DrawScale * (hBeam2 / 2)
                If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then
                    x3 = Xc - DrawScale * (hColumn - tPColumn - tFPlateColumn)
                    x4 = x3 + DrawScale * (hPColumn - 2 * tPColumn)
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hPColumn - 2 * tPColumn, t1SCBottomBeam2Left, "No")
                End If

                If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
                    x3 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    x4 = x3 + DrawScale * hWboxIColumn
                    ModuleConnections.DrawPlateH(ev, DoshPen03, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam2Left, "No")
                End If

                If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                    x3 = Xc - DrawScale * (hColumn - tFboxIColumn)
                    x4 = x3 + DrawScale * hWboxIColumn
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam2Left, "No")
                End If

                If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                    x3 = Xc + DrawScale * (tFboxIColumn - hColumn)
                    ' x4 and x5 are the faces of a web of thickness tWboxImColumn centred
                    ' hColumn/2 left of Xc. Example: hColumn 400, web 10, scale 1 gives x4 =
                    ' Xc-205 and x5 = Xc-195.
                    x4 = Xc - DrawScale * (hColumn + tWboxImColumn) / 2
                    x5 = x4 + DrawScale * tWboxImColumn
                    ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush4, x3, y3, hWboxIColumn, t1SCBottomBeam2Left, "No")
                End If
            End If

            ' The stiffener between top and bottom needs all three checkboxes. It uses x2, x3, x4,
            ' x5 and y1 to y4 exactly as the blocks above last set them.
            If Plate4Beam2CheckBox.Checked = True Then
                If Plate5Beam2CheckBox.Checked = True Then
                    If Plate6Beam2CheckBox.Checked = True Then
                        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                            ' For the plus column the stiffener is split into two panels, one on
                            ' each side of the centred web. The left panel is bounded by x3 and
                            ' x4, the right by x2 and x5, and both run from the top-flange to the
                            ' bottom-flange level.
                            ModuleConnections.DrawPlateSection1(ev, Pen, Brush4, DrawScale, x4, y1, x3, y4, t1SCBeam2Left)
                            ModuleConnections.DrawPlateSection1(ev, Pen, Brush4, DrawScale, x2, y1, x5, y4, t1SCBeam2Left)
                        Else
                            ' Other column types get one panel, bounded by the top stiffener's
                            ' right end x2 and the bottom stiffener's left end x3, spanning y2 to
                            ' y3.
                            ModuleConnections.DrawPlateSection1(ev, Pen, Brush4, DrawScale, x2, y2, x3, y3, t1SCBeam2Left)
                        End If
                    End If
                End If
            End If
        End If

    End Sub

End Class
