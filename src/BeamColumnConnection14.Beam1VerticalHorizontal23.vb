' Partial form code that draws Beam1 in elevation view 23 when Beam1CheckBox is checked.
' DrawBeam1Vertical23 draws the cut section centred on (Xc, Yc) and adds a crosshair there.
' Draw000Beam1Horizontal23 and Draw180Beam1Horizontal23 draw the beam lengthwise to the right or
' to the left of that point. Each method tests the profile buttons one by one, without Else, so
' every checked button adds its own shapes. All three read shared form fields (bPBeam1, LBeam1,
' GapXBeam1, a01, pens and brushes) and leave the settings and form state unchanged.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

#Region " Draw Beam1 Vertical and Beam on Elevation View23 "

    Sub DrawBeam1Vertical23(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, _
                          ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)

        If Beam1CheckBox.Checked = True Then

            If IPBBeam1ToolStripButtonEn.Checked = True Then

                Call DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam1, hPBeam1, tPBeam1, sPBeam1, rPBeam1, DrawScale, Weld)
                Call DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam1, hWPlateBeam1, sPBeam1, DrawScale, "rwPlate", Weld)
                Call DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam1, tFPlateBeam1, hPBeam1, DrawScale, Weld)
            End If

            If IPEBeam1ToolStripButtonEn.Checked = True Then

                Call DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam1, hPBeam1, tPBeam1, sPBeam1, rPBeam1, DrawScale, Weld)
                Call DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam1, hWPlateBeam1, sPBeam1, DrawScale, "rwPlate", Weld)
                Call DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam1, tFPlateBeam1, hPBeam1, DrawScale, Weld)

            End If

            If IPE2Beam1ToolStripButtonEn.Checked = True Then 'Left and Right Beam & Left and Right Plate

                ' The IPE2 case draws two sections split by DrawScale*a01. For example, with
                ' DrawScale 2 and a01 100 the centres fall at Xc-100 and Xc+100. The left web
                ' plate is tagged "lwPlate" and the right one "rwPlate". A single flange plate
                ' stays at Xc.
                Call DrawIPBIPE23V(ev, Brush2, Pen, Xc - DrawScale * a01 / 2, Yc, bPBeam1, hPBeam1, tPBeam1, sPBeam1, rPBeam1, DrawScale, Weld)
                Call DrawWPlateV(ev, Pen, Brush2, Xc - DrawScale * a01 / 2, Yc, tWPlateBeam1, hWPlateBeam1, sPBeam1, DrawScale, "lwPlate", Weld)

                Call DrawIPBIPE23V(ev, Brush2, Pen, Xc + DrawScale * a01 / 2, Yc, bPBeam1, hPBeam1, tPBeam1, sPBeam1, rPBeam1, DrawScale, Weld)
                Call DrawWPlateV(ev, Pen, Brush2, Xc + DrawScale * a01 / 2, Yc, tWPlateBeam1, hWPlateBeam1, sPBeam1, DrawScale, "rwPlate", Weld)

                Call DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam1, tFPlateBeam1, hPBeam1, DrawScale, Weld)

            End If

            If BoxBeam1ToolStripButtonEn.Checked = True Then

                Call DrawBox23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam1, bFboxIBeam1, hWboxIBeam1, tWboxIBeam1, tWboxImBeam1, DrawScale, Weld)

            End If
            If IBeam1ToolStripButtonEn.Checked = True Then

                Call DrawI23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam1, bFboxIBeam1, hWboxIBeam1, tWboxIBeam1, tWboxImBeam1, DrawScale, Weld)
            End If

            ' The crosshair half-length is 50*DrawScale/4, so DrawScale 4 gives 50 units on each
            ' side of (Xc, Yc). It is drawn last, after any profile, and whichever profile buttons
            ' are checked.
            InCrement = 50 * DrawScale / 4
            x1 = Xc - InCrement
            x2 = Xc + InCrement
            y1 = Yc - InCrement
            y2 = Yc + InCrement
            ev.DrawLine(Pen04, x1, Yc, x2, Yc)
            ev.DrawLine(Pen04, Xc, y1, Xc, y2)

        End If

    End Sub

