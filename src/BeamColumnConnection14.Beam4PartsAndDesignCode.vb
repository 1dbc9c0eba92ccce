Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each beam 4 part checkbox follows one pattern. It writes its on/off flag to BankData (791 to
    ''' 798) and shows or hides its toolbar button. It then opens its panel when turned on, or falls
    ''' back to ToolStripButtonBeam4 when turned off. ChangedAll runs in both branches, after the
    ''' panel switch.
    ''' </summary>
    Private Sub AngleTopLeftBeam4CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleTopLeftBeam4CheckBox.CheckedChanged
        ' This handler also runs when CancelButton1_Click or AddButton_Click sets the box from
        ' code, so a bulk clear or add opens or closes each beam 4 part through here, one part at
        ' a time.
        If AngleTopLeftBeam4CheckBox.Checked = True Then
            BankData(796) = 1
            AngleTopLeftBeam4Button.Visible = True
            ' AngleTopLeftBeam4 makes GroupBox705 the only visible panel, sets BankData(845) and
            ' calls Changed11, so Changed11 runs before ChangedAll at the end of this handler.
            Call AngleTopLeftBeam4()
        Else
            BankData(796) = 0
            AngleTopLeftBeam4Button.Visible = False
            ' Turning the part off changes only its on/off flag; BankData(845) keeps whatever
            ' value it had, because no panel flag is written in this branch.
            Call ToolStripButtonBeam4()
        End If
        ' When ChangedAll runs, BankData(796) already holds the new state and, in the on branch,
        ' the panel flags do too.
        ChangedAll()
    End Sub
    Private Sub AngleWebBeam4CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleWebBeam4CheckBox.CheckedChanged
        ' The on/off flag for the web angle is 798, while its panel flag, set by AngleWebBeam4, is
        ' 848; the two ranges are separate and neither write replaces the other.
        If AngleWebBeam4CheckBox.Checked = True Then
            BankData(798) = 1
            AngleWebBeam4Button.Visible = True
            ' AngleWebBeam4 shows GroupBox708, records BankData(848) and calls Changed11 before
            ' control returns here for ChangedAll.
            Call AngleWebBeam4()
        Else
            BankData(798) = 0
            AngleWebBeam4Button.Visible = False
            Call ToolStripButtonBeam4()
        End If
        ChangedAll()
    End Sub
    Private Sub Plate3Beam4CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate3Beam4CheckBox.CheckedChanged
        If Plate3Beam4CheckBox.Checked = True Then
            BankData(793) = 1
            ' The plate parts use controls named ...ToolStripButton, while the angle parts use
            ' ...Button controls, but both kinds are shown and hidden the same way through
            ' Visible.
            Plate3Beam4ToolStripButton.Visible = True
            Call Plate3Beam4()
        Else
            BankData(793) = 0
            Plate3Beam4ToolStripButton.Visible = False
            Call ToolStripButtonBeam4()
        End If
        ChangedAll()
    End Sub
    Private Sub Plate0Beam4CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate0Beam4CheckBox.CheckedChanged
        If Plate0Beam4CheckBox.Checked = True Then
            ' Plate0 holds 791, the lowest slot in the 791 to 798 range.
            BankData(791) = 1
            Plate0Beam4ToolStripButton.Visible = True
            Call Plate0Beam4()
        Else
            BankData(791) = 0
            Plate0Beam4ToolStripButton.Visible = False
            Call ToolStripButtonBeam4()
        End If
        ChangedAll()
    End Sub
    Private Sub AngleBottomleftBeam4CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleBottomLeftBeam4CheckBox.CheckedChanged
        ' The bottom-left angle writes 797 and, through AngleBottomLeftBeam4, selects GroupBox706
        ' with BankData(846).
        If AngleBottomLeftBeam4CheckBox.Checked = True Then
            BankData(797) = 1
            AngleBottomLeftBeam4Button.Visible = True
            Call AngleBottomLeftBeam4()
        Else
            BankData(797) = 0
            AngleBottomLeftBeam4Button.Visible = False
            Call ToolStripButtonBeam4()
        End If
        ChangedAll()
    End Sub
    ''' <summary>
    ''' The _1 suffix has no effect on wiring; the Handles clause alone ties this method to
    ''' Plate2Beam4CheckBox.CheckedChanged.
    ''' </summary>
    Private Sub Plate2Beam4CheckBox_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate2Beam4CheckBox.CheckedChanged
        If Plate2Beam4CheckBox.Checked = True Then
            BankData(792) = 1
            Plate2Beam4ToolStripButton.Visible = True
            Call Plate2Beam4()
        Else
            BankData(792) = 0
            Plate2Beam4ToolStripButton.Visible = False
            Call ToolStripButtonBeam4()
        End If
        ChangedAll()
    End Sub
    ''' <summary>
    ''' This part opens through StiffnerBeam4 rather than a Plate4 method; its flag is
    ''' BankData(794).
    ''' </summary>
    Private Sub Plate4Beam4CheckBox_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate4Beam4CheckBox.CheckedChanged
        ' No handler in this file writes BankData(795), so 795 is the one slot between 791 and 798
        ' that these check boxes leave untouched.
        If Plate4Beam4CheckBox.Checked = True Then
            BankData(794) = 1
            Plate4Beam4ToolStripButton.Visible = True
            Call StiffnerBeam4()
        Else
            BankData(794) = 0
            Plate4Beam4ToolStripButton.Visible = False
            Call ToolStripButtonBeam4()
        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' The toolbar button only reselects the panel: BankData(796) and ChangedAll are not touched on
    ''' this path, and the only refresh is the Changed11 call inside AngleTopLeftBeam4.
    ''' </summary>
    Private Sub AngleTopLeftBeam4Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleTopLeftBeam4Button.Click
        AngleTopLeftBeam4()
    End Sub

    ''' <summary>
    ''' Selects the top-left angle panel for beam 4. It checks its own toolbar button and unchecks
    ''' the others, shows GroupBox705, and records the choice in BankData. Shared by the checkbox
    ''' handler and the toolbar button.
    ''' </summary>
    Sub AngleTopLeftBeam4()
        ' Every part button except the selected one is unchecked by name, so the buttons act as a
        ' single-choice group kept by hand; a new part button has to be added to this list in each
        ' select method.
        Plate0Beam4ToolStripButton.Checked = False
        Plate1Beam4ToolStripButton.Checked = False
        AngleTopLeftBeam4Button.Checked = True
        AngleBottomLeftBeam4Button.Checked = False
        AngleWebBeam4Button.Checked = False

        Plate2Beam4ToolStripButton.Checked = False
        Plate3Beam4ToolStripButton.Checked = False
        Plate4Beam4ToolStripButton.Checked = False
        Plate5Beam4ToolStripButton.Checked = False
        Plate6Beam4ToolStripButton.Checked = False

        ' All nine panels share the point (3, 33), so they stack in one spot and visibility alone
        ' decides which one shows.
        GroupBox701.Location = New System.Drawing.Point(3, 33)
        GroupBox702.Location = New System.Drawing.Point(3, 33)
        GroupBox703.Location = New System.Drawing.Point(3, 33)
        GroupBox704.Location = New System.Drawing.Point(3, 33)
        GroupBox705.Location = New System.Drawing.Point(3, 33)
        GroupBox706.Location = New System.Drawing.Point(3, 33)
        GroupBox707.Location = New System.Drawing.Point(3, 33)
        GroupBox708.Location = New System.Drawing.Point(3, 33)
        GroupBox709.Location = New System.Drawing.Point(3, 33)

        ' Only GroupBox705 ends up visible, and the flags below name the same box, so the screen
        ' and BankData agree once this method returns.
        GroupBox701.Visible = False
        GroupBox702.Visible = False
        GroupBox703.Visible = False
        GroupBox704.Visible = False
        GroupBox705.Visible = True
        GroupBox706.Visible = False
        GroupBox707.Visible = False
        GroupBox708.Visible = False
        GroupBox709.Visible = False

        ' BankData(840) to (849) hold a one-hot panel choice: exactly one is 1. Its last digit
        ' matches the visible GroupBox70x, here 845 with GroupBox705. Keep the flag and the
        ' visible panel in step when adding a panel.
        BankData(840) = 0
        ' There are ten flags, 840 to 849, but only nine boxes, 701 to 709, so BankData(840) has
        ' no matching GroupBox in this method and is always cleared here.
        BankData(841) = 0
        BankData(842) = 0
        BankData(843) = 0
        BankData(844) = 0
        BankData(845) = 1
        BankData(846) = 0
        BankData(847) = 0
        BankData(848) = 0
        BankData(849) = 0


        ' Changed11 is called last, after both the controls and BankData reflect the new panel.
        Call Changed11()

    End Sub

    Private Sub AngleBottomLeftBeam4Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleBottomLeftBeam4Button.Click
        AngleBottomLeftBeam4()
    End Sub

    ''' <summary>
    ''' Same steps as AngleTopLeftBeam4, for GroupBox706 and BankData(846).
    ''' </summary>
    Sub AngleBottomLeftBeam4()
        ' Only three writes differ from AngleTopLeftBeam4: the checked button, the visible box and
        ' the flag that is set to 1.
        Plate0Beam4ToolStripButton.Checked = False
        Plate1Beam4ToolStripButton.Checked = False
        AngleTopLeftBeam4Button.Checked = False
        ' The bottom-left angle button is checked, so it becomes the one highlighted part button.
        AngleBottomLeftBeam4Button.Checked = True
        AngleWebBeam4Button.Checked = False

        Plate2Beam4ToolStripButton.Checked = False
        Plate3Beam4ToolStripButton.Checked = False
        Plate4Beam4ToolStripButton.Checked = False
        Plate5Beam4ToolStripButton.Checked = False
        Plate6Beam4ToolStripButton.Checked = False

        GroupBox701.Location = New System.Drawing.Point(3, 33)
        GroupBox702.Location = New System.Drawing.Point(3, 33)
        GroupBox703.Location = New System.Drawing.Point(3, 33)
        GroupBox704.Location = New System.Drawing.Point(3, 33)
        GroupBox705.Location = New System.Drawing.Point(3, 33)
        GroupBox706.Location = New System.Drawing.Point(3, 33)
        GroupBox707.Location = New System.Drawing.Point(3, 33)
        GroupBox708.Location = New System.Drawing.Point(3, 33)
        GroupBox709.Location = New System.Drawing.Point(3, 33)

        GroupBox701.Visible = False
        GroupBox702.Visible = False
        GroupBox703.Visible = False
        GroupBox704.Visible = False
        GroupBox705.Visible = False
        ' GroupBox706 is shown, which pairs with BankData(846) by its last digit.
        GroupBox706.Visible = True
        GroupBox707.Visible = False
        GroupBox708.Visible = False
        GroupBox709.Visible = False

        BankData(840) = 0
        BankData(841) = 0
        BankData(842) = 0
        BankData(843) = 0
        BankData(844) = 0
        BankData(845) = 0
        ' This is the single 1 among 840 to 849 after this method runs.
        BankData(846) = 1
        BankData(847) = 0
        BankData(848) = 0
        BankData(849) = 0


        ' Both entry paths, the checkbox handler and the toolbar click, end in this Changed11
        ' call.
        Call Changed11()
    End Sub

    ''' <summary>
    ''' This click is reached only from the toolbar button; the checkbox handler calls AngleWebBeam4
    ''' directly and then adds its own ChangedAll.
    ''' </summary>
    Private Sub AngleWebBeam4Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleWebBeam4Button.Click
        AngleWebBeam4()
    End Sub

    ''' <summary>
    ''' Same steps as AngleTopLeftBeam4, for GroupBox708 and BankData(848).
    ''' </summary>
    Sub AngleWebBeam4()
        ' This is the same reset list as the other angle selects, and only AngleWebBeam4Button is
        ' set to True.
        Plate0Beam4ToolStripButton.Checked = False
        Plate1Beam4ToolStripButton.Checked = False
        AngleTopLeftBeam4Button.Checked = False
        AngleBottomLeftBeam4Button.Checked = False
        AngleWebBeam4Button.Checked = True

        Plate2Beam4ToolStripButton.Checked = False
        Plate3Beam4ToolStripButton.Checked = False
        Plate4Beam4ToolStripButton.Checked = False
        Plate5Beam4ToolStripButton.Checked = False
        Plate6Beam4ToolStripButton.Checked = False

        GroupBox701.Location = New System.Drawing.Point(3, 33)
        GroupBox702.Location = New System.Drawing.Point(3, 33)
        GroupBox703.Location = New System.Drawing.Point(3, 33)
        GroupBox704.Location = New System.Drawing.Point(3, 33)
        GroupBox705.Location = New System.Drawing.Point(3, 33)
        GroupBox706.Location = New System.Drawing.Point(3, 33)
        GroupBox707.Location = New System.Drawing.Point(3, 33)
        GroupBox708.Location = New System.Drawing.Point(3, 33)
        GroupBox709.Location = New System.Drawing.Point(3, 33)

        GroupBox701.Visible = False
        GroupBox702.Visible = False
        GroupBox703.Visible = False
        GroupBox704.Visible = False
        GroupBox705.Visible = False
        GroupBox706.Visible = False
        GroupBox707.Visible = False
        ' GroupBox707 stays hidden in all three select methods here, because the web angle uses
        ' 708.
        GroupBox708.Visible = True
        GroupBox709.Visible = False

        BankData(840) = 0
        BankData(841) = 0
        BankData(842) = 0
        BankData(843) = 0
        BankData(844) = 0
        BankData(845) = 0
        BankData(846) = 0
        BankData(847) = 0
        ' Flag 848 matches GroupBox708 by last digit, so any reader of 840 to 849 finds the web
        ' angle panel selected.
        BankData(848) = 1
        BankData(849) = 0


        ' Changed11 is called after both the controls and the flags are set.
        Call Changed11()
    End Sub

    ''' <summary>
    ''' ValueChanged only stores the length. The redraw through ChangedAll waits for MouseUp, so
    ''' holding a spin arrow updates BankData on every step but redraws once, on release.
    ''' </summary>
    Private Sub AngleWebLengthBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles AngleWebLengthBeam1NumericUpDown.MouseUp
        ' Only a mouse release redraws through this handler; a value typed from the keyboard
        ' updates BankData(387) through ValueChanged but does not call ChangedAll here.
        ChangedAll()
    End Sub
    ''' <summary>
    ''' CSng turns the Decimal value into a Single. BankData(387) keeps the web angle length for
    ''' beam 1; beams 2, 3 and 4 use 587, 687 and 787.
    ''' </summary>
    Private Sub AngleWebLengthBeam1NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleWebLengthBeam1NumericUpDown.ValueChanged
        ' Single keeps about seven significant digits, so a Decimal such as 1234.5678 is stored as
        ' roughly 1234.568.
        ModuleConnections.AngleWebLengthBeam1 = CSng(AngleWebLengthBeam1NumericUpDown.Value)
        ' BankData takes the Single that was just stored, so the module field and the bank slot
        ' hold the same rounded value.
        BankData(387) = ModuleConnections.AngleWebLengthBeam1

    End Sub
    ''' <summary>
    ''' The section data is loaded before the index is stored. BankData(22) holds the beam 1 web
    ''' angle index; beams 2, 3 and 4 use 27, 32 and 37.
    ''' </summary>
    Private Sub AngleWebBeam1ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleWebBeam1ComboBox.SelectedIndexChanged
        ' If mkhControl2 is 2, this call has already redrawn and stored the index before the two
        ' lines below repeat both steps.
        AngleWebBottomBeam1(AngleWebBeam1ComboBox.SelectedIndex)
        ' SelectedIndex is -1 when nothing is selected, and that -1 is stored as it is.
        BankData(22) = AngleWebBeam1ComboBox.SelectedIndex
        ' This redraw runs after BankData(22) holds the new index, unlike the inner redraw in
        ' AngleWebBottomBeam1.
        ChangedAll()
    End Sub

    ''' <summary>
    ''' LData(Lindex) runs first. The five per-beam fields then take whatever the shared a1L, s1L,
    ''' r1L, r2L and e1L hold at that moment, so nothing may run between the load and the copies.
    ''' Lindex comes from SelectedIndex, which is -1 when the combo has no selection, and that -1
    ''' reaches LData and BankData unchanged.
    ''' </summary>
    Sub AngleWebBottomBeam1(ByVal Lindex As Object)
        ' Lindex is typed Object, so the Integer SelectedIndex arrives boxed and is passed to
        ' LData and later to BankData with no conversion here.
        LData(Lindex)
        ' a1L and s1L are read from ModuleConnections, the same module that receives the per-beam
        ' copies.
        ModuleConnections.a1LAngleWebBeam1 = ModuleConnections.a1L
        ModuleConnections.s1LAngleWebBeam1 = ModuleConnections.s1L
        ' r1L, r2L and e1L are read from ModuleBasePlate, even though their targets are
        ' ModuleConnections fields.
        ModuleConnections.r1LAngleWebBeam1 = ModuleBasePlate.r1L
        ModuleConnections.r2LAngleWebBeam1 = ModuleBasePlate.r2L
        ModuleConnections.e1LAngleWebBeam1 = ModuleBasePlate.e1L


        ' When mkhControl2 is 2 this method redraws and stores the index itself. Called from the
        ' combo handler, that means ChangedAll runs twice and BankData(22) is written twice with
        ' the same index.
        If mkhControl2 = 2 Then
            ' This redraw runs before BankData(22) is written on the next line, so it sees the
            ' index stored by an earlier call, not Lindex.
            ChangedAll()
            ' Assigning the Object stores the boxed index, so a fourth-row selection writes 3.
            BankData(22) = Lindex

        End If


    End Sub

    Private Sub AngleWebLengthBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles AngleWebLengthBeam2NumericUpDown.MouseUp
        ' As for beam 1, a mouse release redraws, while ValueChanged only stores the value.
        ChangedAll()
    End Sub
    Private Sub AngleWebLengthBeam2NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleWebLengthBeam2NumericUpDown.ValueChanged
        ' The same CSng rounding to Single applies to the beam 2 length.
        ModuleConnections.AngleWebLengthBeam2 = CSng(AngleWebLengthBeam2NumericUpDown.Value)
        BankData(587) = ModuleConnections.AngleWebLengthBeam2

    End Sub
    Private Sub AngleWebBeam2ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleWebBeam2ComboBox.SelectedIndexChanged
        ' The section is loaded and copied into the Beam2 fields before the index is stored and
        ' the view is redrawn.
        AngleWebBottomBeam2(AngleWebBeam2ComboBox.SelectedIndex)
        BankData(27) = AngleWebBeam2ComboBox.SelectedIndex
        ChangedAll()
    End Sub

    Sub AngleWebBottomBeam2(ByVal Lindex As Object)
        ' This follows the beam 1 sequence: load first, then five copies from the shared values,
        ' with no other call in between.
        LData(Lindex)
        ModuleConnections.a1LAngleWebBeam2 = ModuleConnections.a1L
        ModuleConnections.s1LAngleWebBeam2 = ModuleConnections.s1L
        ModuleConnections.r1LAngleWebBeam2 = ModuleBasePlate.r1L
        ModuleConnections.r2LAngleWebBeam2 = ModuleBasePlate.r2L
        ModuleConnections.e1LAngleWebBeam2 = ModuleBasePlate.e1L


        If mkhControl2 = 2 Then
            ' The redraw comes before the store here too, so this ChangedAll sees the earlier beam
            ' 2 index.
            ChangedAll()
            BankData(27) = Lindex

        End If


    End Sub

    Private Sub AngleWebLengthBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles AngleWebLengthBeam3NumericUpDown.MouseUp
        ' Only the mouse release redraws the beam 3 length.
        ChangedAll()
    End Sub
    Private Sub AngleWebLengthBeam3NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleWebLengthBeam3NumericUpDown.ValueChanged
        ModuleConnections.AngleWebLengthBeam3 = CSng(AngleWebLengthBeam3NumericUpDown.Value)
        BankData(687) = ModuleConnections.AngleWebLengthBeam3

    End Sub
    Private Sub AngleWebBeam3ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleWebBeam3ComboBox.SelectedIndexChanged
        ' The beam 3 combo uses the same load, store and redraw order as beam 1.
        AngleWebBottomBeam3(AngleWebBeam3ComboBox.SelectedIndex)
        BankData(32) = AngleWebBeam3ComboBox.SelectedIndex
        ChangedAll()
    End Sub

    Sub AngleWebBottomBeam3(ByVal Lindex As Object)
        ' The five Beam3 fields are copied straight after LData, as in the beam 1 method.
        LData(Lindex)
        ModuleConnections.a1LAngleWebBeam3 = ModuleConnections.a1L
        ModuleConnections.s1LAngleWebBeam3 = ModuleConnections.s1L
        ModuleConnections.r1LAngleWebBeam3 = ModuleBasePlate.r1L
        ModuleConnections.r2LAngleWebBeam3 = ModuleBasePlate.r2L
        ModuleConnections.e1LAngleWebBeam3 = ModuleBasePlate.e1L


        If mkhControl2 = 2 Then
            ' When mkhControl2 is 2, ChangedAll runs here and again in the combo handler.
            ChangedAll()
            BankData(32) = Lindex

        End If


    End Sub

    Private Sub AngleWebLengthBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles AngleWebLengthBeam4NumericUpDown.MouseUp
        ' Only the mouse release redraws the beam 4 length.
        ChangedAll()
    End Sub
    Private Sub AngleWebLengthBeam4NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleWebLengthBeam4NumericUpDown.ValueChanged
        ModuleConnections.AngleWebLengthBeam4 = CSng(AngleWebLengthBeam4NumericUpDown.Value)
        BankData(787) = ModuleConnections.AngleWebLengthBeam4

    End Sub
    Private Sub AngleWebBeam4ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleWebBeam4ComboBox.SelectedIndexChanged
        ' The beam 4 combo uses the same load, store and redraw order as the other three beams.
        AngleWebBottomBeam4(AngleWebBeam4ComboBox.SelectedIndex)
        BankData(37) = AngleWebBeam4ComboBox.SelectedIndex
        ChangedAll()
    End Sub

    Sub AngleWebBottomBeam4(ByVal Lindex As Object)
        ' The copies into the Beam4 fields read the shared values straight after LData returns.
        LData(Lindex)
        ModuleConnections.a1LAngleWebBeam4 = ModuleConnections.a1L
        ModuleConnections.s1LAngleWebBeam4 = ModuleConnections.s1L
        ModuleConnections.r1LAngleWebBeam4 = ModuleBasePlate.r1L
        ModuleConnections.r2LAngleWebBeam4 = ModuleBasePlate.r2L
        ModuleConnections.e1LAngleWebBeam4 = ModuleBasePlate.e1L


        If mkhControl2 = 2 Then
            ' The redraw runs before BankData(37) is written, matching the other three beams.
            ChangedAll()
            BankData(37) = Lindex

        End If


    End Sub

    ''' <summary>
    ''' One handler serves the En and Fa menu items. The En item's Checked state decides for both,
    ''' and both get the same image so the two language menus stay in step. Images(1) marks on and
    ''' Images(0) off, as in the design code menus.
    ''' </summary>
    Private Sub RightBeam1ToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightBeam1ToolStripMenuItemEn.Click, RightBeam1ToolStripMenuItemFa.Click
        ' The menu item's state is read before anything changes; the check box then drives
        ' RightBeam1, which sets both menu items' Checked to match the box.
        If RightBeam1ToolStripMenuItemEn.Checked = False Then
            ' When the value actually changes, this raises CheckedChanged and runs RightBeam1
            ' before the images below are set.
            RightBeam1CheckBox.Checked = True
            ' Both language menus get Images(1), so they show the same on marker.
            RightBeam1ToolStripMenuItemEn.Image = ImageList.Images(1)
            RightBeam1ToolStripMenuItemFa.Image = ImageList.Images(1)
        Else
            RightBeam1CheckBox.Checked = False
            RightBeam1ToolStripMenuItemEn.Image = ImageList.Images(0)
            RightBeam1ToolStripMenuItemFa.Image = ImageList.Images(0)
        End If

    End Sub
    Private Sub LeftBeam2ToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftBeam2ToolStripMenuItemEn.Click, LeftBeam2ToolStripMenuItemFa.Click
        ' The same toggle for beam 2, driven by the En item's state.
        If LeftBeam2ToolStripMenuItemEn.Checked = False Then
            LeftBeam2CheckBox.Checked = True
            LeftBeam2ToolStripMenuItemEn.Image = ImageList.Images(1)
            LeftBeam2ToolStripMenuItemFa.Image = ImageList.Images(1)
        Else
            LeftBeam2CheckBox.Checked = False
            LeftBeam2ToolStripMenuItemEn.Image = ImageList.Images(0)
            LeftBeam2ToolStripMenuItemFa.Image = ImageList.Images(0)
        End If

    End Sub
    Private Sub TopBeam3ToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopBeam3ToolStripMenuItemEn.Click, TopBeam3ToolStripMenuItemFa.Click
        ' The same toggle for beam 3, driven by the En item's state.
        If TopBeam3ToolStripMenuItemEn.Checked = False Then
            TopBeam3CheckBox.Checked = True
            TopBeam3ToolStripMenuItemEn.Image = ImageList.Images(1)
            TopBeam3ToolStripMenuItemFa.Image = ImageList.Images(1)
        Else
            TopBeam3CheckBox.Checked = False
            TopBeam3ToolStripMenuItemEn.Image = ImageList.Images(0)
            TopBeam3ToolStripMenuItemFa.Image = ImageList.Images(0)
        End If

    End Sub
    Private Sub BottomBeam4ToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BottomBeam4ToolStripMenuItemEn.Click, BottomBeam4ToolStripMenuItemFa.Click
        ' The same toggle for beam 4, driven by the En item's state.
        If BottomBeam4ToolStripMenuItemEn.Checked = False Then
            BottomBeam4CheckBox.Checked = True
            BottomBeam4ToolStripMenuItemEn.Image = ImageList.Images(1)
            BottomBeam4ToolStripMenuItemFa.Image = ImageList.Images(1)
        Else
            BottomBeam4CheckBox.Checked = False
            BottomBeam4ToolStripMenuItemEn.Image = ImageList.Images(0)
            BottomBeam4ToolStripMenuItemFa.Image = ImageList.Images(0)
        End If

    End Sub
    Private Sub RightBeam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightBeam1CheckBox.CheckedChanged
        ' All on/off work for beam 1 is in RightBeam1, so the menu and the twin box reach it
        ' through this handler.
        RightBeam1()
    End Sub
    Private Sub RightBeam1CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightBeam1CheckBox1.CheckedChanged
        ' The twin writes into the main box, and RightBeam1 then copies the value back; because it
        ' already matches, no further CheckedChanged fires, which ends the loop.
        RightBeam1CheckBox.Checked = RightBeam1CheckBox1.Checked
    End Sub
    Private Sub LeftBeam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftBeam2CheckBox.CheckedChanged
        LeftBeam2()
    End Sub
    Private Sub LeftBeam2CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftBeam2CheckBox1.CheckedChanged
        LeftBeam2CheckBox.Checked = LeftBeam2CheckBox1.Checked
    End Sub
    Private Sub TopBeam3CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopBeam3CheckBox.CheckedChanged
        TopBeam3()
    End Sub
    Private Sub TopBeam3CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopBeam3CheckBox1.CheckedChanged
        TopBeam3CheckBox.Checked = TopBeam3CheckBox1.Checked
    End Sub
    Private Sub BottomBeam4CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BottomBeam4CheckBox.CheckedChanged
        BottomBeam4()
    End Sub
    Private Sub BottomBeam4CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BottomBeam4CheckBox1.CheckedChanged
        BottomBeam4CheckBox.Checked = BottomBeam4CheckBox1.Checked
    End Sub
    ''' <summary>
    ''' A beam on or off: its flag (BankData 10 to 13), its check box twin, its section split buttons and
    ''' menu items follow its check box, then its tab pages and the views.
    ''' </summary>
    Sub RightBeam1()
        ' A single-line If sets the flag to 1 when checked and 0 otherwise.
        If RightBeam1CheckBox.Checked = True Then BankData(10) = 1 Else BankData(10) = 0
        ' This keeps the twin box equal to the main box; CancelButton1_Click and AddButton_Click
        ' read the twin.
        RightBeam1CheckBox1.Checked = RightBeam1CheckBox.Checked
        ' Both language split buttons are hidden along with the beam, so a beam that is off has no
        ' section button in either toolbar.
        RightBeam1ToolStripSplitButtonEn.Visible = RightBeam1CheckBox.Checked
        RightBeam1ToolStripSplitButtonFa.Visible = RightBeam1CheckBox.Checked
        RightBeam1ToolStripMenuItemEn.Checked = RightBeam1CheckBox.Checked
        RightBeam1ToolStripMenuItemFa.Checked = RightBeam1CheckBox.Checked
        ' NewTabPage1 and NewTabPage2 run before ChangedAll on every toggle of any of the four
        ' beams.
        NewTabPage1()
        NewTabPage2()
        ChangedAll()
    End Sub
    Sub LeftBeam2()
        If LeftBeam2CheckBox.Checked = True Then BankData(11) = 1 Else BankData(11) = 0
        LeftBeam2CheckBox1.Checked = LeftBeam2CheckBox.Checked
        LeftBeam2ToolStripSplitButtonEn.Visible = LeftBeam2CheckBox.Checked
        LeftBeam2ToolStripSplitButtonFa.Visible = LeftBeam2CheckBox.Checked
        LeftBeam2ToolStripMenuItemEn.Checked = LeftBeam2CheckBox.Checked
        LeftBeam2ToolStripMenuItemFa.Checked = LeftBeam2CheckBox.Checked
        NewTabPage1()
        NewTabPage2()
        ChangedAll()
    End Sub
    Sub TopBeam3()
        If TopBeam3CheckBox.Checked = True Then BankData(12) = 1 Else BankData(12) = 0
        TopBeam3CheckBox1.Checked = TopBeam3CheckBox.Checked
        TopBeam3ToolStripSplitButtonEn.Visible = TopBeam3CheckBox.Checked
        TopBeam3ToolStripSplitButtonFa.Visible = TopBeam3CheckBox.Checked
        TopBeam3ToolStripMenuItemEn.Checked = TopBeam3CheckBox.Checked
        TopBeam3ToolStripMenuItemFa.Checked = TopBeam3CheckBox.Checked
        NewTabPage1()
        NewTabPage2()
        ChangedAll()
    End Sub
    Sub BottomBeam4()
        If BottomBeam4CheckBox.Checked = True Then BankData(13) = 1 Else BankData(13) = 0
        BottomBeam4CheckBox1.Checked = BottomBeam4CheckBox.Checked
        BottomBeam4ToolStripSplitButtonEn.Visible = BottomBeam4CheckBox.Checked
        BottomBeam4ToolStripSplitButtonFa.Visible = BottomBeam4CheckBox.Checked
        BottomBeam4ToolStripMenuItemEn.Checked = BottomBeam4CheckBox.Checked
        BottomBeam4ToolStripMenuItemFa.Checked = BottomBeam4CheckBox.Checked
        NewTabPage1()
        NewTabPage2()
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Setting Checked to False raises CheckedChanged only where the box was checked. For beam 4
    ''' parts that handler writes BankData and calls ChangedAll, so each cleared part redraws once.
    ''' The column is cleared first here and set last in AddButton_Click.
    ''' </summary>
    Private Sub CancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton1.Click
        ' ColumnCheckBox is cleared before the beams, while AddButton_Click sets it after them.
        ColumnCheckBox.Checked = False

        ' The CheckBox1 twin, not the main box, decides which beams are cleared; the sync handlers
        ' above keep the two equal.
        If LeftBeam2CheckBox1.Checked = True Then

            AngleTopLeftBeam2CheckBox.Checked = False
            Plate1Beam2CheckBox.Checked = False
            Plate5Beam2CheckBox.Checked = False

            ' Beam2CheckBox turns off the beam 2 profile, in the middle of its list of parts.
            Beam2CheckBox.Checked = False

            Plate3Beam2CheckBox.Checked = False
            AngleWebBeam2CheckBox.Checked = False
            Plate4Beam2CheckBox.Checked = False
            Plate0Beam2CheckBox.Checked = False
            AngleBottomLeftBeam2CheckBox.Checked = False
            Plate2Beam2CheckBox.Checked = False
            Plate6Beam2CheckBox.Checked = False

        End If

        ' Beam 1 is cleared after beam 2, and the same order, beam 2 then 1, 3 and 4, is used by
        ' AddButton_Click.
        If RightBeam1CheckBox1.Checked = True Then

            AngleTopRightBeam1CheckBox.Checked = False
            Plate1Beam1CheckBox.Checked = False
            Plate5Beam1CheckBox.Checked = False

            Beam1CheckBox.Checked = False

            Plate3Beam1CheckBox.Checked = False
            AngleWebBeam1CheckBox.Checked = False
            Plate4Beam1CheckBox.Checked = False
            Plate0Beam1CheckBox.Checked = False
            AngleBottomRightBeam1CheckBox.Checked = False
            Plate2Beam1CheckBox.Checked = False
            Plate6Beam1CheckBox.Checked = False

        End If

        If TopBeam3CheckBox1.Checked = True Then

            AngleTopRightBeam3CheckBox.Checked = False
            Plate1Beam3CheckBox.Checked = False
            Plate5Beam3CheckBox.Checked = False

            ' DrawBeam3Vertical23 and both horizontal beam 3 draws test Beam3CheckBox, so clearing
            ' it stops the beam 3 profiles and centre lines from being drawn.
            Beam3CheckBox.Checked = False

            Plate3Beam3CheckBox.Checked = False
            AngleWebBeam3CheckBox.Checked = False
            Plate4Beam3CheckBox.Checked = False
            Plate0Beam3CheckBox.Checked = False
            AngleBottomRightBeam3CheckBox.Checked = False
            Plate2Beam3CheckBox.Checked = False
            Plate6Beam3CheckBox.Checked = False

        End If

        If BottomBeam4CheckBox1.Checked = True Then
            ' Seven of the beam 4 boxes cleared here have handlers in this file, and each writes
            ' its flag as 0 and calls ToolStripButtonBeam4 and ChangedAll.
            AngleTopLeftBeam4CheckBox.Checked = False
            Plate1Beam4CheckBox.Checked = False
            Plate5Beam4CheckBox.Checked = False


            ' Beam4CheckBox is cleared in the middle of the beam 4 parts, the same place the other
            ' beams clear their profile box.
            Beam4CheckBox.Checked = False

            Plate3Beam4CheckBox.Checked = False
            AngleWebBeam4CheckBox.Checked = False
            Plate4Beam4CheckBox.Checked = False
            Plate0Beam4CheckBox.Checked = False
            AngleBottomLeftBeam4CheckBox.Checked = False
            Plate2Beam4CheckBox.Checked = False
            Plate6Beam4CheckBox.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' Turns on every part of each beam whose CheckBox1 is ticked, then the column last. Only boxes
    ''' that actually change raise CheckedChanged, so parts already on are not reprocessed.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click

        ' A beam whose twin box is unticked keeps its parts as they are, on or off.
        If LeftBeam2CheckBox1.Checked = True Then

            AngleTopLeftBeam2CheckBox.Checked = True
            Plate1Beam2CheckBox.Checked = True
            Plate5Beam2CheckBox.Checked = True

            ' Beam2CheckBox is turned on in the same place in the list as it is cleared by the
            ' cancel button.
            Beam2CheckBox.Checked = True

            Plate3Beam2CheckBox.Checked = True
            AngleWebBeam2CheckBox.Checked = True
            Plate4Beam2CheckBox.Checked = True
            Plate0Beam2CheckBox.Checked = True
            AngleBottomLeftBeam2CheckBox.Checked = True
            Plate2Beam2CheckBox.Checked = True
            Plate6Beam2CheckBox.Checked = True

        End If

        If RightBeam1CheckBox1.Checked = True Then
            AngleTopRightBeam1CheckBox.Checked = True
            Plate1Beam1CheckBox.Checked = True
            Plate5Beam1CheckBox.Checked = True
            ' Beam 1's list has no blank lines but sets the same eleven boxes as the other beams.
            Beam1CheckBox.Checked = True
            Plate3Beam1CheckBox.Checked = True
            AngleWebBeam1CheckBox.Checked = True
            Plate4Beam1CheckBox.Checked = True
            Plate0Beam1CheckBox.Checked = True
            AngleBottomRightBeam1CheckBox.Checked = True
            Plate2Beam1CheckBox.Checked = True
            Plate6Beam1CheckBox.Checked = True
        End If

        If TopBeam3CheckBox1.Checked = True Then
            AngleTopRightBeam3CheckBox.Checked = True
            Plate1Beam3CheckBox.Checked = True
            Plate5Beam3CheckBox.Checked = True

            ' Turning on Beam3CheckBox lets the beam 3 draw methods produce its profiles and
            ' centre lines again.
            Beam3CheckBox.Checked = True

            Plate3Beam3CheckBox.Checked = True
            AngleWebBeam3CheckBox.Checked = True
            Plate4Beam3CheckBox.Checked = True
            Plate0Beam3CheckBox.Checked = True
            AngleBottomRightBeam3CheckBox.Checked = True
            Plate2Beam3CheckBox.Checked = True
            Plate6Beam3CheckBox.Checked = True
        End If

        If BottomBeam4CheckBox1.Checked = True Then
            ' Each beam 4 part with a handler here opens its own panel as it turns on, so the
            ' panel left showing is that of the last part in this list that changed.
            AngleTopLeftBeam4CheckBox.Checked = True
            Plate1Beam4CheckBox.Checked = True
            Plate5Beam4CheckBox.Checked = True

            Beam4CheckBox.Checked = True

            Plate3Beam4CheckBox.Checked = True
            AngleWebBeam4CheckBox.Checked = True
            Plate4Beam4CheckBox.Checked = True
            Plate0Beam4CheckBox.Checked = True
            AngleBottomLeftBeam4CheckBox.Checked = True
            Plate2Beam4CheckBox.Checked = True
            Plate6Beam4CheckBox.Checked = True
        End If
        ' The column is turned on only after every selected beam's parts are set.
        ColumnCheckBox.Checked = True

    End Sub

    Private Sub ExportToolStripMenuItemEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItemEn.Click
        ' Both language menu items lead to the same ExportToAutoCad method.
        ExportToAutoCad()
    End Sub
    Private Sub ExportToolStripMenuItemFa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItemFa.Click
        ExportToAutoCad()
    End Sub

    ''' <summary>
    ''' Asks for the .dxf file and hands its name to ExportDrawing, which writes the drawing there:
    ''' OpenMode.Output creates the file or truncates an existing one, and its file number 1 is
    ''' fixed, so it throws if number 1 is already open in this program. Cancelling, or an empty
    ''' name, leaves ExportConnectionName unchanged and writes nothing.
    ''' </summary>
    Sub ExportToAutoCad()
        Dim TmpSaveFile As New SaveFileDialog
        TmpSaveFile.Title = "Export to AutoCad"
        TmpSaveFile.Filter = "AutoCad(*.dxf)|*.dxf"
        ' Only OK continues; any other result leaves everything unchanged.
        If TmpSaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Len(TmpSaveFile.FileName) = 0 Then Exit Sub
            ' ExportDrawing takes no arguments, so the path reaches it only through the
            ' ExportConnectionName field set here.
            ExportConnectionName = TmpSaveFile.FileName
            Call ExportDrawing()
        End If
    End Sub

    Private Sub MenuItemGridLineEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemGridLineEn.Click
        ' Both language items toggle through GridLine.
        Call GridLine()
    End Sub
    Private Sub MenuItemGridLineFa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemGridLineFa.Click
        Call GridLine()
    End Sub

    ''' <summary>
    ''' The En item's state decides. Both items and BankData(97) are set to the opposite: 1 for grid
    ''' lines on, 0 for off.
    ''' </summary>
    Sub GridLine()
        ' The En item decides and the Fa item is forced to match, so if the two ever differ, for
        ' example En checked and Fa not, the next click sets both to unchecked.
        If MenuItemGridLineEn.Checked = True Then
            MenuItemGridLineEn.Checked = False
            MenuItemGridLineFa.Checked = False
            ' BankData(97) stores the grid line state as 0 or 1.
            BankData(97) = 0

        Else
            MenuItemGridLineEn.Checked = True
            MenuItemGridLineFa.Checked = True
            BankData(97) = 1

        End If
    End Sub

    Private Sub AISCToolStripMenuItemEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AISCToolStripMenuItemEn.Click
        ' Both language items select AISC through one method.
        Call AISC()
    End Sub
    Private Sub AISCToolStripMenuItemFa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AISCToolStripMenuItemFa.Click
        Call AISC()
    End Sub

    ''' <summary>
    ''' Acts only when AISC is not already selected, so a repeat click changes nothing. BankData(90)
    ''' to (92) hold a one-hot code choice: 90 AISC, 91 IRAN, 92 LRFD.
    ''' </summary>
    Sub AISC()
        ' Images and Checked are set only on a change, so a second click on AISC leaves the
        ' images, the flags and DesignCode as they are.
        If AISCToolStripMenuItemEn.Checked = False Then
            ' Images(1) marks the chosen code in both language menus, and Images(0) marks the
            ' other two.
            AISCToolStripMenuItemEn.Image = ImageList.Images(1)
            IRANToolStripMenuItemEn.Image = ImageList.Images(0)
            LRFDToolStripMenuItemEn.Image = ImageList.Images(0)
            AISCToolStripMenuItemFa.Image = ImageList.Images(1)
            IRANToolStripMenuItemFa.Image = ImageList.Images(0)
            LRFDToolStripMenuItemFa.Image = ImageList.Images(0)

            ' Checked is set on all six items, so both menus show one code checked.
            AISCToolStripMenuItemEn.Checked = True
            IRANToolStripMenuItemEn.Checked = False
            LRFDToolStripMenuItemEn.Checked = False
            AISCToolStripMenuItemFa.Checked = True
            IRANToolStripMenuItemFa.Checked = False
            LRFDToolStripMenuItemFa.Checked = False

            ' The leading space is part of the stored value; anything that compares or
            ' concatenates DesignCode sees it.
            DesignCode = " AISC"

            ' Exactly one of 90, 91 and 92 is 1 after this block.
            BankData(90) = 1
            BankData(91) = 0
            BankData(92) = 0

        End If


    End Sub

    Private Sub IRANToolStripMenuItemEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IRANToolStripMenuItemEn.Click
        Call IRAN()
    End Sub
    Private Sub IRANToolStripMenuItemFa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IRANToolStripMenuItemFa.Click
        Call IRAN()
    End Sub

    ''' <summary>
    ''' Same guard and layout as AISC; BankData(91) becomes the single 1.
    ''' </summary>
    Sub IRAN()
        ' The guard skips all the work when IRAN is already checked in the En menu.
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

            ' The value has a leading space, as with AISC and LRFD.
            DesignCode = " IRAN"

            BankData(90) = 0
            BankData(91) = 1
            BankData(92) = 0

        End If
    End Sub

    Private Sub LRFDToolStripMenuItemEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LRFDToolStripMenuItemEn.Click
        ' This is the only click handler for LRFD in this file.
        Call LRFD()
    End Sub

    ''' <summary>
    ''' Unlike AISC and IRAN this has no already-selected check, so a repeat click re-applies the
    ''' same state. Only the En menu item is wired to it here.
    ''' </summary>
    Sub LRFD()
        ' There is no guard here, so every call rewrites all six images, all six Checked states,
        ' DesignCode and the three flags.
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

        ' The value keeps the same leading-space form as the other two codes.
        DesignCode = " LRFD"

        ' The flags end as 0, 0, 1 for 90, 91 and 92.
        BankData(90) = 0
        BankData(91) = 0
        BankData(92) = 1

    End Sub


End Class
