' Draws beam 4 of the connection form in three views: a cross-section centred on (Xc, Yc) and two
' elevations that point in opposite directions. Every routine draws nothing unless Beam4CheckBox
' is checked. Each routine then tests the profile toggles (IPB, IPE, double IPE, box, I) and
' passes the matching beam-4 dimension fields to shared drawing routines. The double-IPE toggle
' also uses a04 to split the beam into two profiles, one on each side of Xc.
Option Explicit On
Imports SteelConnections2012.ModuleEngineering, SteelConnections2012.ModuleConnections, SteelConnections2012.MainModule, SteelConnections2012.ModuleBasePlate, SteelConnections2012.ModuleDesignBasePlate, SteelConnections2012.ModuleAnalysisBasePlate

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the cross-section at (Xc, Yc) with the Pen and Brush2 arguments. After the profile it
    ''' draws a small crosshair in Pen04 that marks the centre point.
    ''' </summary>
    Public Sub DrawBeam4Vertical23(ByVal ev, Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)
        If Beam4CheckBox.Checked Then


            ' The IPB and IPE branches make the same calls: the profile, a web plate tagged
            ' "rwPlate", and a flange plate sized to the profile height hPBeam4.
            If IPBBeam4ToolStripButtonEn.Checked Then
                Call DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam4, hPBeam4, tPBeam4, sPBeam4, rPBeam4, DrawScale, Weld)
                Call DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam4, hWPlateBeam4, sPBeam4, DrawScale, "rwPlate", Weld)
                Call DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam4, tFPlateBeam4, hPBeam4, DrawScale, Weld)
            End If

            If IPEBeam4ToolStripButtonEn.Checked Then
                Call DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, bPBeam4, hPBeam4, tPBeam4, sPBeam4, rPBeam4, DrawScale, Weld)
                Call DrawWPlateV(ev, Pen, Brush2, Xc, Yc, tWPlateBeam4, hWPlateBeam4, sPBeam4, DrawScale, "rwPlate", Weld)
                Call DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam4, tFPlateBeam4, hPBeam4, DrawScale, Weld)
            End If

            ' The two profiles sit at Xc ± DrawScale*a04/2, so their centres are DrawScale*a04
            ' apart; for example, a04 = 200 and DrawScale = 0.5 give Xc-50 and Xc+50. Each profile
            ' gets its own web plate, tagged "lwPlate" on the left and "rwPlate" on the right. The
            ' single flange plate stays centred on Xc.
            If IPE2Beam4ToolStripButtonEn.Checked Then
                Call DrawIPBIPE23V(ev, Brush2, Pen, Xc - DrawScale * a04 / 2, Yc, bPBeam4, hPBeam4, tPBeam4, sPBeam4, rPBeam4, DrawScale, Weld)
                Call DrawWPlateV(ev, Pen, Brush2, Xc - DrawScale * a04 / 2, Yc, tWPlateBeam4, hWPlateBeam4, sPBeam4, DrawScale, "lwPlate", Weld)

                Call DrawIPBIPE23V(ev, Brush2, Pen, Xc + DrawScale * a04 / 2, Yc, bPBeam4, hPBeam4, tPBeam4, sPBeam4, rPBeam4, DrawScale, Weld)
                Call DrawWPlateV(ev, Pen, Brush2, Xc + DrawScale * a04 / 2, Yc, tWPlateBeam4, hWPlateBeam4, sPBeam4, DrawScale, "rwPlate", Weld)
                Call DrawFPlateV(ev, Pen, Brush2, Xc, Yc, bFPlateBeam4, tFPlateBeam4, hPBeam4, DrawScale, Weld)

            End If

            If BoxBeam4ToolStripButtonEn.Checked Then Call DrawBox23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam4, bFboxIBeam4, hWboxIBeam4, tWboxIBeam4, tWboxImBeam4, DrawScale, Weld)
            If IBeam4ToolStripButtonEn.Checked Then Call DrawI23V(ev, Pen, Brush2, Xc, Yc, tFboxIBeam4, bFboxIBeam4, hWboxIBeam4, tWboxIBeam4, tWboxImBeam4, DrawScale, Weld)

            ' The crosshair reaches 50*DrawScale/4 = 12.5*DrawScale each way; DrawScale = 2 gives
            ' arms of 25 and a cross 50 wide.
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
    ''' Draws the elevation running "Right". The start point is shifted DrawScale*GapXBeam4 along Y
    ''' from Yc, which leaves that gap between the centre and the beam.
    ''' </summary>
    Public Sub Draw000Beam4Horizontal23(ByVal ev, Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)
        If Beam4CheckBox.Checked Then
            Dim BeamStartX As Single = Xc
            Dim BeamStartY As Single = Yc + DrawScale * GapXBeam4
            If IPBBeam4ToolStripButtonEn.Checked Then

                ' The profile is drawn at width bPBeam4 with a fixed thickness of 10 over the
                ' length LBeam4. The flange plate starts at the same point but is 15 shorter.
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam4, 10, LBeam4, "Right")
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFPlateBeam4, tFPlateBeam4, LBeam4 - 15, "Right")
            End If

            If IPEBeam4ToolStripButtonEn.Checked Then
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam4, 10, LBeam4, "Right")
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFPlateBeam4, tFPlateBeam4, LBeam4 - 15, "Right")
            End If

            If IPE2Beam4ToolStripButtonEn.Checked Then
                BeamStartX = Xc - DrawScale * a04 / 2
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam4, 10, LBeam4, "Right")

                BeamStartX = Xc + DrawScale * a04 / 2
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam4, 10, LBeam4, "Right")

                BeamStartX = Xc
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFPlateBeam4, tFPlateBeam4, LBeam4 - 15, "Right")
            End If

            If BoxBeam4ToolStripButtonEn.Checked Then Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFboxIBeam4, 10, LBeam4, "Right")
            If IBeam4ToolStripButtonEn.Checked Then Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFboxIBeam4, 10, LBeam4, "Right")

        End If

    End Sub

    ''' <summary>
    ''' Draws the elevation running "Left". The start point is Yc - DrawScale*(LBeam4 + GapXBeam4),
    ''' so start plus DrawScale*LBeam4 lands GapXBeam4 short of Yc. With LBeam4 = 300, GapXBeam4 =
    ''' 20 and DrawScale = 1, the start is at Yc-320 and the beam ends at Yc-20.
    ''' </summary>
    Public Sub Draw180Beam4Horizontal23(ByVal ev, Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)
        If Beam4CheckBox.Checked Then
            Dim BeamStartX As Single = Xc
            Dim BeamStartY As Single = Yc - DrawScale * (LBeam4 + GapXBeam4)

            If IPBBeam4ToolStripButtonEn.Checked Then
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam4, 10, LBeam4, "Left")
                ' Here the plate starts 15*DrawScale further along and is 15 shorter, so it ends
                ' at the same coordinate as the profile. In the "Right" view the plate instead
                ' shares the start and falls short at the far end.
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY + DrawScale * (15), Pen03, Brush09, bFPlateBeam4, tFPlateBeam4, LBeam4 - 15, "Left")
            End If

            If IPEBeam4ToolStripButtonEn.Checked Then
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam4, 10, LBeam4, "Left")
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY + DrawScale * (15), Pen03, Brush09, bFPlateBeam4, tFPlateBeam4, LBeam4 - 15, "Left")
            End If

            If IPE2Beam4ToolStripButtonEn.Checked Then
                BeamStartX = Xc - DrawScale * a04 / 2
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam4, 10, LBeam4, "Left")

                BeamStartX = Xc + DrawScale * a04 / 2
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bPBeam4, 10, LBeam4, "Left")

                BeamStartX = Xc
                Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY + DrawScale * (15), Pen03, Brush09, bFPlateBeam4, tFPlateBeam4, LBeam4 - 15, "Left")
            End If

            If BoxBeam4ToolStripButtonEn.Checked Then Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFboxIBeam4, 10, LBeam4, "Left")
            If IBeam4ToolStripButtonEn.Checked Then Call DrawI13Vertical(ev, ev, DrawScale, 1, BeamStartX, BeamStartY, Pen03, Brush09, bFboxIBeam4, 10, LBeam4, "Left")

        End If

    End Sub



End Class