#End Region

#Region "Draw Beam1on Elevation View23 with ARROW ROTATION "

    Sub Draw000Beam1Horizontal23(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, _
                            ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)

        If Beam1CheckBox.Checked = True Then
            Dim X1, Y1 As Single
            ' The right-hand beam starts GapXBeam1 scaled units to the right of the centre, which
            ' leaves a gap before the beam begins.
            X1 = Xc + DrawScale * GapXBeam1
            Y1 = Yc

            If IPBBeam1ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bPBeam1, 10, LBeam1, "Right")
                ' The plate shares the beam's start X1 but is 15 shorter (LBeam1-15), so the two
                ' line up at the end nearest the centre.
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bFPlateBeam1, tFPlateBeam1, LBeam1 - 15, "Right")
            End If


            If IPEBeam1ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bPBeam1, 10, LBeam1, "Right")
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bFPlateBeam1, tFPlateBeam1, LBeam1 - 15, "Right")
            End If

            If IPE2Beam1ToolStripButtonEn.Checked = True Then
                ' In the horizontal view the IPE2 pair is offset in Y by DrawScale*a01/2 above and
                ' below Yc, not in X.
                Y1 = Yc - DrawScale * a01 / 2
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bPBeam1, 10, LBeam1, "Right")
                Y1 = Yc + DrawScale * a01 / 2
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bPBeam1, 10, LBeam1, "Right")
                Y1 = Yc
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bFPlateBeam1, tFPlateBeam1, LBeam1 - 15, "Right")
            End If

            If BoxBeam1ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bBeam1, 10, LBeam1, "Right")
            End If

            If IBeam1ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bBeam1, 10, LBeam1, "Right")
            End If

        End If

    End Sub

#End Region

#Region "Draw Beam1on Elevation View23 with ARROW ROTATION 180"

    Sub Draw180Beam1Horizontal23(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, _
                            ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)

        If Beam1CheckBox.Checked = True Then
            Dim X1, Y1 As Single
            ' X1 is moved left by the scaled LBeam1+GapXBeam1. For example, with LBeam1 300,
            ' GapXBeam1 20 and DrawScale 1, X1 = Xc-320. This mirrors the 0-degree start at
            ' Xc+GapXBeam1.
            X1 = Xc - DrawScale * (LBeam1 + GapXBeam1)
            Y1 = Yc

            If IPBBeam1ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bPBeam1, 10, LBeam1, "Left")
                ' The plate starts 15*DrawScale to the right of X1 and is 15 shorter. In scaled
                ' units it therefore ends where the beam ends, on the side facing the centre.
                DrawBeam4030(ev, ev, DrawScale, 1, X1 + 15 * DrawScale, Y1, Pen03, Brush09, bFPlateBeam1, tFPlateBeam1, LBeam1 - 15, "Left")
            End If


            If IPEBeam1ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bPBeam1, 10, LBeam1, "Left")
                DrawBeam4030(ev, ev, DrawScale, 1, X1 + 15 * DrawScale, Y1, Pen03, Brush09, bFPlateBeam1, tFPlateBeam1, LBeam1 - 15, "Left")
            End If

            If IPE2Beam1ToolStripButtonEn.Checked = True Then
                Y1 = Yc - DrawScale * a01 / 2
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bPBeam1, 10, LBeam1, "Left")
                Y1 = Yc + DrawScale * a01 / 2
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bPBeam1, 10, LBeam1, "Left")
                Y1 = Yc
                DrawBeam4030(ev, ev, DrawScale, 1, X1 + 15 * DrawScale, Y1, Pen03, Brush09, bFPlateBeam1, tFPlateBeam1, LBeam1 - 15, "Left")
            End If

            If BoxBeam1ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bBeam1, 10, LBeam1, "Left")
            End If

            If IBeam1ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush09, bBeam1, 10, LBeam1, "Left")
            End If

        End If

    End Sub

#End Region


End Class
