Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub DrawBeam2Vertical12(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal wPlate)
        If Beam2CheckBox.Checked = True Then
            ' The IPB and IPE branches make identical calls, so the section drawing depends only
            ' on the Beam2 dimension fields, not on which of the two is chosen.
            If IPBBeam2ToolStripButtonEn.Checked Then
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam2, hPBeam2, tPBeam2, sPBeam2, rPBeam2, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam2, hWPlateBeam2, sPBeam2, DrawScale, wPlate, Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam2, tFPlateBeam2, hPBeam2, DrawScale, Weld)
            End If
            If IPEBeam2ToolStripButtonEn.Checked Then
                DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam2, hPBeam2, tPBeam2, sPBeam2, rPBeam2, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam2, hWPlateBeam2, sPBeam2, DrawScale, wPlate, Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam2, tFPlateBeam2, hPBeam2, DrawScale, Weld)
            End If
            ' Double profile: two sections sit half of a02 either side of Xc. For example, a02 =
            ' 200 and DrawScale = 0.5 give centres at Xc − 50 and Xc + 50. Each gets its own web
            ' plate, labelled "lwPlate" or "rwPlate" in place of the passed wPlate, and one flange
            ' plate spans both at Xc.
            If IPE2Beam2ToolStripButtonEn.Checked Then
                DrawIPBIPE23V(ev, Brush2, Pen, Xc - (DrawScale * a02 / 2), Yc, bPBeam2, hPBeam2, tPBeam2, sPBeam2, rPBeam2, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc - (DrawScale * a02 / 2), Yc, tWPlateBeam2, hWPlateBeam2, sPBeam2, DrawScale, "lwPlate", Weld)
                DrawIPBIPE23V(ev, Brush2, Pen, Xc + (DrawScale * a02 / 2), Yc, bPBeam2, hPBeam2, tPBeam2, sPBeam2, rPBeam2, DrawScale, Weld)
                DrawWPlateV(ev, Pen, Brush2, Xc + (DrawScale * a02 / 2), Yc, tWPlateBeam2, hWPlateBeam2, sPBeam2, DrawScale, "rwPlate", Weld)
                DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam2, tFPlateBeam2, hPBeam2, DrawScale, Weld)
            End If
            If BoxBeam2ToolStripButtonEn.Checked Then DrawBox23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam2, bFboxIBeam2, hWboxIBeam2, tWboxIBeam2, tWboxImBeam2, DrawScale, Weld)
            If IBeam2ToolStripButtonEn.Checked Then DrawI23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam2, bFboxIBeam2, hWboxIBeam2, tWboxIBeam2, tWboxImBeam2, DrawScale, Weld)

            ' The centre cross is drawn after the section so it lies on top. With DrawScale = 2,
            ' InCrement is 25, giving two 50-unit lines through (Xc, Yc).
            InCrement = 50 * DrawScale / 4
            x1 = Xc - InCrement
            x2 = Xc + InCrement
            y1 = Yc - InCrement
            y2 = Yc + InCrement

            ev.DrawLine(Pen04, x1, Yc, x2, Yc)
            ev.DrawLine(Pen04, Xc, y1, Xc, y2)
        End If
    End Sub
    Public Sub Draw000Beam3Horizontal12(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)
        If Beam3CheckBox.Checked = True Then
            Dim X1 As Single
            Dim Y1 As Single
            Y1 = Yc
            ' Beam 3 starts GapXBeam3 to the right of the centre and extends rightward from X1.
            X1 = Xc + DrawScale * GapXBeam3
            If IPBBeam3ToolStripButtonEn.Checked Or IPEBeam3ToolStripButtonEn.Checked Or IPE2Beam3ToolStripButtonEn.Checked Then
                DrawIPB12h(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush1, hPBeam3, tPBeam3, LBeam3, "Right")
                ' The top flange plate's upper edge sits half the depth plus the plate thickness
                ' above the axis, and the bottom plate starts at the profile's lower edge. For
                ' example, hPBeam3 = 300, tFPlateBeam3 = 20 and DrawScale = 1 put them at Yc − 170
                ' and Yc + 150.
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X1, Y1 - DrawScale * (hPBeam3 / 2 + tFPlateBeam3), LBeam3, tFPlateBeam3, "No")
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X1, Y1 + DrawScale * (hPBeam3 / 2), LBeam3, tFPlateBeam3, "No")
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush3, hWPlateBeam3, tWPlateBeam3, LBeam3, "Right")
            End If
            If BoxBeam3ToolStripButtonEn.Checked Or IBeam3ToolStripButtonEn.Checked Then
                DrawBox12h(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush1, hBeam3, tFboxIBeam3, LBeam3, "Right", "", "Yes")
            End If
        End If
    End Sub
    Public Sub Draw180Beam3Horizontal12(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)
        If Beam3CheckBox.Checked = True Then
            Dim X1 As Single
            Dim Y1 As Single
            Y1 = Yc
            ' For left placement, X1 is the far end, so the length is subtracted as well. For
            ' example, gap 10, length 1000 and scale 0.5 give X1 = Xc − 505, and the beam ends at
            ' Xc − 5, the same gap short of the centre.
            X1 = Xc - DrawScale * (GapXBeam3 + LBeam3)
            If IPBBeam3ToolStripButtonEn.Checked Or IPEBeam3ToolStripButtonEn.Checked Or IPE2Beam3ToolStripButtonEn.Checked Then
                DrawIPB12h(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush1, hPBeam3, tPBeam3, LBeam3, "Left")
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X1, Y1 - DrawScale * (hPBeam3 / 2 + tFPlateBeam3), LBeam3, tFPlateBeam3, "No")
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X1, Y1 + DrawScale * (hPBeam3 / 2), LBeam3, tFPlateBeam3, "No")
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush3, hWPlateBeam3, tWPlateBeam3, LBeam3, "Left")
            End If
            If BoxBeam3ToolStripButtonEn.Checked Or IBeam3ToolStripButtonEn.Checked Then
                DrawBox12h(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush1, hBeam3, tFboxIBeam3, LBeam3, "Left", "", "Yes")
            End If
        End If
    End Sub
    Public Sub Draw000Beam4Horizontal12(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)
        If Beam4CheckBox.Checked = True Then
            Dim X1 As Single
            Dim Y1 As Single
            Y1 = Yc
            ' Beam 4 in this orientation lies left of the centre, mirroring beam 3's rightward
            ' placement in Draw000Beam3Horizontal12.
            X1 = Xc - DrawScale * (GapXBeam4 + LBeam4)
            If IPBBeam4ToolStripButtonEn.Checked Or IPEBeam4ToolStripButtonEn.Checked Or IPE2Beam4ToolStripButtonEn.Checked Then
                DrawIPB12h(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush1, hPBeam4, tPBeam4, LBeam4, "Left")
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X1, Y1 - DrawScale * (hPBeam4 / 2 + tFPlateBeam4), LBeam4, tFPlateBeam4, "No")
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X1, Y1 + DrawScale * (hPBeam4 / 2), LBeam4, tFPlateBeam4, "No")
                DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush3, hWPlateBeam4, tWPlateBeam4, LBeam4, "Left")
            End If
            If BoxBeam4ToolStripButtonEn.Checked Or IBeam4ToolStripButtonEn.Checked Then
                DrawBox12h(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush1, hBeam4, tFboxIBeam4, LBeam4, "Left", "", "Yes")
            End If
        End If
    End Sub
End Class
