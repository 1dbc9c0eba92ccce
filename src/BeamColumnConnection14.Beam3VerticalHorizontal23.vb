' Draws beam 3 of the connection on the graphics object passed as ev, as a cross-section at the
' centre point and as strips in two plan views. Each method returns early unless Beam3CheckBox is
' checked. It then draws the shapes for each checked profile button, using the beam-3 dimensions
' and pens held as fields on the form. The two-profile option places two copies a03 apart, centred
' on Xc. The 0 and 180 plan views differ only in where the strip starts and in the "Left"/"Right"
' direction passed on.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    '**************************************************************************************Beam3 Vertical
    Sub DrawBeam3Vertical23(ByVal ev, Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale,
       ByVal Weld)
        ' Each profile button is tested with its own If rather than ElseIf, so every checked
        ' button adds its shapes to the drawing.
        If (Beam3CheckBox.Checked) Then
            If (IPBBeam3ToolStripButtonEn.Checked) Then
                ' Draws the rolled profile first, then the web plate ("rwPlate"), then the flange
                ' plate, all centred on Xc,Yc, so later shapes are painted over earlier ones.
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam3, hPBeam3, tPBeam3, sPBeam3, rPBeam3, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam3, hWPlateBeam3, sPBeam3, DrawScale, "rwPlate", Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam3, tFPlateBeam3, hPBeam3, DrawScale, Weld)
            End If
            If (IPEBeam3ToolStripButtonEn.Checked) Then
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam3, hPBeam3, tPBeam3, sPBeam3, rPBeam3, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam3, hWPlateBeam3, sPBeam3, DrawScale, "rwPlate", Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam3, tFPlateBeam3, hPBeam3, DrawScale, Weld)
            End If
            If (IPE2Beam3ToolStripButtonEn.Checked) Then
                ' The two profiles sit DrawScale*a03/2 either side of the centre. For example, a03
                ' = 100 and DrawScale = 2 give Xc-100 and Xc+100. The left copy gets "lwPlate" and
                ' the right copy "rwPlate", while a single flange plate centred on Xc covers both.
                DrawIPBIPE23V(ev, Brush2, Pen, Xc - DrawScale * a03 / 2, Yc, bPBeam3, hPBeam3, tPBeam3, sPBeam3, rPBeam3, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc - DrawScale * a03 / 2, Yc, tWPlateBeam3, hWPlateBeam3, sPBeam3, DrawScale, "lwPlate", Weld)
                DrawIPBIPE23V(ev, Brush2, Pen, Xc + DrawScale * a03 / 2, Yc, bPBeam3, hPBeam3, tPBeam3, sPBeam3, rPBeam3, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc + DrawScale * a03 / 2, Yc, tWPlateBeam3, hWPlateBeam3, sPBeam3, DrawScale, "rwPlate", Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam3, tFPlateBeam3, hPBeam3, DrawScale, Weld)
            End If
            If (BoxBeam3ToolStripButtonEn.Checked) Then
                DrawBox23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam3, bFboxIBeam3, hWboxIBeam3, tWboxIBeam3, tWboxImBeam3, DrawScale, Weld)

            End If
            If (IBeam3ToolStripButtonEn.Checked) Then
                DrawI23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam3, bFboxIBeam3, hWboxIBeam3, tWboxIBeam3, tWboxImBeam3, DrawScale, Weld)
            End If
            ' Marks the centre with a cross of half-length 50*DrawScale/4, drawn with Pen04 rather
            ' than the Pen argument. For example, DrawScale = 2 gives arms 25 long each way.
            InCrement = 50 * DrawScale / 4
            x1 = Xc - InCrement
            x2 = Xc + InCrement
            y1 = Yc - InCrement
            y2 = Yc + InCrement
            ev.DrawLine(Pen04, x1, Yc, x2, Yc)
            ev.DrawLine(Pen04, Xc, y1, Xc, y2)
        End If
    End Sub


    '*************************************************************************************Beam3 Horizontal
    Sub Draw000Beam3Horizontal23(ByVal ev, Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale,
       ByVal Weld)
        If (Beam3CheckBox.Checked) Then
            Dim BeamStartX As Single = Xc
            ' The start point lies LBeam3 + GapXBeam3 scaled units above the centre. For example,
            ' LBeam3 = 400, GapXBeam3 = 20 and DrawScale = 0.5 give Yc - 210.
            Dim BeamStartY As Single = Yc - DrawScale * (LBeam3 + GapXBeam3)
            If (IPBBeam3ToolStripButtonEn.Checked) Then
                ' The first strip uses the profile width with a fixed thickness of 10 over the
                ' full length. The second uses the flange-plate width and thickness, starting 15
                ' units further along and ending 15 units shorter.
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam3, 10, LBeam3, "Left")
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY + DrawScale * 15, Pen03, Brush09, bFPlateBeam3, tFPlateBeam3, LBeam3 - 15, "Left")
            End If
            If (IPEBeam3ToolStripButtonEn.Checked) Then
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam3, 10, LBeam3, "Left")
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY + DrawScale * 15, Pen03, Brush09, bFPlateBeam3, tFPlateBeam3, LBeam3 - 15, "Left")
            End If
            If (IPE2Beam3ToolStripButtonEn.Checked) Then
                BeamStartX = Xc - DrawScale * a03 / 2
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam3, 10, LBeam3, "Left")
                BeamStartX = Xc + DrawScale * a03 / 2
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam3, 10, LBeam3, "Left")
                BeamStartX = Xc
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY + DrawScale * 15, Pen03, Brush09, bFPlateBeam3, tFPlateBeam3, LBeam3 - 15, "Left")
            End If
            If (BoxBeam3ToolStripButtonEn.Checked) Then
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFboxIBeam3, 10, LBeam3, "Left")
            End If
            If (IBeam3ToolStripButtonEn.Checked) Then
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFboxIBeam3, 10, LBeam3, "Left")
            End If
        End If
    End Sub

    Sub Draw180Beam3Horizontal23(ByVal ev, Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale,
        ByVal Weld)
        If (Beam3CheckBox.Checked) Then
            Dim BeamStartX As Single = Xc
            ' In the 180 view the strip starts GapXBeam3 scaled units below the centre and is
            ' drawn in the "Right" direction.
            Dim BeamStartY As Single = Yc + DrawScale * (GapXBeam3)

            If (IPBBeam3ToolStripButtonEn.Checked) Then
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam3, 10, LBeam3, "Right")
                ' Here the flange-plate strip starts at the same point as the profile, with length
                ' LBeam3 - 15.
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFPlateBeam3, tFPlateBeam3, LBeam3 - 15, "Right")
            End If
            If (IPEBeam3ToolStripButtonEn.Checked) Then
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam3, 10, LBeam3, "Right")
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFPlateBeam3, tFPlateBeam3, LBeam3 - 15, "Right")
            End If
            If (IPE2Beam3ToolStripButtonEn.Checked) Then
                BeamStartX = Xc - DrawScale * a03 / 2
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam3, 10, LBeam3, "Right")
                BeamStartX = Xc + DrawScale * a03 / 2
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam3, 10, LBeam3, "Right")
                BeamStartX = Xc
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFPlateBeam3, tFPlateBeam3, LBeam3 - 15, "Right")
            End If
            If (BoxBeam3ToolStripButtonEn.Checked) Then
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFboxIBeam3, 10, LBeam3, "Right")
            End If
            If (IBeam3ToolStripButtonEn.Checked) Then
                DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFboxIBeam3, 10, LBeam3, "Right")
            End If

        End If
    End Sub

End Class
