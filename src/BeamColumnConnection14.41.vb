Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws beam 4 to the right of the joint centre, only when Beam4CheckBox is ticked. The two
    ''' section checks are separate Ifs, so an I-shaped item and a box item ticked together both
    ''' draw.
    ''' </summary>
    Sub Draw180Beam4Horizontal12(ByVal ev As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object)

        Dim YC1 As Single
        Dim XC1 As Single

        If Beam4CheckBox.Checked = True Then

            YC1 = Yc
            ' Beam 4 starts GapXBeam4 drawing units right of Xc, scaled like every other length.
            ' Example: Xc=400, DrawScale=2, GapXBeam4=10 gives XC1=420. Xc and DrawScale are
            ' Object, so this arithmetic is late-bound and the result converts to Single.
            XC1 = Xc + DrawScale * ModuleConnections.GapXBeam4

            If IPBBeam4ToolStripButtonEn.Checked = True Or IPEBeam4ToolStripButtonEn.Checked = True Or IPE2Beam4ToolStripButtonEn.Checked = True Then

                ModuleConnections.DrawIPB12h(ev, ev, DrawScale, 1, XC1, YC1, Pen03, Brush1, ModuleConnections.hPBeam4, ModuleConnections.tPBeam4, ModuleConnections.LBeam4, "Right")

                ' The top plate's y is half the section depth plus its own thickness above the
                ' centre, so the whole plate sits above the section. Example: hPBeam4=200,
                ' tFPlateBeam4=10, DrawScale=1 gives YC1-110.
                ModuleConnections.DrawPlateH(ev, Pen03, DrawScale, Brush2, XC1, YC1 - DrawScale * (ModuleConnections.hPBeam4 / 2 + ModuleConnections.tFPlateBeam4), ModuleConnections.LBeam4, ModuleConnections.tFPlateBeam4, "No")
                ' The bottom plate starts at the lower face of the section, hPBeam4/2 below the
                ' centre.
                ModuleConnections.DrawPlateH(ev, Pen03, DrawScale, Brush2, XC1, YC1 + DrawScale * (ModuleConnections.hPBeam4 / 2), ModuleConnections.LBeam4, ModuleConnections.tFPlateBeam4, "No")

                ModuleConnections.DrawBeam4030(ev, ev, DrawScale, 1, XC1, YC1, Pen03, Brush3, ModuleConnections.hWPlateBeam4, ModuleConnections.tWPlateBeam4, ModuleConnections.LBeam4, "Right")

            End If

            If BoxBeam4ToolStripButtonEn.Checked = True Or IBeam4ToolStripButtonEn.Checked = True Then

                ModuleConnections.DrawBox12h(ev, ev, DrawScale, 1, XC1, YC1, Pen03, Brush1, ModuleConnections.hBeam4, ModuleConnections.tFboxIBeam4, ModuleConnections.LBeam4, "Right", "", "Yes")

            End If
        End If
    End Sub


    ''' <summary>
    ''' Draws beam 1's top plates (Plate5) and bottom plates (Plate4) on both sides of the column.
    ''' Side plates (Plate6) draw only when all three boxes are ticked. Each column-type check is
    ''' its own If, so every ticked type draws its own set.
    ''' </summary>
    Public Sub Connection000Beam1Tools12a(ByVal ev As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object)


        Dim i As Single
        Dim YC2 As Single
        Dim XC4s As Single
        Dim XC4e As Single
        Dim XC5s As Single
        Dim XC5e As Single
        Dim XC6s As Single
        Dim XC6e As Single
        Dim L7s As Single
        Dim L7e As Single
        Dim L2s As Single
        Dim L2e As Single
        Dim H2s As Single
        Dim H2e As Single

        ' ModuleConnections.x and y are shared module fields rewritten before every draw call.
        ' After this method they hold the last plate's position.
        YC2 = ModuleConnections.hBeam1
        ' i is the clearance, in unscaled units, kept between each plate and the column. It also
        ' trims the side plate height further down.
        i = 4

        H2s = ModuleConnections.t1SCBottomBeam1Left
        H2e = ModuleConnections.t1SCTopBeam1Left
        L7s = ModuleConnections.bSCTopBeam1Left
        L7e = ModuleConnections.bSCTopBeam1Right
        L2s = ModuleConnections.bSCBottomBeam1Left
        L2e = ModuleConnections.bSCBottomBeam1Right

        ' The y offset is half the beam depth plus the top plate thickness H2e, so the top plates
        ' sit above the top of beam 1.
        ModuleConnections.y = Yc - DrawScale * (H2e + (ModuleConnections.hBeam1 / 2))
        If Plate5Beam1CheckBox.Checked = True Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then

                ' x is the plate's left edge, so the left plate subtracts its own width L7s as
                ' well as the clearance. Example: sPColumn=20, L7s=100, i=4, DrawScale=1 gives
                ' Xc-114.
                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + L7s + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L7s, H2e, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L7e, H2e, "No")

            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then

                ' Two-IPE columns push the plates out by a further a11/2. Three-IPE columns use
                ' the full a11.
                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + L7s + ModuleBasePlate.a11 / 2 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L7s, H2e, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 / 2 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L7e, H2e, "No")

            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + L7s + ModuleBasePlate.a11 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L7s, H2e, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L7e, H2e, "No")

            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then

                ' Plate-girder columns measure from half of tWboxImColumn instead of from
                ' sPColumn.
                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + L7s + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L7s, H2e, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L7e, H2e, "No")

            End If
        End If
        ' YC2 still equals hBeam1 here, so y is Yc plus half the beam depth, the lower face of
        ' beam 1. Example: hBeam1=300, DrawScale=1 gives Yc+150. This must run before YC2 is
        ' reduced below.
        ModuleConnections.y = Yc - DrawScale * (ModuleConnections.hBeam1 / 2 - YC2)

        If Plate4Beam1CheckBox.Checked = True Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + L2s + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L2s, H2s, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L2e, H2s, "No")

            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + L2s + ModuleBasePlate.a11 / 2 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L2s, H2s, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 / 2 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L2e, H2s, "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + L2s + ModuleBasePlate.a11 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L2s, H2s, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L2e, H2s, "No")
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + L2s + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L2s, H2s, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + i)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, L2e, H2s, "No")

            End If
        End If

        XC4s = ModuleConnections.bSCBeam1Left
        XC4e = ModuleConnections.bSCBeam1Right
        XC5s = ModuleConnections.b1SCBeam1Left
        XC5e = ModuleConnections.b1SCBeam1Right
        XC6s = ModuleConnections.h1SCBeam1Left
        XC6e = ModuleConnections.h1SCBeam1Right

        If Plate4Beam1CheckBox.Checked = True Then
            If Plate5Beam1CheckBox.Checked = True Then
                If Plate6Beam1CheckBox.Checked = True Then

                    ' The side plate height is hBeam1 less i, and y is set half that height above
                    ' Yc. Example: hBeam1=300, DrawScale=1 gives a height of 296 and y=Yc-148.
                    YC2 -= i
                    ModuleConnections.y = Yc - DrawScale * (YC2 / 2)

                    If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then

                        ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + XC4s + i)
                        ' The left and right calls pass the b1SC and h1SC values in different
                        ' argument positions. Keep each side's pattern when editing either call.
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, XC4s, YC2, 0, 0, XC5s, XC6s, XC5s, XC6s, 0, 0, 0, "Yes", "No")

                        ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + i)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, XC4e, YC2, XC5e, XC6e, 0, 0, 0, 0, XC5e, XC6e, 0, "Yes", "No")

                    End If

                    If ColumnType2IPEToolStripMenuItemEn.Checked = True Then

                        ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + XC4s + ModuleBasePlate.a11 / 2 + i)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, XC4s, YC2, 0, 0, XC5s, XC6s, XC5s, XC6s, 0, 0, 0, "Yes", "No")

                        ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 / 2 + i)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, XC4e, YC2, XC5e, XC6e, 0, 0, 0, 0, XC5e, XC6e, 0, "Yes", "No")

                    End If

                    If ColumnType3IPEToolStripMenuItemEn.Checked = True Then

                        ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + XC4s + ModuleBasePlate.a11 + i)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, XC4s, YC2, 0, 0, XC5s, XC6s, XC5s, XC6s, 0, 0, 0, "Yes", "No")

                        ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + i)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, XC4e, YC2, XC5e, XC6e, 0, 0, 0, 0, XC5e, XC6e, 0, "Yes", "No")
                    End If

                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then

                        ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + XC4s + i)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, XC4s, YC2, 0, 0, XC5s, XC6s, XC5s, XC6s, 0, 0, 0, "Yes", "No")

                        ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + i)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, XC4e, YC2, XC5e, XC6e, 0, 0, 0, 0, XC5e, XC6e, 0, "Yes", "No")

                    End If

                End If
            End If
        End If

    End Sub


End Class
