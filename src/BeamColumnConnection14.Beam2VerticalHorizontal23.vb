' Draws the second beam of a beam-column connection on a form's graphics surface: one
' cross-section view and two side views that face opposite directions. Each method draws nothing
' unless Beam2CheckBox is checked. It then picks the section shapes from the checked section
' toolbar buttons and passes the Beam2 dimension fields, plus the pair spacing a02, to shared
' drawing helpers. The button checks are separate If blocks, so if several buttons are checked,
' several shapes are drawn over each other.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Sub DrawBeam2Vertical23(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)
        If Beam2CheckBox.Checked = True Then
            If IPBBeam2ToolStripButtonEn.Checked = True Then
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam2, hPBeam2, tPBeam2, sPBeam2, rPBeam2, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam2, hWPlateBeam2, sPBeam2, DrawScale, "rwPlate", Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam2, tFPlateBeam2, hPBeam2, DrawScale, Weld)
            End If
            If IPEBeam2ToolStripButtonEn.Checked = True Then
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam2, hPBeam2, tPBeam2, sPBeam2, rPBeam2, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam2, hWPlateBeam2, sPBeam2, DrawScale, "rwPlate", Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam2, tFPlateBeam2, hPBeam2, DrawScale, Weld)
            End If
            If IPE2Beam2ToolStripButtonEn.Checked = True Then
                ' For the paired section, the two profiles sit half of a02 (scaled) either side of
                ' Xc. For example, DrawScale 2 and a02 100 put their centres at Xc-100 and Xc+100.
                ' The left profile gets "lwPlate" and the right gets "rwPlate", while a single
                ' flange plate stays centred on Xc.
                DrawIPBIPE23V(ev, Brush2, Pen, Xc - DrawScale * a02 / 2, Yc, bPBeam2, hPBeam2, tPBeam2, sPBeam2, rPBeam2, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc - DrawScale * a02 / 2, Yc, tWPlateBeam2, hWPlateBeam2, sPBeam2, DrawScale, "lwPlate", Weld)
                DrawIPBIPE23V(ev, Brush2, Pen, Xc + DrawScale * a02 / 2, Yc, bPBeam2, hPBeam2, tPBeam2, sPBeam2, rPBeam2, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc + DrawScale * a02 / 2, Yc, tWPlateBeam2, hWPlateBeam2, sPBeam2, DrawScale, "rwPlate", Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam2, tFPlateBeam2, hPBeam2, DrawScale, Weld)
            End If
            If BoxBeam2ToolStripButtonEn.Checked = True Then
                DrawBox23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam2, bFboxIBeam2, hWboxIBeam2, tWboxIBeam2, tWboxImBeam2, DrawScale, Weld)
            End If
            If IBeam2ToolStripButtonEn.Checked = True Then
                DrawI23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam2, bFboxIBeam2, hWboxIBeam2, tWboxIBeam2, tWboxImBeam2, DrawScale, Weld)
            End If

            ' The centre cross is drawn after all shapes, so it lies on top of them. Each arm is
            ' 50*DrawScale/4 long, so DrawScale 2 gives 25 units on each side of (Xc, Yc).
            InCrement = 50 * DrawScale / 4
            x1 = Xc - InCrement
            x2 = Xc + InCrement
            y1 = Yc - InCrement
            y2 = Yc + InCrement

            ev.DrawLine(Pen04, x1, Yc, x2, Yc)
            ev.DrawLine(Pen04, Xc, y1, Xc, y2)
        End If

    End Sub

    ''' <summary>
    ''' Side view with the beam to the left of the centre. The beam starts LBeam2 plus GapXBeam2
    ''' (both scaled) left of Xc, so a gap of GapXBeam2 remains before Xc. For example, DrawScale 2,
    ''' LBeam2 300 and GapXBeam2 10 give a start of Xc-620.
    ''' </summary>
    Public Sub Draw000Beam2Horizontal23(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)

        If Beam2CheckBox.Checked = True Then

            Dim BeamStartX As Single = Xc - DrawScale * (LBeam2 + GapXBeam2)
            Dim BeamStartY As Single = Yc

            If IPBBeam2ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam2, 10, LBeam2, "Left")
                ' The flange plate starts 15 scaled units further right and is 15 shorter. Its
                ' offset plus its length still add up to LBeam2, the same as the beam itself.
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX + 15 * DrawScale, BeamStartY, Pen03, Brush09, bFPlateBeam2, tFPlateBeam2, LBeam2 - 15, "Left")
            End If
            If IPEBeam2ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam2, 10, LBeam2, "Left")
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX + 15 * DrawScale, BeamStartY, Pen03, Brush09, bFPlateBeam2, tFPlateBeam2, LBeam2 - 15, "Left")
            End If
            If IPE2Beam2ToolStripButtonEn.Checked = True Then
                ' The two profiles of the pair are drawn at Yc minus and plus half of a02
                ' (scaled).
                BeamStartY = Yc - DrawScale * a02 / 2
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam2, 10, LBeam2, "Left")
                BeamStartY = Yc + DrawScale * a02 / 2
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam2, 10, LBeam2, "Left")

                BeamStartY = Yc
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX + 15 * DrawScale, BeamStartY, Pen03, Brush09, bFPlateBeam2, tFPlateBeam2, LBeam2 - 15, "Left")
            End If

            If BoxBeam2ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bBeam2, 10, LBeam2, "Left")
            End If
            If IBeam2ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bBeam2, 10, LBeam2, "Left")
            End If

        End If

    End Sub
    ''' <summary>
    ''' Mirror of the left view. The beam starts GapXBeam2 (scaled) right of Xc and is drawn with
    ''' "Right", extending away from the centre.
    ''' </summary>
    Public Sub Draw180Beam2Horizontal23(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)

        If Beam2CheckBox.Checked = True Then
            Dim BeamStartX As Single = Xc + DrawScale * GapXBeam2
            Dim BeamStartY As Single = Yc

            If IPBBeam2ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam2, 10, LBeam2, "Right")
                ' In this view the flange plate shares the beam's start point and is 15 shorter,
                ' with no 15-unit start offset.
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFPlateBeam2, tFPlateBeam2, LBeam2 - 15, "Right")
            End If
            If IPEBeam2ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam2, 10, LBeam2, "Right")
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFPlateBeam2, tFPlateBeam2, LBeam2 - 15, "Right")
            End If
            If IPE2Beam2ToolStripButtonEn.Checked = True Then
                BeamStartY = Yc - DrawScale * a02 / 2
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam2, 10, LBeam2, "Right")
                BeamStartY = Yc + DrawScale * a02 / 2
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam2, 10, LBeam2, "Right")

                BeamStartY = Yc
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFPlateBeam2, tFPlateBeam2, LBeam2 - 15, "Right")
            End If

            If BoxBeam2ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bBeam2, 10, LBeam2, "Right")
            End If
            If IBeam2ToolStripButtonEn.Checked = True Then
                DrawBeam4030(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bBeam2, 10, LBeam2, "Right")
            End If


        End If

    End Sub


End Class
