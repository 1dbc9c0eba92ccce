Imports System.Drawing.Drawing2D
Partial Public Class BeamColumnConnection14
    Inherits Form

    ''' <summary>
    ''' The parameters are typed Object and converted implicitly where used. The start point becomes
    ''' Single once at the top, while DrawScale is passed on unchanged and also multiplied with part
    ''' sizes. FontScale is never read here. A rotation value other than 0 or 180 skips the column,
    ''' all beams and every centre-line assignment, yet PointMark23 is still called at the end with
    ''' four zeros.
    ''' </summary>
    Public Sub SteelConnection_View23(ByVal Grp23 As Object, ByVal DrawPlatForm As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal StartPointDrawX23 As Object, ByVal StartPointDrawY23 As Object)
        ' Read only in the 180 branch of Beam 1, and always after an assignment there, so its
        ' default of 0 never reaches a helper.
        Dim PartStartXBeam1 As Single
        ' Read only in the 0 branch of Beam 2, after an assignment there; the other branches of
        ' Beam 2 pass the Beam 1 start fields instead.
        Dim PartStartXBeam2 As Single
        ' Implicit conversion from Object to Single; a value that cannot be converted raises an
        ' exception before anything is drawn. Both converted values go unchanged to the column,
        ' every stiffener call and PointMark23.
        Dim StartPointX23 As Single = StartPointDrawX23
        Dim StartPointY23 As Single = StartPointDrawY23
        ' Every beam helper below reads the Beam1…Beam4 StartPint…23 fields, which this method
        ' never sets. BeamSetData is the only call made before them with the start point and
        ' scale, so keep it ahead of the drawing calls.
        BeamSetData(StartPointX23, StartPointY23, DrawScale)

        '---------------------------View Column Section------------------------------------------------
        If Rotate23NumericUpDown180.Value = 0 Then
            ' The column section is the first thing drawn, from the shared start point, ahead of
            ' every beam part. The two rotations differ only in the last argument, "twPlate" at 0
            ' and "bwPlate" at 180.
            If ColumnCheckBox.Checked = True Then DrawColumnSection23Horizontal(Grp23, Brush02, Brush02, Brush12, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", "twPlate")
        End If
        ' Unchecking ColumnCheckBox leaves out only the column section; the beams below are still
        ' drawn from their own start fields.
        If Rotate23NumericUpDown180.Value = 180 Then
            If ColumnCheckBox.Checked = True Then DrawColumnSection23Horizontal(Grp23, Brush02, Brush02, Brush12, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", "bwPlate")
        End If

        '---------------------------View Beam 1--------------------------------------------------------
        If RightBeam1CheckBox.Checked = True Then

            '---------------------------End Plate------------------------------------------------------------
            If Rotate23NumericUpDown180.Value = 0 Then
                Connection000Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "Plate2")
                Connection000Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "AngleBottom")
                Connection000Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "Plate0")

                ' The bottom stiffener values are passed as the Left group followed by the Right
                ' group. The 180 branch passes the same values with the groups swapped.
                If Plate4Beam1CheckBox.Checked = True Then
                    DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBottomBeam1Left, b1SCBottomBeam1Left, h1SCBottomBeam1Left, t1SCBottomBeam1Left, bSCBottomBeam1Right, b1SCBottomBeam1Right, h1SCBottomBeam1Right, t1SCBottomBeam1Left)
                    ' Reached only inside the Plate4 branch. The bSCBeam1 stiffener set is
                    ' therefore drawn only when Plate4, Plate5 and Plate6 are all checked.
                    If Plate4Beam1CheckBox.Checked = True Then
                        If Plate5Beam1CheckBox.Checked = True Then
                            If Plate6Beam1CheckBox.Checked = True Then
                                DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBeam1Left, b1SCBeam1Left, h1SCBeam1Left, t1SCBeam1Left, bSCBeam1Right, b1SCBeam1Right, h1SCBeam1Right, t1SCBeam1Left)
                            End If
                        End If
                    End If
                End If

                '---------------------------------------Web------------------------------------------
                Connection000Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "Plate3")
                Connection000Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "AngleWeb")

                '--------------------------------------- I Beam------------------------------------------
                Draw000Beam1Horizontal23(Grp23, Brush02, Brush02, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0)

                '---------------------------End Plate------------------------------------------------------------
                Connection000Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                Connection000Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "AngleTop")
                ' The top stiffener depends on Plate5 alone, not on Plate4. It is the last Beam 1
                ' part drawn at 0.
                If Plate5Beam1CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam1Left, b1SCTopBeam1Left, h1SCTopBeam1Left, t1SCTopBeam1Left, bSCTopBeam1Right, b1SCTopBeam1Right, h1SCTopBeam1Right, t1SCTopBeam1Left)
            End If

            ' At 180, Beam 1 is drawn from Beam 2's start point. Each group of parts is moved left
            ' of that point by DrawScale times a size of that group. Example: Beam2StartPintX23 =
            ' 400, DrawScale = 0.2 and b1Sbeam1 = 150 give PartStartXBeam1 = 400 − 30 = 370 for
            ' Plate2.
            If Rotate23NumericUpDown180.Value = 180 Then

                PartStartXBeam1 = Beam2StartPintX23 - DrawScale * b1Sbeam1

                '---------------------------End Plate------------------------------------------------------------
                Connection180Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam1, Beam2StartPintY23, DrawScale, 0, 0, "No", "Plate2")
                ' PartStartXBeam1 is reassigned before each group. AngleBottom and Plate0 share
                ' the LBottomPlate0Beam1 offset, so the assignment must stay ahead of both calls.
                PartStartXBeam1 = Beam2StartPintX23 - DrawScale * LBottomPlate0Beam1
                ' Both calls read the value set just above; moving the assignment between them
                ' would draw AngleBottom at Plate2's offset.
                Connection180Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam1, Beam2StartPintY23, DrawScale, 0, 0, "No", "AngleBottom")
                Connection180Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam1, Beam2StartPintY23, DrawScale, 0, 0, "No", "Plate0")

                If Plate4Beam1CheckBox.Checked = True Then
                    ' The same values as the 0 branch, but the Right group comes first and the
                    ' Left group second, which mirrors the side swap of the half-turned view.
                    DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBottomBeam1Right, b1SCBottomBeam1Right, h1SCBottomBeam1Right, t1SCBottomBeam1Left, bSCBottomBeam1Left, b1SCBottomBeam1Left, h1SCBottomBeam1Left, t1SCBottomBeam1Left)
                    If Plate4Beam1CheckBox.Checked = True Then
                        If Plate5Beam1CheckBox.Checked = True Then
                            If Plate6Beam1CheckBox.Checked = True Then
                                ' As at 0, the middle stiffener set needs Plate4, Plate5 and
                                ' Plate6 all checked; only the order of its two groups is
                                ' reversed.
                                DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBeam1Right, b1SCBeam1Right, h1SCBeam1Right, t1SCBeam1Left, bSCBeam1Left, b1SCBeam1Left, h1SCBeam1Left, t1SCBeam1Left)
                            End If
                        End If
                    End If
                End If

                '---------------------------------------Web------------------------------------------
                PartStartXBeam1 = Beam2StartPintX23
                Connection180Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam1, Beam2StartPintY23, DrawScale, 0, 0, "No", "Plate3")
                Connection180Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam2StartPintX23, Beam2StartPintY23, DrawScale, 0, 0, "No", "AngleWeb")

                '--------------------------------------- I Beam------------------------------------------
                Draw180Beam1Horizontal23(Grp23, Brush02, Brush02, Pen03, PartStartXBeam1, Beam2StartPintY23, DrawScale, 0, 0)

                '---------------------------End Plate------------------------------------------------------------
                PartStartXBeam1 = Beam2StartPintX23 - DrawScale * LTopPlate1Beam1
                ' Plate1 and AngleTop share the LTopPlate1Beam1 offset. With DrawScale = 0.2 and
                ' LTopPlate1Beam1 = 100, both start 20 units left of Beam2StartPintX23.
                Connection180Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam1, Beam2StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                Connection180Beam1Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam1, Beam2StartPintY23, DrawScale, 0, 0, "No", "AngleTop")
                ' The half-turned top stiffener also takes the Right group first. It closes the
                ' Beam 1 sequence as it does at 0.
                If Plate5Beam1CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam1Right, b1SCTopBeam1Right, h1SCTopBeam1Right, t1SCTopBeam1Left, bSCTopBeam1Left, b1SCTopBeam1Left, h1SCTopBeam1Left, t1SCTopBeam1Left)

            End If

        End If

        '-------------------------------------View Beam 2----------------------------------
        If LeftBeam2CheckBox.Checked = True Then

            If Rotate23NumericUpDown180.Value = 0 Then
                PartStartXBeam2 = Beam2StartPintX23 - DrawScale * b1Sbeam2

                '---------------------------End Plate------------------------------------------------------------
                Connection000Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam2, Beam2StartPintY23, DrawScale, 0, 0, "No", "Plate2")
                ' Reassigned between groups: AngleBottom and Plate0 both need this offset, and
                ' Plate2 above used the b1Sbeam2 one.
                PartStartXBeam2 = Beam2StartPintX23 - DrawScale * LBottomPlate0Beam2
                Connection000Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam2, Beam2StartPintY23, DrawScale, 0, 0, "No", "AngleBottom")
                Connection000Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam2, Beam2StartPintY23, DrawScale, 0, 0, "No", "Plate0")

                If Plate4Beam2CheckBox.Checked = True Then
                    ' The Left group comes first at 0, as it does for Beam 1 in the same rotation.
                    DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBottomBeam2Left, b1SCBottomBeam2Left, h1SCBottomBeam2Left, t1SCBottomBeam2Left, bSCBottomBeam2Right, b1SCBottomBeam2Right, h1SCBottomBeam2Right, t1SCBottomBeam2Left)
                    If Plate4Beam2CheckBox.Checked = True Then
                        If Plate5Beam2CheckBox.Checked = True Then
                            If Plate6Beam2CheckBox.Checked = True Then
                                DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBeam2Left, b1SCBeam2Left, h1SCBeam2Left, t1SCBeam2Left, bSCBeam2Right, b1SCBeam2Right, h1SCBeam2Right, t1SCBeam2Left)
                            End If
                        End If
                    End If
                End If

                '---------------------------------------Web------------------------------------------
                PartStartXBeam2 = Beam2StartPintX23
                Connection000Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam2, Beam2StartPintY23, DrawScale, 0, 0, "No", "Plate3")
                Connection000Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam2StartPintX23, Beam2StartPintY23, DrawScale, 0, 0, "No", "AngleWeb")

                '--------------------------------------- I Beam------------------------------------------
                Draw000Beam2Horizontal23(Grp23, Brush02, Brush02, Pen03, PartStartXBeam2, Beam2StartPintY23, DrawScale, 0, 0)

                '---------------------------End Plate------------------------------------------------------------
                PartStartXBeam2 = Beam2StartPintX23 - DrawScale * LTopPlate1Beam2
                ' Both parts read the LTopPlate1Beam2 offset set just above. The top stiffener
                ' that follows is drawn from the shared start point, not this one.
                Connection000Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam2, Beam2StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                Connection000Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, PartStartXBeam2, Beam2StartPintY23, DrawScale, 0, 0, "No", "AngleTop")
                If Plate5Beam2CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam2Left, b1SCTopBeam2Left, h1SCTopBeam2Left, t1SCTopBeam2Left, bSCTopBeam2Right, b1SCTopBeam2Right, h1SCTopBeam2Right, t1SCTopBeam2Left)

            End If

            If Rotate23NumericUpDown180.Value = 180 Then

                '---------------------------End Plate------------------------------------------------------------
                Connection180Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "Plate2")
                Connection180Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "AngleBottom")
                Connection180Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "Plate0")
                If Plate4Beam2CheckBox.Checked = True Then
                    ' The Right group comes first in the half-turned view, as it does for Beam 1
                    ' at 180.
                    DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBottomBeam2Right, b1SCBottomBeam2Right, h1SCBottomBeam2Right, t1SCBottomBeam2Left, bSCBottomBeam2Left, b1SCBottomBeam2Left, h1SCBottomBeam2Left, t1SCBottomBeam2Left)
                    If Plate4Beam2CheckBox.Checked = True Then
                        If Plate5Beam2CheckBox.Checked = True Then
                            If Plate6Beam2CheckBox.Checked = True Then
                                DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBeam2Right, b1SCBeam2Right, h1SCBeam2Right, t1SCBeam2Left, bSCBeam2Left, b1SCBeam2Left, h1SCBeam2Left, t1SCBeam2Left)
                            End If
                        End If
                    End If
                End If

                '---------------------------------------Web------------------------------------------
                Connection180Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "Plate3")
                Connection180Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "AngleWeb")

                '--------------------------------------- I Beam------------------------------------------
                Draw180Beam2Horizontal23(Grp23, Brush02, Brush02, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0)

                '---------------------------End Plate------------------------------------------------------------
                Connection180Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                Connection180Beam2Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam1StartPintX23, Beam1StartPintY23, DrawScale, 0, 0, "No", "AngleTop")
                ' The top stiffener again depends only on Plate5 and is the last Beam 2 part
                ' drawn.
                If Plate5Beam2CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam2Right, b1SCTopBeam2Right, h1SCTopBeam2Right, t1SCTopBeam2Left, bSCTopBeam2Left, b1SCTopBeam2Left, h1SCTopBeam2Left, t1SCTopBeam2Left)

            End If

        End If

        '-------------------------------------View Beam 3----------------------------------
        If Rotate23NumericUpDown180.Value = 0 Then

            If TopBeam3CheckBox.Checked = True Then
                '---------------------------Base Plate------------------------------------------------------------
                Connection000Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate2")
                Connection000Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "AngleBottom")
            End If
            ' The Beam 4 base plate follows Beam 3's, so both base plates are drawn before any
            ' stiffener of either beam.
            If BottomBeam4CheckBox.Checked = True Then
                '---------------------------Base Plate------------------------------------------------------------
                Connection000Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate2")
                Connection000Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "AngleBottom")
            End If

            '---------------------------Stiffener------------------------------------------------------------
            If TopBeam3CheckBox.Checked = True Then
                If Plate4Beam3CheckBox.Checked = True Then
                    ' The bottom stiffener takes the Left group first at 0; the 180 branch further
                    ' down reverses the groups.
                    DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBottomBeam3Left, b1SCBottomBeam3Left, h1SCBottomBeam3Left, t1SCBottomBeam3Left, bSCBottomBeam3Right, b1SCBottomBeam3Right, h1SCBottomBeam3Right, t1SCBottomBeam3Right)
                    If Plate4Beam3CheckBox.Checked = True Then
                        If Plate5Beam3CheckBox.Checked = True Then
                            If Plate6Beam3CheckBox.Checked = True Then
                                ' Drawn only when Plate4, Plate5 and Plate6 are all checked.
                                DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBeam3Left, b1SCBeam3Left, h1SCBeam3Left, t1SCBeam3Left, bSCBeam3Right, b1SCBeam3Right, h1SCBeam3Right, t1SCBeam3Left)
                            End If
                        End If
                    End If
                End If
                ' The top stiffener is drawn here in the stiffener phase. When Plate5 is checked
                ' it is drawn a second time in the top-plate phase below, with some of its values
                ' replaced by 0.
                If Plate5Beam3CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam3Left, b1SCTopBeam3Left, h1SCTopBeam3Left, t1SCTopBeam3Left, bSCTopBeam3Right, b1SCTopBeam3Right, h1SCTopBeam3Right, t1SCTopBeam3Right)
            End If
            If BottomBeam4CheckBox.Checked = True Then
                If Plate4Beam4CheckBox.Checked = True Then
                    DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBottomBeam4Left, b1SCBottomBeam4Left, h1SCBottomBeam4Left, t1SCBottomBeam4Left, bSCBottomBeam4Right, b1SCBottomBeam4Right, h1SCBottomBeam4Right, t1SCBottomBeam4Right)
                    If Plate4Beam4CheckBox.Checked = True Then
                        If Plate5Beam4CheckBox.Checked = True Then
                            If Plate6Beam4CheckBox.Checked = True Then
                                DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBeam4Left, b1SCBeam4Left, h1SCBeam4Left, t1SCBeam4Left, bSCBeam4Right, b1SCBeam4Right, h1SCBeam4Right, t1SCBeam4Left)
                            End If
                        End If
                    End If
                End If
                ' This completes the stiffener phase for Beam 4 before either beam's web is drawn.
                If Plate5Beam4CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam4Left, b1SCTopBeam4Left, h1SCTopBeam4Left, t1SCTopBeam4Left, bSCTopBeam4Right, b1SCTopBeam4Right, h1SCTopBeam4Right, t1SCTopBeam4Right)
            End If
            '-----------------------------------view Beam 3
            If TopBeam3CheckBox.Checked = True Then
                '---------------------------Web Plate------------------------------------------------------------
                Connection000Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate0")
                ' Beams 3 and 4 draw Plate0 in the web phase together with Plate3 and AngleWeb.
                ' Beams 1 and 2 draw it in their bottom plate group instead.
                Connection000Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate3")
                Connection000Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "AngleWeb")

                '----------------------------------I Beam-------------------------------------
                Draw000Beam3Horizontal23(Grp23, Brush02, Brush02, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0)
            End If
            If BottomBeam4CheckBox.Checked = True Then
                '---------------------------Web------------------------------------------------------------
                Connection000Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate0")
                Connection000Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate3")
                Connection000Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "AngleWeb")

                '--------------------------------I Beam--------------------------------------------
                Draw000Beam4Horizontal23(Grp23, Brush02, Brush02, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0)
            End If
            '----------------------------------------------Angle T0p Beam 3x------------------------------------------------------------
            If TopBeam3CheckBox.Checked = True Then
                ' The thickness test only picks the order of the second top stiffener and Plate1.
                ' If t1TopBeam3 is larger, the stiffener goes before Plate1; otherwise it goes
                ' after. Example: t1TopBeam3 = 20 and t1SCTopBeam3Left = 12 put the stiffener
                ' first, and equal values take the Else branch.
                If t1TopBeam3 > t1SCTopBeam3Left Then
                    ' This call passes 0 in place of bSCTopBeam3Left and t1SCTopBeam3Left, while
                    ' the right side keeps all four of its values.
                    If Plate5Beam3CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", 0, b1SCTopBeam3Left, h1SCTopBeam3Left, 0, bSCTopBeam3Right, b1SCTopBeam3Right, h1SCTopBeam3Right, t1SCTopBeam3Right)
                    Connection000Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                Else
                    Connection000Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                    If Plate5Beam3CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", 0, b1SCTopBeam3Left, h1SCTopBeam3Left, 0, bSCTopBeam3Right, b1SCTopBeam3Right, h1SCTopBeam3Right, t1SCTopBeam3Right)
                End If
            End If
            If BottomBeam4CheckBox.Checked = True Then
                ' The same ordering test for Beam 4, using t1TopBeam4 and t1SCTopBeam4Left.
                If t1TopBeam4 > t1SCTopBeam4Left Then
                    ' For Beam 4 the zeros replace the right side's bSC and t1 values, while the
                    ' left side keeps all four.
                    If Plate5Beam4CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam4Left, b1SCTopBeam4Left, h1SCTopBeam4Left, t1SCTopBeam4Left, 0, b1SCTopBeam4Right, h1SCTopBeam4Right, 0)
                    Connection000Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                Else
                    Connection000Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                    If Plate5Beam4CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam4Left, b1SCTopBeam4Left, h1SCTopBeam4Left, t1SCTopBeam4Left, 0, b1SCTopBeam4Right, h1SCTopBeam4Right, 0)
                End If
            End If
            ' AngleTop for both beams is the last thing drawn in the 0 view, after every plate and
            ' stiffener.
            If TopBeam3CheckBox.Checked = True Then Connection000Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "AngleTop")
            If BottomBeam4CheckBox.Checked = True Then Connection000Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "AngleTop")

        End If

        ' The 180 view repeats the same five phases with the Connection180 and Draw180 helpers.
        ' Beams 3 and 4 keep their own start points; only the stiffener groups swap sides.
        If Rotate23NumericUpDown180.Value = 180 Then

            '------------------------------------------------------- Rotate 180----------------------
            If TopBeam3CheckBox.Checked = True Then
                '---------------------------Base Plate------------------------------------------------------------
                Connection180Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate2")
                Connection180Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "AngleBottom")
            End If
            If BottomBeam4CheckBox.Checked = True Then
                '---------------------------Base Plate------------------------------------------------------------
                Connection180Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate2")
                Connection180Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "AngleBottom")
            End If
            '-------------------------------------------------------Base Stiffener----------------------------------
            If TopBeam3CheckBox.Checked = True Then

                If Plate4Beam3CheckBox.Checked = True Then
                    ' The Right group comes first in the half-turned view.
                    DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBottomBeam3Right, b1SCBottomBeam3Right, h1SCBottomBeam3Right, t1SCBottomBeam3Right, bSCBottomBeam3Left, b1SCBottomBeam3Left, h1SCBottomBeam3Left, t1SCBottomBeam3Left)
                    If Plate4Beam3CheckBox.Checked = True Then
                        If Plate5Beam3CheckBox.Checked = True Then
                            If Plate6Beam3CheckBox.Checked = True Then
                                ' Still gated on all three plate boxes, as at 0.
                                DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBeam3Right, b1SCBeam3Right, h1SCBeam3Right, t1SCBeam3Left, bSCBeam3Left, b1SCBeam3Left, h1SCBeam3Left, t1SCBeam3Left)
                            End If
                        End If
                    End If
                End If
                ' The first of the two top stiffener draws for Beam 3 at 180; the second comes in
                ' the top-plate phase.
                If Plate5Beam3CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam3Right, b1SCTopBeam3Right, h1SCTopBeam3Right, t1SCTopBeam3Right, bSCTopBeam3Left, b1SCTopBeam3Left, h1SCTopBeam3Left, t1SCTopBeam3Left)
            End If
            If BottomBeam4CheckBox.Checked = True Then

                If Plate4Beam4CheckBox.Checked = True Then
                    DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBottomBeam4Right, b1SCBottomBeam4Right, h1SCBottomBeam4Right, t1SCBottomBeam4Right, bSCBottomBeam4Left, b1SCBottomBeam4Left, h1SCBottomBeam4Left, t1SCBottomBeam4Left)
                    If Plate4Beam4CheckBox.Checked = True Then
                        If Plate5Beam4CheckBox.Checked = True Then
                            If Plate6Beam4CheckBox.Checked = True Then
                                DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCBeam4Right, b1SCBeam4Right, h1SCBeam4Right, t1SCBeam4Left, bSCBeam4Left, b1SCBeam4Left, h1SCBeam4Left, t1SCBeam4Left)
                            End If
                        End If
                    End If
                End If
                If Plate5Beam4CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam4Right, b1SCTopBeam4Right, h1SCTopBeam4Right, t1SCTopBeam4Right, bSCTopBeam4Left, b1SCTopBeam4Left, h1SCTopBeam4Left, t1SCTopBeam4Left)

            End If
            If TopBeam3CheckBox.Checked = True Then
                Connection180Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate0")
                Connection180Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate3")
                Connection180Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "AngleWeb")

                Draw180Beam3Horizontal23(Grp23, Brush02, Brush02, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0)
            End If
            If BottomBeam4CheckBox.Checked = True Then
                Connection180Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate0")
                Connection180Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate3")
                Connection180Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "AngleWeb")
                Draw180Beam4Horizontal23(Grp23, Brush02, Brush02, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0)
            End If
            '----------------------------------------------Angle Top Beam3-------------------------------------------------------------------
            If TopBeam3CheckBox.Checked = True Then
                ' The same ordering rule as at 0: the second top stiffener goes before Plate1 only
                ' when t1TopBeam3 is strictly greater.
                If t1TopBeam3 > t1SCTopBeam3Left Then
                    ' At 180 only the final thickness slot, on the Left group, is replaced by 0.
                    ' bSCTopBeam3Left is kept, unlike the 0 branch, which zeroes both.
                    If Plate5Beam3CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam3Right, b1SCTopBeam3Right, h1SCTopBeam3Right, t1SCTopBeam3Right, bSCTopBeam3Left, b1SCTopBeam3Left, h1SCTopBeam3Left, 0)
                    Connection180Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                Else
                    Connection180Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                    If Plate5Beam3CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam3Right, b1SCTopBeam3Right, h1SCTopBeam3Right, t1SCTopBeam3Right, bSCTopBeam3Left, b1SCTopBeam3Left, h1SCTopBeam3Left, 0)
                End If
            End If
            If BottomBeam4CheckBox.Checked = True Then
                If t1TopBeam4 > t1SCTopBeam4Left Then
                    ' For Beam 4 at 180 the zero replaces the Right group's thickness, the fourth
                    ' value, while bSCTopBeam4Right is kept.
                    If Plate5Beam4CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam4Right, b1SCTopBeam4Right, h1SCTopBeam4Right, 0, bSCTopBeam4Left, b1SCTopBeam4Left, h1SCTopBeam4Left, t1SCTopBeam4Left)
                    Connection180Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                Else
                    Connection180Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "Plate1")
                    If Plate5Beam4CheckBox.Checked = True Then DrawColumnStiffener23Horizontal(Grp23, Brush11, Pen03, StartPointX23, StartPointY23, DrawScale, 0, 0, "No", bSCTopBeam4Right, b1SCTopBeam4Right, h1SCTopBeam4Right, 0, bSCTopBeam4Left, b1SCTopBeam4Left, h1SCTopBeam4Left, t1SCTopBeam4Left)
                End If
            End If
            ' The top angles close the half-turned view, as in the 0 view.
            If TopBeam3CheckBox.Checked = True Then Connection180Beam3Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam3StartPintX23, Beam3StartPintY23, DrawScale, 0, 0, "No", "AngleTop")
            If BottomBeam4CheckBox.Checked = True Then Connection180Beam4Tools23(Grp23, Brush06, Brush06, Brush12, Brush05, Pen03, Beam4StartPintX23, Beam4StartPintY23, DrawScale, 0, 0, "No", "AngleTop")
        End If

        '------------------------------ Dimension GapX Rotate behind Column---------------
        Dim CenterLineRight As Single
        ' All four start at 0. Every assignment below sits inside one of the two rotation tests,
        ' so other rotation values reach PointMark23 as zeros.
        Dim CenterLineLeft As Single
        Dim CenterLineUp As Single
        Dim CenterLineDown As Single

        ' The four values are ordered by position on the drawing, not by beam number. At 180 Beam
        ' 1's figures fill CenterLineLeft and Beam 2's fill CenterLineRight, matching the side swap in the
        ' drawing above. Each value is half of hColumn, plus the module gap, plus the beam length.
        ' Example: hColumn = 300, CenterLineRight = 10, LBeam1 = 2000 gives 150 + 10 + 2000 = 2160.
        If Rotate23NumericUpDown180.Value = 0 Then
            If RightBeam1CheckBox.Checked = True Then
                ' The module gap and half the column depth are added before the beam length. The
                ' half uses floating division, so an odd hColumn such as 301 gives 150.5.
                CenterLineRight = ModuleConnections.LBeam1 + (ModuleBasePlate.hColumn / 2 + ModuleConnections.GapXBeam1)
            Else
                ' With no Beam 1 the line reaches only half of hColumn plus 50: hColumn = 300
                ' gives 200.
                CenterLineRight = 0.5 * ModuleBasePlate.hColumn + 50
            End If
            If LeftBeam2CheckBox.Checked = True Then
                CenterLineLeft = ModuleConnections.LBeam2 + (ModuleBasePlate.hColumn / 2 + ModuleConnections.GapXBeam2)
            Else
                CenterLineLeft = 0.5 * ModuleBasePlate.hColumn + 50
            End If
        End If
        ' The same formulas as at 0, but each result goes to the opposite side's variable.
        If Rotate23NumericUpDown180.Value = 180 Then
            If RightBeam1CheckBox.Checked = True Then
                CenterLineLeft = ModuleConnections.LBeam1 + (ModuleBasePlate.hColumn / 2 + ModuleConnections.GapXBeam1)
            Else
                CenterLineLeft = 0.5 * ModuleBasePlate.hColumn + 50
            End If
            If LeftBeam2CheckBox.Checked = True Then
                CenterLineRight = ModuleConnections.LBeam2 + (ModuleBasePlate.hColumn / 2 + ModuleConnections.GapXBeam2)
            Else
                CenterLineRight = 0.5 * ModuleBasePlate.hColumn + 50
            End If
        End If

        If Rotate23NumericUpDown180.Value = 0 Then
            ' The column type picks the offset. These are separate If lines, so when more than one
            ' button is checked the last match wins, in the order IPB, IPE2, IPE3, Box, I, PlusI.
            ' When none is checked, CenterLineUp keeps 0.
            If TopBeam3CheckBox.Checked = True Then
                ' IPE2 example: a11 = 100, tWPlateColumn = 10, sPColumn = 20, GapXBeam3 = 15 and
                ' LBeam3 = 1500 give 1500 + (50 + 10 + 10 + 15) = 1585.
                If IPBColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam3 + (ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam3)
                If IPE2ColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam3 + (ModuleBasePlate.a11 / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam3)
                If IPE3ColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam3 + (ModuleBasePlate.a11 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam3)
                ' Box example: bColumn = 300, tWboxIColumn = 10, GapXBeam3 = 15 and LBeam3 = 1500
                ' give 1500 + (290 / 2 + 15) = 1660.
                If BoxColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam3 + ((ModuleBasePlate.bColumn - ModuleBasePlate.tWboxIColumn) / 2 + ModuleConnections.GapXBeam3)
                If IColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam3 + (ModuleBasePlate.tWboxImColumn / 2 + ModuleConnections.GapXBeam3)
                If PlusIColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam3 + (ModuleBasePlate.hColumn / 2 + ModuleConnections.GapXBeam3)
            Else
                ' The vertical fallbacks use bColumn rather than hColumn: bColumn = 250 gives 125
                ' + 50 = 175.
                CenterLineUp = 0.5 * ModuleBasePlate.bColumn + 50
            End If
            If BottomBeam4CheckBox.Checked = True Then
                ' Beam 4 uses LBeam4 and GapXBeam4. For IPB the sum has no tWPlateColumn term:
                ' sPColumn = 20, GapXBeam4 = 15 and LBeam4 = 1200 give 1200 + 25 = 1225.
                If IPBColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam4 + (ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam4)
                If IPE2ColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam4 + (ModuleBasePlate.a11 / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam4)
                If IPE3ColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam4 + (ModuleBasePlate.a11 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam4)
                If BoxColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam4 + ((ModuleBasePlate.bColumn - ModuleBasePlate.tWboxIColumn) / 2 + ModuleConnections.GapXBeam4)
                If IColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam4 + (ModuleBasePlate.tWboxImColumn / 2 + ModuleConnections.GapXBeam4)
                If PlusIColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam4 + (ModuleBasePlate.hColumn / 2 + ModuleConnections.GapXBeam4)
            Else
                ' Without Beam 4 the downward line also falls back to half of bColumn plus 50.
                CenterLineDown = 0.5 * ModuleBasePlate.bColumn + 50
            End If
        End If
        ' Same swap as for beams 1 and 2: at 180 Beam 3's figures fill CenterLineDown and Beam 4's fill
        ' CenterLineUp. This happens even though beams 3 and 4 keep their own start points in the
        ' drawing above.
        If Rotate23NumericUpDown180.Value = 180 Then
            ' Each expression matches its Beam 3 counterpart at 0; only the target variable
            ' changes to CenterLineDown.
            If TopBeam3CheckBox.Checked = True Then
                If IPBColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam3 + (ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam3)
                If IPE2ColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam3 + (ModuleBasePlate.a11 / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam3)
                If IPE3ColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam3 + (ModuleBasePlate.a11 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam3)
                If BoxColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam3 + ((ModuleBasePlate.bColumn - ModuleBasePlate.tWboxIColumn) / 2 + ModuleConnections.GapXBeam3)
                If IColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam3 + (ModuleBasePlate.tWboxImColumn / 2 + ModuleConnections.GapXBeam3)
                If PlusIColumnToolStripButtonEn.Checked = True Then CenterLineDown = ModuleConnections.LBeam3 + (ModuleBasePlate.hColumn / 2 + ModuleConnections.GapXBeam3)
            Else
                ' With no Beam 3 at 180, the fallback from bColumn lands in CenterLineDown.
                CenterLineDown = 0.5 * ModuleBasePlate.bColumn + 50
            End If
            ' Beam 4's figures go into CenterLineUp when half-turned. An unchecked column type leaves
            ' CenterLineUp at 0 here as well.
            If BottomBeam4CheckBox.Checked = True Then
                If IPBColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam4 + (ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam4)
                If IPE2ColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam4 + (ModuleBasePlate.a11 / 2 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam4)
                If IPE3ColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam4 + (ModuleBasePlate.a11 + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.sPColumn / 2 + ModuleConnections.GapXBeam4)
                If BoxColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam4 + ((ModuleBasePlate.bColumn - ModuleBasePlate.tWboxIColumn) / 2 + ModuleConnections.GapXBeam4)
                If IColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam4 + (ModuleBasePlate.tWboxImColumn / 2 + ModuleConnections.GapXBeam4)
                ' After this block the four values are passed to PointMark23 in the order Right,
                ' Left, Up, Down, together with the shared start point and scale.
                If PlusIColumnToolStripButtonEn.Checked = True Then CenterLineUp = ModuleConnections.LBeam4 + (ModuleBasePlate.hColumn / 2 + ModuleConnections.GapXBeam4)
            Else
                ' With no Beam 4 at 180, the fallback goes into CenterLineUp, mirroring the 0
                ' branch where it fills CenterLineDown.
                CenterLineUp = 0.5 * ModuleBasePlate.bColumn + 50
            End If
        End If

        '-----------------------------------View Point Mark and Dimension
        PointMark23(Grp23, DrawScale, StartPointX23, StartPointY23, CenterLineRight, CenterLineLeft, CenterLineUp, CenterLineDown)
        '----------------------------------------------------------------------------------------------------

    End Sub
End Class
