' Draws horizontal views of beam members and the connection plates around a column, on a Windows
' Forms drawing surface passed in as ev. Every position is a length in drawing units taken from
' the shared ModuleConnections and ModuleBasePlate dimensions, multiplied by DrawScale and offset
' from the centre point Xc, Yc. Checkboxes choose which members and plates appear, and toolstrip
' buttons and menu items choose the section type and the column-type offset formula. The second
' method passes positions through the shared fields ModuleConnections.x and ModuleConnections.y.
' It sets them just before each draw call, so each assignment must stay next to its call.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws beam 4 extending to the right of the centre point, only while its checkbox is ticked.
    ''' The two section-type checks are separate Ifs, so a profile button and a box/I button that
    ''' are both checked each draw their own outline at the same X1, Y1. Outlines use Pen03, not the
    ''' Pen argument. Brush1 fills the section, Brush2 the flange plates and Brush3 the web plate.
    ''' </summary>
    Sub Draw180Beam4Horizontal12(ByVal ev As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object)

        Dim Y1 As Single
        Dim X1 As Single

        If Beam4CheckBox.Checked = True Then

            Y1 = Yc
            ' Beam 4 starts GapXBeam4 drawing units right of Xc, scaled like every other length.
            ' Example: Xc=400, DrawScale=2, GapXBeam4=10 gives X1=420. Xc and DrawScale are
            ' Object, so this arithmetic is late-bound and the result converts to Single.
            X1 = Xc + DrawScale * ModuleConnections.GapXBeam4

            ' VB's Or evaluates all three Checked properties, and any one being True selects the
            ' rolled-profile drawing with its added flange and web plates.
            If IPBBeam4ToolStripButtonEn.Checked = True Or IPEBeam4ToolStripButtonEn.Checked = True Or IPE2Beam4ToolStripButtonEn.Checked = True Then

                ' The section is drawn from hPBeam4 and tPBeam4 over the beam length LBeam4,
                ' starting at X1 and centred on Y1.
                ModuleConnections.DrawIPB12h(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush1, ModuleConnections.hPBeam4, ModuleConnections.tPBeam4, ModuleConnections.LBeam4, "Right")

                ' The top plate's y is half the section depth plus its own thickness above the
                ' centre, so the whole plate sits above the section. Example: hPBeam4=200,
                ' tFPlateBeam4=10, DrawScale=1 gives Y1-110.
                ModuleConnections.DrawPlateH(ev, Pen03, DrawScale, Brush2, X1, Y1 - DrawScale * (ModuleConnections.hPBeam4 / 2 + ModuleConnections.tFPlateBeam4), ModuleConnections.LBeam4, ModuleConnections.tFPlateBeam4, "No")
                ' The bottom plate starts at the section's lower face, half the depth below the
                ' centre. Example: hPBeam4=200, DrawScale=1 gives Y1+100, mirroring the top plate
                ' that ends at Y1-100.
                ModuleConnections.DrawPlateH(ev, Pen03, DrawScale, Brush2, X1, Y1 + DrawScale * (ModuleConnections.hPBeam4 / 2), ModuleConnections.LBeam4, ModuleConnections.tFPlateBeam4, "No")

                ' The web plate uses its own depth hWPlateBeam4 and thickness tWPlateBeam4 at the
                ' same origin and length as the section.
                ModuleConnections.DrawBeam4030(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush3, ModuleConnections.hWPlateBeam4, ModuleConnections.tWPlateBeam4, ModuleConnections.LBeam4, "Right")

            End If

            If BoxBeam4ToolStripButtonEn.Checked = True Or IBeam4ToolStripButtonEn.Checked = True Then

                ModuleConnections.DrawBox12h(ev, ev, DrawScale, 1, X1, Y1, Pen03, Brush1, ModuleConnections.hBeam4, ModuleConnections.tFboxIBeam4, ModuleConnections.LBeam4, "Right", "", "Yes")

            End If
        End If
    End Sub


    ''' <summary>
    ''' Draws beam 1's connection plates in pairs on both sides of the column. Top plates come
    ''' first, then bottom plates, then the full-height main plates. The column-type menu items are
    ''' tested one by one, so every checked type adds its own pair at its own clearance.
    ''' </summary>
    Public Sub Connection000Beam1Tools12a(ByVal ev As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object)


        Dim PlateGap As Single
        Dim hPlate6Beam1 As Single
        Dim bSCLeft As Single
        Dim bSCRight As Single
        Dim b1SCLeft As Single
        Dim b1SCRight As Single
        Dim h1SCLeft As Single
        Dim h1SCRight As Single
        Dim bSCTopLeft As Single
        Dim bSCTopRight As Single
        Dim bSCBottomLeft As Single
        Dim bSCBottomRight As Single
        Dim t1SCBottom As Single
        Dim t1SCTop As Single

        ' hPlate6Beam1 starts at the full beam depth. The bottom-plate y relies on that value
        ' before it is later shortened for the main plate.
        hPlate6Beam1 = ModuleConnections.hBeam1
        ' PlateGap is a fixed clearance in drawing units, scaled by DrawScale like the other
        ' lengths, between the column part and each plate.
        PlateGap = 4

        ' Plate thicknesses come only from the Left fields and are used for both sides, while the
        ' widths are read separately for each side.
        t1SCBottom = ModuleConnections.t1SCBottomBeam1Left
        t1SCTop = ModuleConnections.t1SCTopBeam1Left
        bSCTopLeft = ModuleConnections.bSCTopBeam1Left
        bSCTopRight = ModuleConnections.bSCTopBeam1Right
        bSCBottomLeft = ModuleConnections.bSCBottomBeam1Left
        bSCBottomRight = ModuleConnections.bSCBottomBeam1Right

        ' The y offset is half the beam depth plus the top plate thickness t1SCTop, so the top plates
        ' sit above the top of beam 1.
        ModuleConnections.y = Yc - DrawScale * (t1SCTop + (ModuleConnections.hBeam1 / 2))
        ' Top plates are drawn only when Plate5Beam1CheckBox is ticked. All of them share the y
        ' set above.
        If Plate5Beam1CheckBox.Checked = True Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then

                ' x is the plate's left edge, so the left plate subtracts its own width bSCTopLeft as
                ' well as the clearance. Example: sPColumn=20, bSCTopLeft=100, i=4, DrawScale=1 gives
                ' Xc-114.
                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + bSCTopLeft + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCTopLeft, t1SCTop, "No")

                ' The right plate's x is its left edge, so it does not subtract its own width. On
                ' this side the clearance also includes tWPlateColumn. Example: sPColumn=20,
                ' tWPlateColumn=10, DrawScale=1 gives Xc+24.
                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCTopRight, t1SCTop, "No")

            End If

            ' The two-profile column adds tWPlateColumn and half of a11 on each side. Example:
            ' sPColumn=20, tWPlateColumn=10, a11=40, bSCTopLeft=100, DrawScale=1 gives a left x of
            ' Xc-144 and a right x of Xc+44.
            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCTopLeft + ModuleBasePlate.a11 / 2 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCTopLeft, t1SCTop, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 / 2 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCTopRight, t1SCTop, "No")

            End If

            ' The three-profile column adds the full a11 instead of half. With the same numbers
            ' the right x is Xc+64 and the left x is Xc-164.
            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCTopLeft + ModuleBasePlate.a11 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCTopLeft, t1SCTop, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCTopRight, t1SCTop, "No")

            End If

            ' The plate-girder column clears only half its web thickness tWboxImColumn. Example:
            ' tWboxImColumn=12, bSCTopLeft=100, DrawScale=1 gives Xc-110 on the left and Xc+10 on
            ' the right.
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + bSCTopLeft + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCTopLeft, t1SCTop, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCTopRight, t1SCTop, "No")

            End If
        End If
        ' hPlate6Beam1 still equals hBeam1 here, so y is Yc plus half the beam depth, the lower face of
        ' beam 1. Example: hBeam1=300, DrawScale=1 gives Yc+150. This must run before hPlate6Beam1 is
        ' reduced below.
        ModuleConnections.y = Yc - DrawScale * (ModuleConnections.hBeam1 / 2 - hPlate6Beam1)

        ' Bottom plates repeat the top-plate x formulas with the bottom widths bSCBottomLeft and
        ' bSCBottomRight and the thickness t1SCBottom.
        If Plate4Beam1CheckBox.Checked = True Then
            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + bSCBottomLeft + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCBottomLeft, t1SCBottom, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCBottomRight, t1SCBottom, "No")

            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCBottomLeft + ModuleBasePlate.a11 / 2 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCBottomLeft, t1SCBottom, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 / 2 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCBottomRight, t1SCBottom, "No")
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCBottomLeft + ModuleBasePlate.a11 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCBottomLeft, t1SCBottom, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCBottomRight, t1SCBottom, "No")
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then

                ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + bSCBottomLeft + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCBottomLeft, t1SCBottom, "No")

                ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + PlateGap)
                ModuleConnections.DrawPlateH(ev, Pen, DrawScale, Brush2, ModuleConnections.x, ModuleConnections.y, bSCBottomRight, t1SCBottom, "No")

            End If
        End If

        ' These side-specific dimensions feed MainPlate. The left and right calls put the b1 and
        ' h1 pairs in different positions of its argument list.
        bSCLeft = ModuleConnections.bSCBeam1Left
        bSCRight = ModuleConnections.bSCBeam1Right
        b1SCLeft = ModuleConnections.b1SCBeam1Left
        b1SCRight = ModuleConnections.b1SCBeam1Right
        h1SCLeft = ModuleConnections.h1SCBeam1Left
        h1SCRight = ModuleConnections.h1SCBeam1Right

        ' The nested checks mean the main plates are drawn only when Plate4, Plate5 and Plate6 are
        ' all ticked.
        If Plate4Beam1CheckBox.Checked = True Then
            If Plate5Beam1CheckBox.Checked = True Then
                If Plate6Beam1CheckBox.Checked = True Then

                    ' Shortening the plate by PlateGap and then centring it on Yc leaves half a
                    ' gap at its top and bottom. Example: hBeam1=300, DrawScale=1 gives a height
                    ' of 296 and y=Yc-148.
                    hPlate6Beam1 -= PlateGap
                    ModuleConnections.y = Yc - DrawScale * (hPlate6Beam1 / 2)

                    If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then

                        ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + bSCLeft + PlateGap)
                        ' The left main plate uses the same x formula as the left top and bottom
                        ' plates, with bSCLeft as its width and hPlate6Beam1 as its height.
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, bSCLeft, hPlate6Beam1, 0, 0, b1SCLeft, h1SCLeft, b1SCLeft, h1SCLeft, 0, 0, 0, "Yes", "No")

                        ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + PlateGap)
                        ' The right main plate starts at the same x as the right top and bottom
                        ' plates for this column type.
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, bSCRight, hPlate6Beam1, b1SCRight, h1SCRight, 0, 0, 0, 0, b1SCRight, h1SCRight, 0, "Yes", "No")

                    End If

                    If ColumnType2IPEToolStripMenuItemEn.Checked = True Then

                        ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCLeft + ModuleBasePlate.a11 / 2 + PlateGap)
                        ' Both sides keep the a11/2 and tWPlateColumn terms used for the
                        ' two-profile top and bottom plates.
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, bSCLeft, hPlate6Beam1, 0, 0, b1SCLeft, h1SCLeft, b1SCLeft, h1SCLeft, 0, 0, 0, "Yes", "No")

                        ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 / 2 + PlateGap)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, bSCRight, hPlate6Beam1, b1SCRight, h1SCRight, 0, 0, 0, 0, b1SCRight, h1SCRight, 0, "Yes", "No")

                    End If

                    If ColumnType3IPEToolStripMenuItemEn.Checked = True Then

                        ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + bSCLeft + ModuleBasePlate.a11 + PlateGap)
                        ' The three-profile main plates use the full a11, matching that type's top
                        ' and bottom plates.
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, bSCLeft, hPlate6Beam1, 0, 0, b1SCLeft, h1SCLeft, b1SCLeft, h1SCLeft, 0, 0, 0, "Yes", "No")

                        ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + PlateGap)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, bSCRight, hPlate6Beam1, b1SCRight, h1SCRight, 0, 0, 0, 0, b1SCRight, h1SCRight, 0, "Yes", "No")
                    End If

                    If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then

                        ModuleConnections.x = Xc - DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + bSCLeft + PlateGap)
                        ' The plate-girder main plates use the same tWboxImColumn/2 clearance as
                        ' that type's top and bottom plates.
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, bSCLeft, hPlate6Beam1, 0, 0, b1SCLeft, h1SCLeft, b1SCLeft, h1SCLeft, 0, 0, 0, "Yes", "No")

                        ModuleConnections.x = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2 + PlateGap)
                        ModuleBasePlate.MainPlate(ev, Pen, Brush2, DrawScale, ModuleConnections.x, ModuleConnections.y, bSCRight, hPlate6Beam1, b1SCRight, h1SCRight, 0, 0, 0, 0, b1SCRight, h1SCRight, 0, "Yes", "No")

                    End If

                End If
            End If
        End If

    End Sub


End Class
