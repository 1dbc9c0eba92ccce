' Event handlers for the BasePlate form. Each input control's value is copied into a form field
' and a numbered BankData slot, and then recalculation or redrawing runs through routines such as
' SetData, Changed, Calculation and the StressBasePlate and Data routines. Mode buttons set flags
' (ModeBp13, ModeBp12, ModeS2, ModeS3, StiffnerMode), and later edits read these flags to choose
' which routine to run. Several handlers recompute only while mkhControl2 equals 2. Paired En and
' Fa menu items call one shared routine, and the design-code routines keep six menu items and
' three BankData flags in step.
Option Strict Off

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The chosen IPB section is applied only while mkhControl2 equals 2. At any other value the
    ''' combo box selection changes but IPBColumn and Changed are not called.
    ''' </summary>
    Private Sub Column_IPB_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Column_IPB_ComboBox.SelectedIndexChanged
        If mkhControl2 = 2 Then
            IPBColumn(Column_IPB_ComboBox.SelectedIndex)
            Changed()
        End If
    End Sub
    ''' <summary>
    ''' Same gate as the IPB handler. After IPEColumn runs, a11 is raised to at least bPColumn
    ''' before Changed runs.
    ''' </summary>
    Private Sub Column_IPE_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Column_IPE_ComboBox.SelectedIndexChanged
        If mkhControl2 = 2 Then
            IPEColumn(Column_IPE_ComboBox.SelectedIndex)
            ' If a11 is 150 and bPColumn is 200, a11 becomes 200 and DistNumericUpDown shows 200.
            ' When a11 is already at or above bPColumn, it and the control are left as they are.
            ' Assigning NumericUpDown.Value outside the control's Minimum and Maximum throws, so
            ' bPColumn must fall inside DistNumericUpDown's range.
            If a11 < bPColumn Then
                a11 = bPColumn
                DistNumericUpDown.Value = a11
            End If
            Changed()
        End If
    End Sub
    ''' <summary>
    ''' Numeric inputs in this file are split across two events. ValueChanged only updates the field
    ''' and its BankData slot, and MouseUp runs SetData and Changed. A value changed without a mouse
    ''' release, such as by typing, is stored but not recomputed until a later MouseUp or another
    ''' handler calls Changed.
    ''' </summary>
    Private Sub bFboxI_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFboxINumericUpDown.ValueChanged

        bFboxIColumn = Convert.ToSingle(bFboxINumericUpDown.Value)
        ' Limitation23 runs between setting the field and storing it. BankData(121) therefore
        ' receives bFboxIColumn as it stands after Limitation23 returns, not necessarily the raw
        ' control value.
        Limitation23()
        BankData(121) = bFboxIColumn
    End Sub
    ''' <summary>
    ''' Recomputation waits for the mouse button to be released on the spinner. Holding an arrow
    ''' down therefore fires many ValueChanged events but only one SetData and Changed pass.
    ''' </summary>
    Private Sub bFboxI_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFboxINumericUpDown.MouseUp

        SetData()
        Changed()
    End Sub
    Private Sub tFboxINumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tFboxINumericUpDown.ValueChanged

        tFboxIColumn = Convert.ToSingle(tFboxINumericUpDown.Value)
        BankData(122) = tFboxIColumn

    End Sub
    Private Sub tFboxINumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFboxINumericUpDown.MouseUp

        SetData()
        Changed()
    End Sub
    Private Sub hWboxI_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hWboxI_NumericUpDown.ValueChanged

        hWboxIColumn = Convert.ToSingle(hWboxI_NumericUpDown.Value)
        ' As with the bFboxI input, BankData(123) takes hWboxIColumn after Limitation23 has run.
        ' The tFboxI, tWboxI and tWboxIm inputs store their values directly without that call.
        Limitation23()
        BankData(123) = hWboxIColumn
    End Sub
    Private Sub hWboxI_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWboxI_NumericUpDown.MouseUp

        SetData()
        Changed()
    End Sub
    Private Sub tWboxINumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tWboxINumericUpDown.ValueChanged

        tWboxIColumn = Convert.ToSingle(tWboxINumericUpDown.Value)
        BankData(124) = tWboxIColumn
    End Sub
    Private Sub tWboxINumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxINumericUpDown.MouseUp

        SetData()
        Changed()
    End Sub
    Private Sub tWboxImNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tWboxImNumericUpDown.ValueChanged

        tWboxImColumn = Convert.ToSingle(tWboxImNumericUpDown.Value)
        BankData(127) = tWboxImColumn
    End Sub
    Private Sub tWboxImNumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxImNumericUpDown.MouseUp

        SetData()
        Changed()
    End Sub
    ''' <summary>
    ''' The four title-block text boxes write their text into BankData slots 801 to 804 on every
    ''' keystroke. This is the same array that holds numeric values elsewhere in this file, and no
    ''' recalculation follows.
    ''' </summary>
    Private Sub Project_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Project.TextChanged

        BankData(801) = Project.Text
    End Sub
    Private Sub Consulting_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Consulting.TextChanged

        BankData(802) = Consulting.Text
    End Sub
    Private Sub Titel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Titel.TextChanged

        BankData(803) = Titel.Text
    End Sub
    Private Sub nDWG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nDWG.TextChanged

        BankData(804) = nDWG.Text
    End Sub
    ''' <summary>
    ''' Every En and Fa menu entry and toolbar button for a given stiffener layout calls the same
    ''' routine, so the behaviour is changed in one place for all four entry points.
    ''' </summary>
    Private Sub MainStiffnerToolStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainStiffnerToolStripEn.Click

        MainStiffner()

    End Sub
    Private Sub MainStiffnerToolStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainStiffnerToolStripFa.Click

        MainStiffner()
    End Sub
    Private Sub MainStiffnerToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainStiffnerToolStripButtonEn.Click

        MainStiffner()
    End Sub
    Private Sub MainStiffnerToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainStiffnerToolStripButtonFa.Click

        MainStiffner()
    End Sub
    Private Sub SecondaryStiffnerToolStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryStiffnerToolStripEn.Click

        SecondaryStiffner()

    End Sub
    Private Sub SecondaryStiffnerToolStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryStiffnerToolStripFa.Click

        SecondaryStiffner()
    End Sub
    Private Sub SecondaryStiffnerToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryStiffnerToolStripButtonEn.Click

        SecondaryStiffner()
    End Sub
    Private Sub SecondaryStiffnerToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryStiffnerToolStripButtonFa.Click

        SecondaryStiffner()
    End Sub
    Private Sub LeftAndRigthStiffnerToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftAndRigthStiffnerToolStripButtonEn.Click

        LeftAndRigthStiffner()
    End Sub
    Private Sub LeftAndRigthStiffnerToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftAndRigthStiffnerToolStripButtonFa.Click

        LeftAndRigthStiffner()
    End Sub
    Private Sub LeftAndRigthStiffnerToolStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftAndRigthStiffnerToolStripEn.Click

        LeftAndRigthStiffner()
    End Sub
    Private Sub LeftAndRigthStiffnerToolStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftAndRigthStiffnerToolStripFa.Click

        LeftAndRigthStiffner()
    End Sub
    Private Sub TopAndBottomStiffnerToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopAndBottomStiffnerToolStripButtonEn.Click

        TopAndBottomStiffner()
    End Sub
    Private Sub TopAndBottomStiffnerToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopAndBottomStiffnerToolStripButtonFa.Click

        TopAndBottomStiffner()
    End Sub
    Private Sub TopAndBottomStiffnerToolStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopAndBottomStiffnerToolStripEn.Click

        TopAndBottomStiffner()
    End Sub
    Private Sub TopAndBottomStiffnerToolStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopAndBottomStiffnerToolStripFa.Click

        TopAndBottomStiffner()
    End Sub
    Private Sub P_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_NumericUpDown.ValueChanged

        P = Convert.ToSingle(P_NumericUpDown.Value)
        BankData(130) = P
    End Sub
    ''' <summary>
    ''' ModeBp13 is set by the StressPlateButtonA handlers to 0, 1 or 2. Only the value 1 selects
    ''' StressBasePlate12, so both 0 and 2 fall through to StressBasePlate13. For example, after
    ''' StressPlateButtonA13 is clicked, ModeBp13 is 2 and this release runs StressBasePlate13.
    ''' </summary>
    Private Sub P_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P_NumericUpDown.MouseUp

        If ModeBp13 = 1 Then
            StressBasePlate12(BasePlate23a)
        Else
            StressBasePlate13(BasePlate23a)
        End If
    End Sub
    Private Sub M22_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M22_NumericUpDown.ValueChanged

        M22 = Convert.ToSingle(M22_NumericUpDown.Value)
        BankData(131) = M22

        ' A nonzero M22 disables the location-2 inputs and enables the location-3 inputs. The M33
        ' handler does the reverse. When both are nonzero, whichever moment was edited last
        ' decides. For example, M22 = 5 disables location 2, then setting M33 = 3 re-enables
        ' location 2 and disables location 3.
        If M22 <> 0 Then
            ColumnLocation2_NumericUpDown.Enabled = False
            ColLocation2.Enabled = False
            ColumnLocation3_NumericUpDown.Enabled = True
            ColLocation3.Enabled = True
        End If
        ' Only when both moments are zero are all four location controls enabled again. This check
        ' runs after the M22 branch, so it overrides nothing when M22 is nonzero.
        If M22 = 0 And M33 = 0 Then
            ColumnLocation2_NumericUpDown.Enabled = True
            ColLocation2.Enabled = True
            ColumnLocation3_NumericUpDown.Enabled = True
            ColLocation3.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Unlike the P, V22 and V33 releases, the M22 and M33 releases also call Changed after the
    ''' stress routine. That follows from the column-location enablement those moment values
    ''' control.
    ''' </summary>
    Private Sub M22_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles M22_NumericUpDown.MouseUp

        If ModeBp13 = 1 Then
            StressBasePlate12(BasePlate23a)
        Else
            StressBasePlate13(BasePlate23a)
        End If
        Changed()
    End Sub
    Private Sub M33_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M33_NumericUpDown.ValueChanged

        M33 = Convert.ToSingle(M33_NumericUpDown.Value)
        BankData(132) = M33

        ' This mirrors the M22 handler. A nonzero M33 locks the location-3 inputs and frees the
        ' location-2 inputs.
        If M33 <> 0 Then
            ColumnLocation2_NumericUpDown.Enabled = True
            ColLocation2.Enabled = True
            ColumnLocation3_NumericUpDown.Enabled = False
            ColLocation3.Enabled = False
        End If
        If M22 = 0 And M33 = 0 Then
            ColumnLocation2_NumericUpDown.Enabled = True
            ColLocation2.Enabled = True
            ColumnLocation3_NumericUpDown.Enabled = True
            ColLocation3.Enabled = True
        End If

    End Sub
    Private Sub M33_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles M33_NumericUpDown.MouseUp

        If ModeBp13 = 1 Then
            StressBasePlate12(BasePlate23a)
        Else
            StressBasePlate13(BasePlate23a)
        End If
        Changed()
    End Sub
    Private Sub V22_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V22_NumericUpDown.ValueChanged

        V22 = Convert.ToSingle(V22_NumericUpDown.Value)
        BankData(136) = V22
        ' Vtotal is the vector magnitude of the two shear components and is recomputed from both
        ' current fields on each change of either one. For example, V22 = 3 and V33 = 4 give (9 +
        ' 16) ^ 0.5 = 5.
        Vtotal = (V22 ^ 2 + V33 ^ 2) ^ 0.5
    End Sub
    ''' <summary>
    ''' The shear releases re-run only the base-plate stress routine chosen by ModeBp13, without a
    ''' Changed call.
    ''' </summary>
    Private Sub V22_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles V22_NumericUpDown.MouseUp

        If ModeBp13 = 1 Then
            StressBasePlate12(BasePlate23a)
        Else
            StressBasePlate13(BasePlate23a)
        End If
    End Sub
    Private Sub V33_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles V33_NumericUpDown.ValueChanged

        V33 = Convert.ToSingle(V33_NumericUpDown.Value)
        BankData(137) = V33
        Vtotal = (V22 ^ 2 + V33 ^ 2) ^ 0.5
    End Sub
    Private Sub V33_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles V33_NumericUpDown.MouseUp

        If ModeBp13 = 1 Then
            StressBasePlate12(BasePlate23a)
        Else
            StressBasePlate13(BasePlate23a)
        End If
    End Sub
    Private Sub StressCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeismicEffect.CheckedChanged

        ' StressFactor is 1.33 when the box is checked and 1 when it is not. BankData(133) mirrors
        ' it in both cases.
        If SeismicEffect.Checked = True Then
            StressFactor = 1.33
            BankData(133) = StressFactor
        End If
        If SeismicEffect.Checked = False Then
            StressFactor = 1
            BankData(133) = StressFactor
        End If
        ' Changed runs before Calculation, and both run only while mkhControl2 equals 2. At other
        ' values the factor is stored without recalculation.
        If mkhControl2 = 2 Then
            Changed()
            Calculation()
        End If
    End Sub
    Private Sub MatrialButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatrialButton.Click

        ' MatrialLanguage is called before Matrial.Show, so the material window is prepared before
        ' it appears.
        MatrialLanguage()
        Matrial.Show()
    End Sub
    Private Sub Area2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Area2_NumericUpDown.ValueChanged

        Area2 = Convert.ToSingle(Area2_NumericUpDown.Value)
        BankData(134) = Area2
        ' The area change is stored unconditionally, but Calculation runs only under the
        ' mkhControl2 gate, and no Changed call follows.
        If mkhControl2 = 2 Then
            Calculation()
        End If
    End Sub
    Private Sub St37CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles St37CheckBox.CheckedChanged

        If St37CheckBox.Checked = True Then
            ' St37CheckBox and St52CheckBox act as a pair. Unchecking one sets the other to
            ' checked, and checking one clears the other. Each assignment to the partner's Checked
            ' property can raise that partner's CheckedChanged handler, which also writes FyPlate,
            ' BankData(135) and, under the gate, runs Changed and Calculation. This handler then
            ' overwrites FyPlate with its own value.
            St52CheckBox.Checked = False
            FyPlate = 2400.0
            BankData(135) = FyPlate
        Else
            St52CheckBox.Checked = True
            FyPlate = 3600.0
            BankData(135) = FyPlate
        End If
        If mkhControl2 = 2 Then
            Changed()
            Calculation()
        End If
    End Sub
    Private Sub St52CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles St52CheckBox.CheckedChanged

        ' This mirrors the St37 handler. Checking St52 gives FyPlate 3600, and unchecking it
        ' re-checks St37 and gives 2400. BankData(135) always ends with the value this handler
        ' writes.
        If St52CheckBox.Checked = True Then
            St37CheckBox.Checked = False
            FyPlate = 3600.0
            BankData(135) = FyPlate
        Else
            St37CheckBox.Checked = True
            FyPlate = 2400.0
            BankData(135) = FyPlate
        End If
        If mkhControl2 = 2 Then
            Changed()
            Calculation()
        End If

    End Sub
    ''' <summary>
    ''' StiffnerMode 1 selects the left stiffener. The side-stiffener group boxes 40 and 31 are
    ''' shown and the end group boxes 47 and 48 hidden. Only the 1s3 inputs are left editable, and
    ''' DataStiffness2Left recomputes Stiffness3 with the new mode.
    ''' </summary>
    Private Sub StiffnerLeftButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StiffnerLeftButton.Click

        StiffnerMode = 1
        GroupBox40.Visible = True
        GroupBox31.Visible = True
        GroupBox47.Visible = False
        GroupBox48.Visible = False
        sStiffenerRight1.Enabled = False
        sStiffenerLeft1.Enabled = True
        bp2s3_NumericUpDown.Enabled = False
        bp1s3_NumericUpDown.Enabled = True
        hp2s3_NumericUpDown.Enabled = False
        hp1s3_NumericUpDown.Enabled = True
        tp2s3_NumericUpDown.Enabled = False
        tp1s3_NumericUpDown.Enabled = True
        b2s3_NumericUpDown.Enabled = False
        b1s3_NumericUpDown.Enabled = True
        h2s3_NumericUpDown.Enabled = False
        h1s3_NumericUpDown.Enabled = True
        DataStiffness2Left(Stiffness3)
        ' Button visibility steps the user through the sides. When
        ' TopAndBottomStiffnerToolStripButtonEn is checked, the order is Left, then Right, then
        ' End, then Left again. Otherwise Left and Right simply alternate. Only the En toolbar
        ' button's checked state is read.
        If TopAndBottomStiffnerToolStripButtonEn.Checked = True Then
            StiffnerLeftButton.Visible = False
            StiffnerRightButton.Visible = True
            EndStiffnerButton.Visible = False
        Else
            StiffnerLeftButton.Visible = False
            StiffnerRightButton.Visible = True
        End If
        BankData(145) = 1
    End Sub
    Private Sub StiffnerRightButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StiffnerRightButton.Click

        ' Right stiffener: only the 2s3 inputs are editable. BankData(145) records the side, as
        ' the left button does.
        StiffnerMode = 2
        GroupBox40.Visible = True
        GroupBox31.Visible = True
        GroupBox47.Visible = False
        GroupBox48.Visible = False
        sStiffenerRight1.Enabled = True
        sStiffenerLeft1.Enabled = False
        bp2s3_NumericUpDown.Enabled = True
        bp1s3_NumericUpDown.Enabled = False
        hp2s3_NumericUpDown.Enabled = True
        hp1s3_NumericUpDown.Enabled = False
        tp2s3_NumericUpDown.Enabled = True
        tp1s3_NumericUpDown.Enabled = False
        b2s3_NumericUpDown.Enabled = True
        b1s3_NumericUpDown.Enabled = False
        h2s3_NumericUpDown.Enabled = True
        h1s3_NumericUpDown.Enabled = False
        DataStiffness2Right(Stiffness3)
        ' With top-and-bottom stiffeners, the Right click reveals only the End button, which
        ' continues the Left, Right, End cycle. Without them, it returns to the Left button.
        If TopAndBottomStiffnerToolStripButtonEn.Checked = True Then
            StiffnerLeftButton.Visible = False
            StiffnerRightButton.Visible = False
            EndStiffnerButton.Visible = True
        Else
            StiffnerLeftButton.Visible = True
            StiffnerRightButton.Visible = False
        End If
        BankData(145) = 2
    End Sub
    ''' <summary>
    ''' StiffnerMode 3 switches to the end stiffener. The visibility of the side and end group boxes
    ''' is the reverse of the Left and Right handlers. This handler does not write BankData(145), so
    ''' the stored side stays at the last Left or Right choice.
    ''' </summary>
    Private Sub EndStiffnerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndStiffnerButton.Click
        StiffnerMode = 3
        ' The Left button is re-shown only in top-and-bottom mode. Otherwise the three stiffener
        ' buttons keep their current visibility.
        If TopAndBottomStiffnerToolStripButtonEn.Checked = True Then
            StiffnerLeftButton.Visible = True
            StiffnerRightButton.Visible = False
            EndStiffnerButton.Visible = False
        End If
        DataEndStiffner2(Stiffness3)
        GroupBox40.Visible = False
        GroupBox31.Visible = False
        GroupBox47.Visible = True
        GroupBox48.Visible = True
    End Sub
    Private Sub NewContextMenuStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewContextMenuStripEn.Click

        ToolbarNew()
    End Sub
    Private Sub NewContextMenuStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewContextMenuStripFa.Click

        ToolbarNew()
    End Sub
    Private Sub OpenContextMenuStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenContextMenuStripEn.Click

        ToolbarOpen()
    End Sub
    Private Sub OpenContextMenuStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenContextMenuStripFa.Click

        ToolbarOpen()
    End Sub
    Private Sub SaveContextMenuStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveContextMenuStripEn.Click

        ToolBarSave()
    End Sub
    Private Sub SaveContextMenuStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveContextMenuStripFa.Click

        ToolBarSave()
    End Sub
    Private Sub SaveAsContextMenuStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsContextMenuStripEn.Click

        SaveAsMenuItem()
    End Sub
    Private Sub SaveAsContextMenuStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsContextMenuStripFa.Click

        SaveAsMenuItem()
    End Sub
    ''' <summary>
    ''' These two buttons set ModeS2 to 1 or 0 and then re-run the Stiffness3 routine matching the
    ''' current StiffnerMode. If StiffnerMode holds any value other than 1, 2 or 3, no routine runs
    ''' and only ModeS2 and BankData(143) change.
    ''' </summary>
    Private Sub StressStiffner3Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressStiffner3Button2.Click

        ModeS2 = 1
        If StiffnerMode = 1 Then
            DataStiffness2Left(Stiffness3)
        End If
        If StiffnerMode = 2 Then
            DataStiffness2Right(Stiffness3)
        End If
        If StiffnerMode = 3 Then
            DataEndStiffner2(Stiffness3)
        End If
        BankData(143) = ModeS2
    End Sub
    Private Sub StressStiffner3Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressStiffner3Button1.Click

        ModeS2 = 0
        If StiffnerMode = 1 Then
            DataStiffness2Left(Stiffness3)
        End If
        If StiffnerMode = 2 Then
            DataStiffness2Right(Stiffness3)
        End If
        If StiffnerMode = 3 Then
            DataEndStiffner2(Stiffness3)
        End If
        BankData(143) = ModeS2
    End Sub
    ''' <summary>
    ''' The three A buttons set ModeBp13 to 0, 1 or 2, re-run DataBasePlate23a, and record the same
    ''' value in BankData(140). The P, moment and shear MouseUp handlers later read ModeBp13 to pick
    ''' the stress routine.
    ''' </summary>
    Private Sub StressPlateButtonA23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressPlateButtonA23.Click

        ModeBp13 = 0
        DataBasePlate23a(BasePlate23a)

        BankData(140) = 0
    End Sub
    Private Sub StressPlateButtonA12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressPlateButtonA12.Click

        ModeBp13 = 1
        DataBasePlate23a(BasePlate23a)

        BankData(140) = 1
    End Sub
    Private Sub StressPlateButtonA13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressPlateButtonA13.Click

        ModeBp13 = 2
        DataBasePlate23a(BasePlate23a)

        BankData(140) = 2
    End Sub
    ''' <summary>
    ''' The B buttons work the same way for ModeBp12, DataBasePlate23b and BankData(141).
    ''' </summary>
    Private Sub StressPlateButtonB23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressPlateButtonB23.Click

        ModeBp12 = 0
        DataBasePlate23b(BasePlate23b)

        BankData(141) = 0
    End Sub
    Private Sub StressPlate12Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressPlateButtonB12.Click

        ModeBp12 = 1
        DataBasePlate23b(BasePlate23b)

        BankData(141) = 1
    End Sub
    Private Sub StressPlateButtonB13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressPlateButtonB13.Click

        ModeBp12 = 2
        DataBasePlate23b(BasePlate23b)

        BankData(141) = 2
    End Sub
    ''' <summary>
    ''' The StressStiffner2 buttons drive ModeS3 and Stiffness2 through DataMainStiffner. The
    ''' StressStiffner3 buttons drive ModeS2 and Stiffness3. The stored slot is BankData(142).
    ''' </summary>
    Private Sub StressStiffner2Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressStiffner2Button1.Click

        ModeS3 = 0
        DataMainStiffner(Stiffness2)

        BankData(142) = 0
    End Sub
    Private Sub StressStiffner2Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StressStiffner2Button2.Click

        ModeS3 = 1
        DataMainStiffner(Stiffness2)

        BankData(142) = 1
    End Sub
    Private Sub AboutToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItemEn.Click
        AboutBox.Show()
    End Sub
    Private Sub AboutToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItemFa.Click

        AboutBox.Show()
    End Sub
    ''' <summary>
    ''' Checking yHoleCheckBox records 1 in BankData(150), enables the dxLR and xDistDupleBolt
    ''' inputs, and raises the minimum of nXholeNumericUpDown to 4. Unchecking records 0, disables
    ''' those inputs, and lowers the minimum to 1.
    ''' </summary>
    Private Sub HoleCheckBoxV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yHoleCheckBox.CheckedChanged
        If yHoleCheckBox.Checked = True Then
            BankData(150) = 1
            ' Raising a NumericUpDown's Minimum above its current Value moves Value up to the new
            ' Minimum. For example, nXholeNumericUpDown at 2 becomes 4, which in turn raises that
            ' control's ValueChanged event.
            nXholeNumericUpDown.Minimum = 4

            dxLR_NumericUpDown.Enabled = True
            xDistDupleBolt.Enabled = True
        End If

        If yHoleCheckBox.Checked = False Then
            BankData(150) = 0
            nXholeNumericUpDown.Minimum = 1
            dxLR_NumericUpDown.Enabled = False
            xDistDupleBolt.Enabled = False
        End If
        If mkhControl2 = 2 Then
            ' Under the mkhControl2 gate, the hole drawing surface is cleared to AliceBlue before
            ' Changed runs, so the old hole layout is not left showing.
            HolePictureBoxGrp23.Clear(Color.AliceBlue)
            Changed()
        End If
    End Sub
    ''' <summary>
    ''' This mirrors the y-hole handler for the other axis, using BankData(151),
    ''' nYholeNumericUpDown, dyTB_NumericUpDown and yDistDupleBolt.
    ''' </summary>
    Private Sub HoleCheckBoxH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xHoleCheckBox.CheckedChanged

        If xHoleCheckBox.Checked = True Then
            BankData(151) = 1
            nYholeNumericUpDown.Minimum = 4
            dyTB_NumericUpDown.Enabled = True
            yDistDupleBolt.Enabled = True
        End If

        If xHoleCheckBox.Checked = False Then
            BankData(151) = 0
            nYholeNumericUpDown.Minimum = 1
            dyTB_NumericUpDown.Enabled = False
            yDistDupleBolt.Enabled = False
        End If
        If mkhControl2 = 2 Then
            HolePictureBoxGrp23.Clear(Color.AliceBlue)
            Changed()
        End If
    End Sub
    ''' <summary>
    ''' All four export menu entries call the same ExportToAutoCad routine.
    ''' </summary>
    Private Sub ExportToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItemEn.Click

        ExportToAutoCad()
    End Sub
    Private Sub ExportToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItemFa.Click

        ExportToAutoCad()
    End Sub
    Private Sub ExportToolStripMenuItemEn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItemEn1.Click

        ExportToAutoCad()
    End Sub
    Private Sub ExportToolStripMenuItemFa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItemFa1.Click

        ExportToAutoCad()
    End Sub
    Private Sub AISCToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AISCToolStripMenuItemEn.Click

        AISC()
    End Sub
    Private Sub AISCToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AISCToolStripMenuItemFa.Click

        AISC()
    End Sub
    ''' <summary>
    ''' The design-code routines AISC, IRAN and LRFD behave like a radio group spread across the En
    ''' and Fa menus. Selecting one checks it in both menus, unchecks the other two, and gives the
    ''' selected items image 1 and the others image 0.
    ''' </summary>
    Public Sub AISC()
        ' Only the En item's Checked state is tested. The Fa items are kept in step by the
        ' assignments below, so re-selecting the current code skips every assignment.
        If AISCToolStripMenuItemEn.Checked = False Then


            AISCToolStripMenuItemEn.Image = ImageList.Images(1)
            IRANToolStripMenuItemEn.Image = ImageList.Images(0)
            LRFDToolStripMenuItemEn.Image = ImageList.Images(0)

            AISCToolStripMenuItemFa.Image = ImageList.Images(1)
            IRANToolStripMenuItemFa.Image = ImageList.Images(0)
            LRFDToolStripMenuItemFa.Image = ImageList.Images(0)
            AISCToolStripMenuItemEn.Checked = True
            IRANToolStripMenuItemEn.Checked = False
            LRFDToolStripMenuItemEn.Checked = False

            AISCToolStripMenuItemFa.Checked = True
            IRANToolStripMenuItemFa.Checked = False
            LRFDToolStripMenuItemFa.Checked = False
            ' DesignCode is set with its leading space as written, and any code that joins it into
            ' text relies on that.
            DesignCode = " AISC"
            ' BankData slots 210 to 212 hold one flag per code, with exactly one set to 1 after
            ' this block. AISC gives 1, 0, 0.
            BankData(210) = 1
            BankData(211) = 0
            BankData(212) = 0
        End If
        ' Changed runs even when the code was already selected and the block above was skipped.
        Changed()
    End Sub
    Private Sub IRANToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IRANToolStripMenuItemFa.Click

        IRAN()
    End Sub
    Private Sub IRANToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IRANToolStripMenuItemEn.Click

        IRAN()
    End Sub
    ''' <summary>
    ''' This works the same way as AISC. Choosing IRAN gives image 1 and Checked to both IRAN items,
    ''' and BankData 210 to 212 become 0, 1, 0.
    ''' </summary>
    Public Sub IRAN()
        If IRANToolStripMenuItemEn.Checked = False Then


            AISCToolStripMenuItemEn.Image = ImageList.Images(0)
            IRANToolStripMenuItemEn.Image = ImageList.Images(1)
            LRFDToolStripMenuItemEn.Image = ImageList.Images(0)
            AISCToolStripMenuItemFa.Image = ImageList.Images(0)
            IRANToolStripMenuItemFa.Image = ImageList.Images(1)
            LRFDToolStripMenuItemFa.Image = ImageList.Images(0)
            AISCToolStripMenuItemEn.Checked = False
            IRANToolStripMenuItemEn.Checked = True
            LRFDToolStripMenuItemEn.Checked = False
            AISCToolStripMenuItemFa.Checked = False
            IRANToolStripMenuItemFa.Checked = True
            LRFDToolStripMenuItemFa.Checked = False
            DesignCode = " IRAN"
            BankData(210) = 0
            BankData(211) = 1
            BankData(212) = 0
        End If
        Changed()
    End Sub
    Private Sub LRFDToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LRFDToolStripMenuItemEn.Click

        LRFD()
    End Sub
    Private Sub LRFDToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LRFDToolStripMenuItemFa.Click

        LRFD()
    End Sub

    ''' <summary>
    ''' This works the same way as AISC. LRFD selection gives BankData 210 to 212 the values 0, 0, 1
    ''' and sets DesignCode to " LRFD", followed by an unconditional Changed call.
    ''' </summary>
    Public Sub LRFD()
        If LRFDToolStripMenuItemEn.Checked = False Then
            AISCToolStripMenuItemEn.Image = ImageList.Images(0)
            IRANToolStripMenuItemEn.Image = ImageList.Images(0)
            LRFDToolStripMenuItemEn.Image = ImageList.Images(1)
            AISCToolStripMenuItemFa.Image = ImageList.Images(0)
            IRANToolStripMenuItemFa.Image = ImageList.Images(0)
            LRFDToolStripMenuItemFa.Image = ImageList.Images(1)
            AISCToolStripMenuItemEn.Checked = False
            IRANToolStripMenuItemEn.Checked = False
            LRFDToolStripMenuItemEn.Checked = True
            AISCToolStripMenuItemFa.Checked = False
            IRANToolStripMenuItemFa.Checked = False
            LRFDToolStripMenuItemFa.Checked = True
            DesignCode = " LRFD"
            BankData(210) = 0
            BankData(211) = 0
            BankData(212) = 1
        End If
        Changed()
    End Sub
End Class
