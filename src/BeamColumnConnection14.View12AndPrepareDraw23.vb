' Draws view 12 of a beam-column steel connection onto a caller-supplied graphics target and sets
' up and draws view 23 on the Draw23 control. SteelConnection_View12 first lets BeamSetData
' compute positions from the start point and scale. It then issues its drawing calls in one of two
' fixed sequences, picked by the 0 or 180 rotation setting, and always finishes with a point mark.
' For view 23, PreParation_Draw23 must run before SteelConnection_Draw23, because it creates the
' scaled DrawGrp23 and computes the DrawScale23 that the draw method divides by. The shared scale
' and graphics fields carry state between those two calls.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sequence of calls decides stacking, because calls issued later on the same surface paint
    ''' over earlier output. In rotation 0, beams 2, 3 and 4 are drawn first with a "Yes","Yes"
    ''' tools-b pass. Web tools a and column "A" come next, then a "Yes","No" tools-b pass, then
    ''' column "B", and beam 1 goes last. Rotation 180 mirrors this, with beam 1 first and beam 2
    ''' last.
    ''' </summary>
    Sub SteelConnection_View12(ByVal Grp12 As Object, ByVal DrawPlatForm As Object, _
                               ByVal DrawScale As Object, ByVal FontScale As Object, _
                               ByVal StartPointDrawX12 As Object, ByVal StartPointDrawY12 As Object)

        Dim px As Single
        Dim py As Single

        Dim StartPointX12 As Single
        Dim StartPointY12 As Single

        ' The start point arrives as Object and is narrowed to Single by implicit conversion, so a
        ' non-numeric value raises an InvalidCastException here before anything is drawn. The
        ' converted point and DrawScale feed BeamSetData, which runs before any Beam*StartPint*12
        ' position below is read.
        StartPointX12 = StartPointDrawX12
        StartPointY12 = StartPointDrawY12


        '___________________________________________Set Data_____________________________________

        BeamSetData(StartPointX12, StartPointY12, DrawScale)


        'Process View 12
        If Rotate12NumericUpDown180.Value = 0 Then

            'Left Beam 2 Draw
            If LeftBeam2CheckBox.Checked = True Then
                ' px and py are reused for every member, so each block reloads them right before
                ' its calls and never relies on the values a previous block left behind.
                px = Beam2StartPintX12
                py = Beam2StartPintY12

                ' In rotation 0 the beams use the "rwPlate" variant. The rotation 180 branch
                ' passes "lwPlate" to the same beam routines.
                DrawBeam2Vertical12(Grp12, Brush02, Brush02, Pen03, px, py, DrawScale, 0, 0, "rwPlate")

                'Weld Tools b
                Connection000Beam2Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "Yes")


            End If


            If TopBeam3CheckBox.Checked = True Then

                '___________________TopBeam3__________________________________

                px = Beam3StartPintX12
                py = Beam3StartPintY12

                Draw000Beam3Horizontal12(Grp12, Brush09, Brush09, Brush09, Pen03, _
                                          px, py, DrawScale, 0, 0)

                'Weld Tools b
                Connection000Beam3Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "Yes")

            End If


            If BottomBeam4CheckBox.Checked = True Then

                '___________________Bottom Beam 4__________________________________

                px = Beam4StartPintX12
                py = Beam4StartPintY12

                Draw000Beam4Horizontal12(Grp12, Brush09, Brush09, Brush09, Pen03, _
                                          px, py, DrawScale, 0, 0)

                'Weld Tools b
                Connection000Beam4Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "Yes")
            End If


            ' This one baseline is shared by all four web-tool "a" calls, which also take
            ' StartPointX12 and not each beam's own start point. Subtracting moves the baseline up
            ' on screen, since y grows downward. For example, StartPointY12 = 300, DrawScale = 0.5
            ' and LevelYBeam1 = 200 give py = 300 - 100 = 200.
            py = StartPointY12 - DrawScale * LevelYBeam1

            If RightBeam1CheckBox.Checked = True Then

                'Beam 1 - Web Tools
                Connection000Beam1Tools12a(Grp12, Brush11, Brush11, Pen03, StartPointX12, py, DrawScale, 0, 0)

            End If

            If LeftBeam2CheckBox.Checked = True Then

                'Beam 2 - Web Tools
                Connection000Beam2Tools12a(Grp12, Brush11, Brush11, Pen03, StartPointX12, py, DrawScale, 0, 0)

            End If


            If TopBeam3CheckBox.Checked = True Then

                'Beam 3 - Web Tools
                Connection000Beam3Tools12a(Grp12, Brush11, Brush11, Pen03, StartPointX12, py, DrawScale, 0, 0)

            End If

            If BottomBeam4CheckBox.Checked = True Then

                'Beam 4 - Web Tools
                Connection000Beam4Tools12a(Grp12, Brush11, Brush11, Pen03, StartPointX12, py, DrawScale, 0, 0)

            End If

            If ColumnCheckBox.Checked = True Then

                ' Column pass "A" is issued after the web tools a and before the second tools-b
                ' pass. Pass "B" comes after that pass, so tool parts drawn between the two column
                ' calls end up between the column's layers.
                DrawColumn12Vertical(Grp12, Brush02, Brush02, Pen03, StartPointX12, StartPointY12, DrawScale, 0, 0, "A")

            End If


            'lf Beam  + Left Web 350-350 Tools 2
            If LeftBeam2CheckBox.Checked = True Then

                px = Beam2StartPintX12
                py = Beam2StartPintY12

                ' This second tools-b pass uses "Yes","No", where the first pass used "Yes","Yes".
                ' The third pass, made only for beam 1, uses "No","Yes".
                Connection000Beam2Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "No")

            End If
            If TopBeam3CheckBox.Checked = True Then

                '___________________TopBeam3__________________________________

                px = Beam3StartPintX12
                py = Beam3StartPintY12

                'Weld Tools b
                Connection000Beam3Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "No")

            End If


            If BottomBeam4CheckBox.Checked = True Then

                '___________________Bottom Beam 4__________________________________

                px = Beam4StartPintX12
                py = Beam4StartPintY12


                'Weld Tools b
                Connection000Beam4Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "No")

            End If

            If RightBeam1CheckBox.Checked = True Then

                'Beam 1
                px = Beam1StartPintX12
                py = Beam1StartPintY12


                'Weld Tools b
                Connection000Beam1Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "No")

            End If

            If ColumnCheckBox.Checked = True Then


                DrawColumn12Vertical(Grp12, Brush02, Brush02, Pen03, StartPointX12, StartPointY12, DrawScale, 0, 0, "B")

            End If

            ' Beam 1 and its final "No","Yes" tools pass are issued last in rotation 0, after
            ' column pass "B", so they appear above everything else drawn in this view.
            If RightBeam1CheckBox.Checked = True Then

                'Beam 1 Draw
                px = Beam1StartPintX12
                py = Beam1StartPintY12

                DrawBeam1Vertical12(Grp12, Brush02, Brush02, Pen03, px, py, DrawScale, 0, 0, "rwPlate")

                'Weld Tools b
                Connection000Beam1Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "No", "Yes")

            End If

        End If


        '________________________________________________________________Column - view rotated  the plate _____________________

        If Rotate12NumericUpDown180.Value = 180 Then

            'Beam 1 right - weld tools b
            If RightBeam1CheckBox.Checked = True Then

                'BEAM 1 - Draw
                px = Beam1StartPintX12
                ' Rotation 180 uses the Connection180 and Draw180 routine families in place of the
                ' Connection000 and Draw000 ones. Only the values 0 and 180 are handled; any other
                ' value skips both branches and leaves just the point mark.
                py = Beam1StartPintY12

                DrawBeam1Vertical12(Grp12, Brush02, Brush02, Pen03, px, py, DrawScale, 0, 0, "lwPlate")

                'Weld Tools b
                Connection180Beam1Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "Yes")

            End If


            If TopBeam3CheckBox.Checked = True Then

                '___________________Top Beam 3__________________________________

                px = Beam4StartPintX12
                py = Beam3StartPintY12

                Draw180Beam3Horizontal12(Grp12, Brush09, Brush09, Brush09, Pen03, _
                                          px, py, DrawScale, 0, 0)

                'Weld Tools b
                Connection180Beam3Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "Yes")

            End If


            'BOTTOM BEAM 4 - DRAW
            If BottomBeam4CheckBox.Checked = True Then

                '___________________Bottom Beam 4___________________________________

                px = Beam3StartPintX12
                py = Beam4StartPintY12


                Draw180Beam4Horizontal12(Grp12, Brush09, Brush09, Brush09, Pen03, _
                                            px, py, DrawScale, 0, 0)

                'Weld Tools b
                Connection180Beam4Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "Yes")

            End If

            ' This is the same web-tools baseline as in the rotation 0 branch, recomputed after
            ' the beam 3 and 4 blocks have overwritten py.
            py = StartPointY12 - DrawScale * LevelYBeam1

            If RightBeam1CheckBox.Checked = True Then

                'BEAM 1 - Web Tools A
                Connection180Beam1Tools12a(Grp12, Brush11, Brush11, Pen03, StartPointX12, py, DrawScale, 0, 0)

            End If

            If LeftBeam2CheckBox.Checked = True Then

                'BEAM 2 - WEB TOOLS A
                Connection180Beam2Tools12a(Grp12, Brush11, Brush11, Pen03, StartPointX12, py, DrawScale, 0, 0)


            End If

            If TopBeam3CheckBox.Checked = True Then

                'BEAM 3 - WEB TOOLS A
                Connection180Beam3Tools12a(Grp12, Brush11, Brush11, Pen03, StartPointX12, py, DrawScale, 0, 0)

            End If

            If BottomBeam4CheckBox.Checked = True Then

                'BEAM 4 - WEB TOOLS A
                Connection180Beam4Tools12a(Grp12, Brush11, Brush11, Pen03, StartPointX12, py, DrawScale, 0, 0)

            End If

            If ColumnCheckBox.Checked = True Then


                DrawColumn12Vertical(Grp12, Brush02, Brush02, Pen03, StartPointX12, StartPointY12, DrawScale, 0, 0, "A")

            End If


            ' Beam 1 comes first in this branch's second tools-b pass, which is the reverse of
            ' rotation 0, where it comes last.
            If RightBeam1CheckBox.Checked = True Then

                'BEAM 1 - WEB TOOLS B  - VERTICAL GROUP - WORKS FOR 350--350
                px = Beam1StartPintX12
                py = Beam1StartPintY12

                'Weld Tools b
                Connection180Beam1Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "No")

            End If

            If TopBeam3CheckBox.Checked = True Then

                'Beam 3 - WEB TOOLS B  - VERTICAL GROUP
                px = Beam4StartPintX12
                py = Beam3StartPintY12


                'Weld Tools b
                Connection180Beam3Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "No")

            End If

            If BottomBeam4CheckBox.Checked = True Then

                'Beam 4 - WEB TOOLS B  - VERTICAL GROUP
                px = Beam3StartPintX12
                py = Beam4StartPintY12


                'Weld Tools b
                Connection180Beam4Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "No")

            End If

            If LeftBeam2CheckBox.Checked = True Then

                'BEAM 2 - WEB TOOLS B  - VERTICAL GROUP
                px = Beam2StartPintX12
                py = Beam2StartPintY12


                'Weld Tools b
                Connection180Beam2Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "Yes", "No")

            End If

            If ColumnCheckBox.Checked = True Then


                DrawColumn12Vertical(Grp12, Brush02, Brush02, Pen03, StartPointX12, StartPointY12, DrawScale, 0, 0, "B")

            End If


            ' In rotation 180, beam 2 takes the last-drawn position that beam 1 holds in rotation
            ' 0, with its body and a "No","Yes" tools pass issued after column pass "B".
            If LeftBeam2CheckBox.Checked = True Then

                px = Beam2StartPintX12
                py = Beam2StartPintY12

                'BEAM 2 - DRAW
                DrawBeam2Vertical12(Grp12, Brush02, Brush02, Pen03, px, py, DrawScale, 0, 0, "lwPlate")

                'Weld Tools b
                Connection180Beam2Tools12b(Grp12, Brush06, Brush06, Brush12, Brush12, Brush11, _
                                           Brush05, Pen03, px, py, DrawScale, 0, 0, "No", "Yes")


            End If


        End If


        ' The point mark is drawn whatever the rotation value, including values that match neither
        ' branch. Its offset grows with column height: hColumn = 200 gives 1.25 * 200 + 50 = 300.
        PointMark12(Grp12, DrawScale, StartPointX12, StartPointY12, 0, 1.25 * hColumn + 50, "Y", 2)

    End Sub


    ''' <summary>
    ''' Fits a dX by dY extent into the Draw23 control, enlarged by Zoom23. It must be called before
    ''' SteelConnection_Draw23, which depends on both DrawGrp23 and DrawScale23.
    ''' </summary>
    Sub PreParation_Draw23(ByVal dX As Object, ByVal dY As Object)

        '__________________________________________Set Scale__________________________

        deltaX = (Zoom23 * Draw23.Width) / dX
        deltaY = (Zoom23 * Draw23.Height) / dY

        ' Taking the smaller ratio keeps one uniform scale that fits both extents. For example,
        ' with Width 600, Height 400, Zoom23 1, dX 1200 and dY 400, deltaX = 0.5 and deltaY = 1.0,
        ' so DrawScale23 = 0.5.
        DrawScale23 = Math.Min(deltaX, deltaY)

        'Calculate the DC

        If DrawGrp23 IsNot Nothing Then DrawGrp23.Dispose()
        ' The previous Graphics is disposed before it is replaced, so repeated calls do not leave
        ' earlier objects open. Output from CreateGraphics is not kept by the control and is
        ' erased when the control repaints.
        DrawGrp23 = Draw23.CreateGraphics
        ' The clear runs before ScaleTransform. Every later call on DrawGrp23 then works in
        ' unscaled model units, which the transform multiplies by DrawScale23.
        DrawGrp23.Clear(Color.Azure)

        'Draws the scale size
        DrawGrp23.ScaleTransform(DrawScale23, DrawScale23)

    End Sub

    Sub SteelConnection_Draw23()

        ' The centre is expressed in model units, so that once the scale transform is applied it
        ' lands on the pixel centre. With Width 600 and DrawScale23 = 0.5, this gives 600, which
        ' maps to pixel 300.
        StartPointDrawX23 = Draw23.Width / DrawScale23 / 2

        StartPointDrawY23 = Draw23.Height / DrawScale23 / 2

        '_________________________________________________________________________________________________________________

        DrawChessLine(DrawGrp23, Draw23, Pen17, DrawScale23, StartPointDrawX23, StartPointDrawY23)

        '_________________Draw the connection__________________________________________________


        'VIEW 23

        SteelConnection_View23(DrawGrp23, Draw23, DrawScale23, 1, StartPointDrawX23, StartPointDrawY23)

        'CS - Coordinates System axes




        If Rotate23NumericUpDown180.Value = 0 Then

            ' The axis symbol is drawn only for rotation 0 or 180, the same two values the views
            ' handle. Rotation 0 anchors it near the bottom-right corner of the control with
            ' routine 2.
            LocalCoordinationAxis2(DrawGrp23, Draw23, Draw23.Width - 10, Draw23.Height - 10, 2, 3, 1)

        End If

        If Rotate23NumericUpDown180.Value = 180 Then

            ' Rotation 180 anchors the axis near the bottom-left corner instead, using routine 1
            ' with the first direction argument negated (-2 rather than 2).
            LocalCoordinationAxis1(DrawGrp23, Draw23, 7, Draw23.Height - 10, -2, 3, 1)

        End If


    End Sub


End Class
