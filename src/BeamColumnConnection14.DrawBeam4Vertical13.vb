' Draws beam 4 in vertical view when its checkbox is on, picking the section drawing from
' whichever toolbar buttons are checked and taking every dimension from shared ModuleConnections
' fields. Each section routine in ModuleBasePlate is given the same centre, scale and weld
' setting, then plate routines add web and flange plates over it. The method ends by drawing a
' centre cross at (Xc, Yc), writing its extents into shared ModuleBasePlate and ModuleConnections
' fields along the way.
Imports System.Math

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

#Region "draw functions"

    ''' <summary>
    ''' Parameters carry no declared type, so calls made on ev are bound late, at run time; Brush1
    ''' is passed in but no shown line reads it.
    ''' </summary>
    Sub DrawBeam4Vertical13(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal wPlate)


        ' When the checkbox is cleared nothing is drawn at all, not even the centre cross.
        If Beam4CheckBox.Checked = True Then

            ' The IPB and IPE branches make the same three calls, and each If is tested on its
            ' own, so two checked buttons draw the section twice.
            If IPBBeam4ToolStripButtonEn.Checked Then
                ModuleBasePlate.DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, ModuleConnections.bPBeam4, ModuleConnections.hPBeam4, ModuleConnections.tPBeam4, ModuleConnections.sPBeam4, ModuleConnections.rPBeam4, DrawScale, Weld)
                ModuleBasePlate.DrawWPlateV(ev, Pen, Brush2, Xc, Yc, ModuleConnections.tWPlateBeam4, ModuleConnections.hWPlateBeam4, ModuleConnections.sPBeam4, DrawScale, wPlate, Weld)
                ModuleBasePlate.DrawFPlateV(ev, Pen, Brush2, Xc, Yc, ModuleConnections.bFPlateBeam4, ModuleConnections.tFPlateBeam4, ModuleConnections.hPBeam4, DrawScale, Weld)
            End If

            If IPEBeam4ToolStripButtonEn.Checked Then
                ModuleBasePlate.DrawIPBIPE23V(ev, Brush2, Pen, Xc, Yc, ModuleConnections.bPBeam4, ModuleConnections.hPBeam4, ModuleConnections.tPBeam4, ModuleConnections.sPBeam4, ModuleConnections.rPBeam4, DrawScale, Weld)
                ModuleBasePlate.DrawWPlateV(ev, Pen, Brush2, Xc, Yc, ModuleConnections.tWPlateBeam4, ModuleConnections.hWPlateBeam4, ModuleConnections.sPBeam4, DrawScale, wPlate, Weld)
                ModuleBasePlate.DrawFPlateV(ev, Pen, Brush2, Xc, Yc, ModuleConnections.bFPlateBeam4, ModuleConnections.tFPlateBeam4, ModuleConnections.hPBeam4, DrawScale, Weld)
            End If

            ' Two profiles are centred half of a04 (scaled) either side of Xc; with a04 = 100 and
            ' DrawScale = 2 they sit at Xc - 100 and Xc + 100.
            If IPE2Beam4ToolStripButtonEn.Checked Then

                ModuleBasePlate.DrawIPBIPE23V(ev, Brush2, Pen, Xc - DrawScale * ModuleConnections.a04 / 2,
                                              Yc, ModuleConnections.bPBeam4, ModuleConnections.hPBeam4, ModuleConnections.tPBeam4, ModuleConnections.sPBeam4,
                                              ModuleConnections.rPBeam4, DrawScale, Weld)
                ' Web plates get the fixed tags "lwPlate" and "rwPlate" here in place of the
                ' wPlate argument.
                ModuleBasePlate.DrawWPlateV(ev, Pen, Brush2, Xc - DrawScale * ModuleConnections.a04 / 2, Yc,
                                            ModuleConnections.tWPlateBeam4, ModuleConnections.hWPlateBeam4, ModuleConnections.sPBeam4,
                                            DrawScale, "lwPlate", Weld)

                ModuleBasePlate.DrawIPBIPE23V(ev, Brush2, Pen, Xc + DrawScale * ModuleConnections.a04 / 2,
                                              Yc, ModuleConnections.bPBeam4, ModuleConnections.hPBeam4, ModuleConnections.tPBeam4, ModuleConnections.sPBeam4,
                                              ModuleConnections.rPBeam4, DrawScale, Weld)
                ModuleBasePlate.DrawWPlateV(ev, Pen, Brush2,
                                            Xc + DrawScale * ModuleConnections.a04 / 2, Yc, ModuleConnections.tWPlateBeam4, ModuleConnections.hWPlateBeam4,
                                            ModuleConnections.sPBeam4, DrawScale, "rwPlate", Weld)
                ' A single flange plate is drawn at the shared centre Xc, spanning both profiles.
                ModuleBasePlate.DrawFPlateV(ev, Pen, Brush2, Xc, Yc,
                                            ModuleConnections.bFPlateBeam4, ModuleConnections.tFPlateBeam4, ModuleConnections.hPBeam4, DrawScale, Weld)

            End If

            If BoxBeam4ToolStripButtonEn.Checked Then
                ModuleBasePlate.DrawBox23V(ev, Pen, Brush2, Xc, Yc, ModuleConnections.tFboxIBeam4, ModuleConnections.bFboxIBeam4, ModuleConnections.hWboxIBeam4, ModuleConnections.tWboxIBeam4, ModuleConnections.tWboxImBeam4, DrawScale, Weld)
            End If

            If IBeam4ToolStripButtonEn.Checked Then
                ModuleBasePlate.DrawI23V(ev, Pen, Brush2, Xc, Yc, ModuleConnections.tFboxIBeam4, ModuleConnections.bFboxIBeam4, ModuleConnections.hWboxIBeam4, ModuleConnections.tWboxIBeam4, ModuleConnections.tWboxImBeam4, DrawScale, Weld)
            End If


            ' Half-length of the centre cross; DrawScale = 2 gives 25, so each arm spans 50 units
            ' around the centre.
            ModuleBasePlate.InCrement = 50 * DrawScale / 4
            ModuleBasePlate.x1 = Xc - ModuleBasePlate.InCrement
            ModuleConnections.x2 = Xc + ModuleBasePlate.InCrement
            ModuleBasePlate.y1 = Yc - ModuleBasePlate.InCrement
            ModuleConnections.y2 = Yc + ModuleBasePlate.InCrement
            ' Uses the form's Pen04 rather than the Pen argument.
            ev.DrawLine(Pen04, ModuleBasePlate.x1, Yc, ModuleConnections.x2, Yc)
            ev.DrawLine(Pen04, Xc, ModuleBasePlate.y1, Xc, ModuleConnections.y2)

        End If

    End Sub

#End Region 'draw functions

End Class
