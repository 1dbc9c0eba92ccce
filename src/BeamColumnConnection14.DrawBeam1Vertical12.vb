' Draws the vertical-view cross-section of beam 1 centred on (Xc, Yc) when the Beam1 checkbox is
' checked, choosing shapes by which section-type toolbar buttons are checked. Each checked button
' adds its own drawing, so more than one checked button draws shapes over each other. Dimensions
' come from class fields shared with the drawing helpers, and a centre cross is drawn last so it
' sits on top.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub DrawBeam1Vertical12(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal wPlate)
        If Beam1CheckBox.Checked = True Then
            ' IPB and IPE sections share one drawing routine and the same profile, web-plate and
            ' flange-plate fields.
            If IPBBeam1ToolStripButtonEn.Checked = True Then
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam1, hPBeam1, tPBeam1, sPBeam1, rPBeam1, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam1, hWPlateBeam1, sPBeam1, DrawScale, wPlate, Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam1, tFPlateBeam1, hPBeam1, DrawScale, Weld)
            End If

            If IPEBeam1ToolStripButtonEn.Checked = True Then
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam1, hPBeam1, tPBeam1, sPBeam1, rPBeam1, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam1, hWPlateBeam1, sPBeam1, DrawScale, wPlate, Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam1, tFPlateBeam1, hPBeam1, DrawScale, Weld)
            End If

            If IPE2Beam1ToolStripButtonEn.Checked = True Then
                ' The double profile offsets each copy by half of DrawScale*a01, so the two
                ' centres end up DrawScale*a01 apart. Each web plate gets a side tag in place of
                ' wPlate. The flange plate stays centred.
                DrawIPBIPE23V(ev, Brush2, Pen, Xc - (DrawScale * a01 / 2), Yc, bPBeam1, hPBeam1, tPBeam1, sPBeam1, rPBeam1, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc - (DrawScale * a01 / 2), Yc, tWPlateBeam1, hWPlateBeam1, sPBeam1, DrawScale, "lwPlate", Weld)
                DrawIPBIPE23V(ev, Brush2, Pen, Xc + (DrawScale * a01 / 2), Yc, bPBeam1, hPBeam1, tPBeam1, sPBeam1, rPBeam1, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc + (DrawScale * a01 / 2), Yc, tWPlateBeam1, hWPlateBeam1, sPBeam1, DrawScale, "rwPlate", Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam1, tFPlateBeam1, hPBeam1, DrawScale, Weld)
            End If

            If BoxBeam1ToolStripButtonEn.Checked = True Then
                DrawBox23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam1, bFboxIBeam1, hWboxIBeam1, tWboxIBeam1, tWboxImBeam1, DrawScale, Weld)
            End If

            If IBeam1ToolStripButtonEn.Checked = True Then
                DrawI23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam1, bFboxIBeam1, hWboxIBeam1, tWboxIBeam1, tWboxImBeam1, DrawScale, Weld)
            End If


            ' Each arm is 12.5*DrawScale long, so a DrawScale of 2 gives a cross 50 units wide and
            ' tall. The cross uses Pen04, not the Pen argument.
            InCrement = 50 * DrawScale / 4
            x1 = Xc - InCrement
            x2 = Xc + InCrement
            y1 = Yc - InCrement
            y2 = Yc + InCrement

            ev.DrawLine(Pen04, x1, Yc, x2, Yc)
            ev.DrawLine(Pen04, Xc, y1, Xc, y2)

        End If
    End Sub
End Class
