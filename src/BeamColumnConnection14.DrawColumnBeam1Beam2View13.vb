' Draws elevation view 13 of a beam-to-column connection: a vertical column centred on (Xc, Yc)
' and up to two horizontal beams beside it. The column routine and each beam routine pick which
' section to draw from the Checked state of the form's menu items and toolstrip buttons. The
' actual outlines come from helper routines in the imported modules. Sizes come from form-level
' fields such as LColumn, hPBeam1 and GapXBeam2, and all outlines use Pen03 rather than the Pen
' argument. The 000 and 180 beam routines are mirror images: rotating the view by 180 swaps the
' side each beam is drawn on.
Imports SteelConnections2012.MainModule
Imports SteelConnections2012.ModuleBasePlate
Imports SteelConnections2012.ModuleConnections

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Part chooses which layer is drawn: "A" draws the main column outline and "B" draws the
    ''' plus-I girder's extra parts. The section checks are separate If blocks, not ElseIf, so if
    ''' several menu items are checked, each matching block draws.
    ''' </summary>
    Public Sub DrawColumn13Vertical(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld, ByVal Part)

        Dim X As Single = Xc
        ' Y is the column's top edge, set so the column is centred vertically on Yc; e.g. Yc=300,
        ' DrawScale=2, LColumn=200 gives Y=100, so the column spans 100 to 300.
        Dim Y As Single = Yc - 0.5 * DrawScale * LColumn

        If ColumnTypeIPBToolStripMenuItemEn.Checked = True Or _
                ColumnType2IPEToolStripMenuItemEn.Checked = True Or _
                ColumnType3IPEToolStripMenuItemEn.Checked = True Then

            If Part = "A" Then

                DrawIPBIPE13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush1, hPColumn, tPColumn, LColumn, "None")

                'Plate
                DrawPlateV(ev, Pen03, DrawScale, Brush1, X - DrawScale * (hPColumn / 2 + tFPlateColumn), Y, LColumn, _
                               tFPlateColumn)

                ' The left plate sits a full plate thickness plus half the depth left of X, and
                ' the right plate starts at half the depth, so both hug the outer faces; e.g.
                ' X=400, scale 1, hPColumn=200, tFPlateColumn=10 gives plate edges at 290 and 500.
                DrawPlateV(ev, Pen03, DrawScale, Brush1, X + DrawScale * (hPColumn / 2), Y, LColumn, _
                               tFPlateColumn)

                'Beam2 and Web plate
                If Rotate13NumericUpDown180.Value = 180 Then

                    ' The web plate, drawn with Brush3, appears only when the rotation control
                    ' reads exactly 180; at any other value this layer is skipped.
                    DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush3, hWPlateColumn, tWPlateColumn, LColumn, _
                                   "None")

                End If
            End If
        End If



        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then

            If Part = "A" Then
                DrawBox13Vertival(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, hColumn, tFboxIColumn, LColumn, _
                                      "None", "", "Yes")
            End If

        End If


        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then

            If Part = "A" Then

                DrawBox13Vertival(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, hColumn, tFboxIColumn, LColumn, _
                                      "None", "", "Yes")

            End If


        End If


        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then

            If Part = "A" Then

                DrawBox13Vertival(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, hColumn, tFboxIColumn, LColumn, _
                                      "None", "", "Yes")

            End If

            If Part = "B" Then

                DrawI13Vertical(ev, ev, DrawScale, 1, X, Y, Pen03, Brush09, bFboxIColumn, tFboxIColumn, LColumn, _
                                      "None")

                DrawHidnPlateV(ev, X, Y, DoshPen03, DrawScale, LColumn, tWboxImColumn, Cut)

            End If

        End If




    End Sub
    ''' <summary>
    ''' Beam1 at rotation 0 lies right of the column axis: its left end is GapXBeam1 scaled from Xc,
    ''' and it is drawn extending "Right" for LBeam1.
    ''' </summary>
    Public Sub Draw000Beam1Horizontal13(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)

        Dim X As Single
        Dim Y As Single

        If Beam1CheckBox.Checked = True Then

            ' Example: Xc=400, DrawScale=2, GapXBeam1=10 gives X=420, so the beam occupies 420 to
            ' 420+2*LBeam1.
            X = Xc + DrawScale * GapXBeam1
            Y = Yc

            If IPBBeam1ToolStripButtonEn.Checked = True Or _
                     IPEBeam1ToolStripButtonEn.Checked = True Or _
                     IPE2Beam1ToolStripButtonEn.Checked = True Then

                DrawIPB12h(ev, ev, DrawScale, 1, X, Y, Pen03, Brush1, hPBeam1, tPBeam1, LBeam1, _
                              "Right")

                'Plates
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X, Y - DrawScale * (hPBeam1 / 2 + tFPlateBeam1), LBeam1, _
                                tFPlateBeam1, "No")
                ' The upper plate is offset by half the depth plus its own thickness, the lower by
                ' half the depth only, so both plates are mirrored about Y; e.g. Y=300, scale 1,
                ' hPBeam1=200, tFPlateBeam1=10 places them at 190 and 400.
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X, Y + DrawScale * (hPBeam1 / 2), LBeam1, _
                                tFPlateBeam1, "No")

                'DrawBeam
                DrawBeam4030(ev, ev, DrawScale, 1, X, Y, Pen03, Brush3, hWPlateBeam1, tWPlateBeam1, LBeam1, _
                               "Right")

            End If


            If BoxBeam1ToolStripButtonEn.Checked = True Or _
                IBeam1ToolStripButtonEn.Checked = True Then

                DrawBox12h(ev, ev, DrawScale, 1, X, Y, Pen03, Brush1, hBeam1, tFboxIBeam1, LBeam1, _
                              "Right", "", "Yes")
            End If

        End If

    End Sub
    ''' <summary>
    ''' Mirror of the rotation 0 case: Beam1 is moved to the left of the column and drawn with
    ''' direction "Left".
    ''' </summary>
    Public Sub Draw180Beam1Horizontal13(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)

        Dim X As Single
        Dim Y As Single

        If Beam1CheckBox.Checked = True Then

            ' X is the beam's left end, so the beam ends GapXBeam1 short of Xc; e.g. Xc=400, scale
            ' 2, GapXBeam1=10, LBeam1=100 gives X=180 and a right end at 380.
            X = Xc - DrawScale * (GapXBeam1 + LBeam1)
            Y = Yc

            If IPBBeam1ToolStripButtonEn.Checked = True Or _
                IPEBeam1ToolStripButtonEn.Checked = True Or _
                IPE2Beam1ToolStripButtonEn.Checked = True Then


                DrawIPB12h(ev, ev, DrawScale, 1, X, Y, Pen03, Brush1, hPBeam1, tPBeam1, LBeam1, _
                           "Left")

                'Plates
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X, Y - DrawScale * (hPBeam1 / 2 + tFPlateBeam1), LBeam1, _
                                tFPlateBeam1, "No")
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X, Y + DrawScale * (hPBeam1 / 2), LBeam1, _
                                tFPlateBeam1, "No")

                'DrawBeam
                DrawBeam4030(ev, ev, DrawScale, 1, X, Y, Pen03, Brush3, hWPlateBeam1, tWPlateBeam1, LBeam1, _
                             "Left")

            End If

            If BoxBeam1ToolStripButtonEn.Checked = True Or _
                IBeam1ToolStripButtonEn.Checked = True Then

                DrawBox12h(ev, ev, DrawScale, 1, X, Y, Pen03, Brush1, hBeam1, tFboxIBeam1, LBeam1, _
                              "Left", "", "Yes")
            End If


        End If

    End Sub
    ''' <summary>
    ''' At rotation 0 the second beam lies on the left, opposite the first beam. This routine draws
    ''' its web plate as well.
    ''' </summary>
    Public Sub Draw000Beam2Horizontal13(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)

        Dim X As Single
        Dim Y As Single

        If Beam2CheckBox.Checked = True Then

            ' Beam2 uses the same left-side placement as Beam1 at 180, with its own gap, length
            ' and plate fields; e.g. Xc=400, scale 1, GapXBeam2=15, LBeam2=120 gives X=265.
            X = Xc - DrawScale * (GapXBeam2 + LBeam2)
            Y = Yc

            If IPBBeam2ToolStripButtonEn.Checked = True Or _
                     IPEBeam2ToolStripButtonEn.Checked = True Or _
                     IPE2Beam2ToolStripButtonEn.Checked = True Then

                DrawIPB12h(ev, ev, DrawScale, 1, X, Y, Pen03, Brush1, hPBeam2, tPBeam2, LBeam2, _
                              "Left")

                'Plates
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X, Y - DrawScale * (hPBeam2 / 2 + tFPlateBeam2), LBeam2, _
                                tFPlateBeam2, "No")
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X, Y + DrawScale * (hPBeam2 / 2), LBeam2, _
                                tFPlateBeam2, "No")

                'DrawBeam
                DrawBeam4030(ev, ev, DrawScale, 1, X, Y, Pen03, Brush3, hWPlateBeam2, tWPlateBeam2, LBeam2, _
                             "Left")

            End If

            If BoxBeam2ToolStripButtonEn.Checked = True Or _
                IBeam2ToolStripButtonEn.Checked = True Then

                DrawBox12h(ev, ev, DrawScale, 1, X, Y, Pen03, Brush1, hBeam2, tFboxIBeam2, LBeam2, _
                              "Left", "", "Yes")
            End If

        End If

    End Sub
    ''' <summary>
    ''' Mirror of Beam2 at rotation 0: the beam is moved to the right of the column, starting
    ''' GapXBeam2 scaled from Xc and drawn "Right".
    ''' </summary>
    Public Sub Draw180Beam2Horizontal13(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Brush3, ByVal Pen, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)

        Dim X As Single
        Dim Y As Single

        If Beam2CheckBox.Checked = True Then

            ' Here X is the beam's left end, the same as Beam1 at rotation 0, so the beam occupies
            ' Xc+DrawScale*GapXBeam2 to that point plus DrawScale*LBeam2.
            X = Xc + DrawScale * GapXBeam2
            Y = Yc

            If IPBBeam2ToolStripButtonEn.Checked = True Or _
                 IPEBeam2ToolStripButtonEn.Checked = True Or _
                 IPE2Beam2ToolStripButtonEn.Checked = True Then

                DrawIPB12h(ev, ev, DrawScale, 1, X, Y, Pen03, Brush1, hPBeam2, tPBeam2, LBeam2, _
                           "Right")

                'Plates
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X, Y - DrawScale * (hPBeam2 / 2 + tFPlateBeam2), LBeam2, _
                                tFPlateBeam2, "No")
                DrawPlateH(ev, Pen03, DrawScale, Brush2, X, Y + DrawScale * (hPBeam2 / 2), LBeam2, _
                                tFPlateBeam2, "No")

                'DrawBeam
                DrawBeam4030(ev, ev, DrawScale, 1, X, Y, Pen03, Brush3, hWPlateBeam2, tWPlateBeam2, LBeam2, _
                             "Right")

            End If

            If BoxBeam2ToolStripButtonEn.Checked = True Or _
                IBeam2ToolStripButtonEn.Checked = True Then

                DrawBox12h(ev, ev, DrawScale, 1, X, Y, Pen03, Brush1, hBeam2, tFboxIBeam2, LBeam2, _
                              "Right", "", "Yes")
            End If

        End If

    End Sub

End Class
