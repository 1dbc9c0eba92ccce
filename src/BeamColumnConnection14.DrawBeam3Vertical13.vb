' Draws the right-hand beam in vertical view when its checkbox is ticked, picking the section
' shape from whichever toolstrip buttons are checked, then marks the centre point (Xc, Yc) with a
' cross. Each shape test is a separate If, so every checked button adds its own drawing. Sizes
' come from the form's Beam3 fields and are scaled by DrawScale inside the helper routines.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

#Region "Beam Right" 'BEAM Right
    '********************************************Beam Right***********************************
    Public Sub DrawBeam3Vertical13(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal wPlate)
        If Beam3CheckBox.Checked Then
            If IPBBeam3ToolStripButtonEn.Checked = True Then
                ' The IPB branch and the IPE branch below make the same three calls: section, then
                ' web plate, then flange plate.
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam3, hPBeam3, tPBeam3, sPBeam3, rPBeam3, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam3, hWPlateBeam3, sPBeam3, DrawScale, wPlate, Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam3, tFPlateBeam3, hPBeam3, DrawScale, Weld)
            End If

            If IPEBeam3ToolStripButtonEn.Checked = True Then
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam3, hPBeam3, tPBeam3, sPBeam3, rPBeam3, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam3, hWPlateBeam3, sPBeam3, DrawScale, wPlate, Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam3, tFPlateBeam3, hPBeam3, DrawScale, Weld)
            End If


            If IPE2Beam3ToolStripButtonEn.Checked = True Then
                ' The double section draws two profiles, each shifted half of a03 (scaled) from
                ' the centre. For example, DrawScale 2 and a03 100 put them at Xc−100 and Xc+100.
                ' Each gets its own "lwPlate" or "rwPlate" web plate, and one flange plate stays
                ' centred.
                DrawIPBIPE23V(ev, Brush2, Pen, Xc - DrawScale * a03 / 2, Yc, bPBeam3, hPBeam3, tPBeam3, sPBeam3, rPBeam3, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc - DrawScale * a03 / 2, Yc, tWPlateBeam3, hWPlateBeam3, sPBeam3, DrawScale, "lwPlate", Weld)
                DrawIPBIPE23V(ev, Brush2, Pen, Xc + DrawScale * a03 / 2, Yc, bPBeam3, hPBeam3, tPBeam3, sPBeam3, rPBeam3, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc + DrawScale * a03 / 2, Yc, tWPlateBeam3, hWPlateBeam3, sPBeam3, DrawScale, "rwPlate", Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam3, tFPlateBeam3, hPBeam3, DrawScale, Weld)
            End If

            If BoxBeam3ToolStripButtonEn.Checked = True Then
                DrawBox23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam3, bFboxIBeam3, hWboxIBeam3, tWboxIBeam3, tWboxImBeam3, DrawScale, Weld)
            End If
            If IBeam3ToolStripButtonEn.Checked = True Then
                DrawI23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam3, bFboxIBeam3, hWboxIBeam3, tWboxIBeam3, tWboxImBeam3, DrawScale, Weld)

            End If

            'draw lines

            InCrement = 50 * DrawScale / 4

            ' The half-length is 50·DrawScale/4, so DrawScale 4 gives 50 and a 100-unit cross on
            ' each axis.
            x1 = Xc - InCrement
            x2 = Xc + InCrement

            y1 = Yc - InCrement
            y2 = Yc + InCrement

            ev.DrawLine(Pen04, x1, Yc, x2, Yc)
            ev.DrawLine(Pen04, Xc, y1, Xc, y2)

        End If
    End Sub
#End Region

End Class
