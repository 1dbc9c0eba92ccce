' Handles the column part of a beam-column connection form: choosing one of six column
' cross-section types, editing column dimensions, storing project header text and forwarding file
' commands. Each type has two menu items and three toolbar buttons (an English menu and strip, a
' Fa menu and strip, and a second English strip), and each of them routes to one routine per type.
' That routine sets up the panels, checks that type in every control set, writes a one-hot flag
' into BankData(109) to BankData(114) and then calls ChangedAll. Dimension spinners copy their
' values into shared fields and BankData on ValueChanged, several only when mkhControl1 is 2,
' while ChangedAll runs on MouseUp.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every keystroke copies the whole current text into BankData(801), so the slot always holds
    ''' the latest text and there is no separate commit step. The three handlers below do the same
    ''' for slots 802, 803 and 804. None of these handlers calls ChangedAll, so editing header text
    ''' never triggers a recalculation.
    ''' </summary>
    Private Sub Project_TextChanged(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles Project.TextChanged

        BankData(801) = Project.Text

    End Sub
    Private Sub Consulting_TextChanged(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles Consulting.TextChanged

        ' Slot 802 is overwritten with the full text on each change, not appended to.
        BankData(802) = Consulting.Text

    End Sub
    Private Sub Titel_TextChanged(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles Titel.TextChanged

        BankData(803) = Titel.Text

    End Sub
    Private Sub nDWG_TextChanged(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles nDWG.TextChanged

        BankData(804) = nDWG.Text

    End Sub

    ''' <summary>
    ''' New, Open, Save and Save As each exist as several menu items and toolbar buttons, and every
    ''' handler in this group only forwards to one shared routine. Behavior for these commands must
    ''' therefore be changed in ToolbarNew, ToolbarOpen, ToolBarSave or SaveAsMenuItem, not in the
    ''' handlers.
    ''' </summary>
    Private Sub NewToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles NewToolStripMenuItemEn.Click
        ToolbarNew()
    End Sub
    Private Sub NewToolStripButtonEn_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles NewToolStripButtonEn.Click
        ToolbarNew()
    End Sub
    Private Sub NewToolStripButtonFa_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles NewToolStripButtonFa.Click
        ToolbarNew()
    End Sub
    Private Sub OpenToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles OpenToolStripMenuItemEn.Click
        ToolbarOpen()
    End Sub
    Private Sub OpenToolStripButtonEn_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles OpenToolStripButtonEn.Click
        ToolbarOpen()
    End Sub
    Private Sub OpenToolStripButtonfa_Click(ByVal sender As System.Object, _
                                                  ByVal e As System.EventArgs) _
                                                  Handles OpenToolStripButtonFa.Click
        ToolbarOpen()
    End Sub
    ''' <summary>
    ''' The Save handlers cover both toolbar strips and both menus; all four reach the same
    ''' ToolBarSave routine.
    ''' </summary>
    Private Sub SaveToolStripButtonEn_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles SaveToolStripButtonEn.Click
        ToolBarSave()
    End Sub
    Private Sub SaveToolStripButtonfa_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles SaveToolStripButtonFa.Click
        ToolBarSave()
    End Sub
    Private Sub SaveToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles SaveToolStripMenuItemEn.Click
        ToolBarSave()
    End Sub
    Private Sub SaveToolStripMenuItemfa_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles SaveToolStripMenuItemFa.Click
        ToolBarSave()
    End Sub
    ''' <summary>
    ''' This handler is attached to the Fa menu item and the next one to the En item, whatever their
    ''' names say; both call SaveAsMenuItem, so the pairing makes no difference to the result.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
                                                Handles SaveAsToolStripMenuItemFa.Click
        SaveAsMenuItem()
    End Sub
    Private Sub SaveAsToolStripMenuItemfa_Click(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
                                                Handles SaveAsToolStripMenuItemEn.Click
        SaveAsMenuItem()
    End Sub
    Private Sub CalcToolStripButtonEn_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles CalcToolStripButtonEn.Click
        ' Shell starts calc.exe, found through the normal executable search path, and gives its
        ' window focus. The returned process ID is discarded and the form does not wait for the
        ' calculator to exit.
        Shell("calc.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub ExitToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles ExitToolStripMenuItemEn.Click

        ' Close goes through the form's normal closing sequence, so any closing logic the form has
        ' still runs; the Fa exit item below does exactly the same.
        Me.Close()

    End Sub

    Private Sub ExitToolStripMenuItemFa_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles ExitToolStripMenuItemFa.Click

        Me.Close()

    End Sub
    ''' <summary>
    ''' The IPB column type can be chosen from five controls: the En and Fa menu items and three
    ''' toolbar buttons, all of which call ColumnTypeIPB.
    ''' </summary>
    Private Sub ColumnTypeIPBToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
                                                Handles ColumnTypeIPBToolStripMenuItemEn.Click
        ColumnTypeIPB()
    End Sub
    Private Sub ColumnTypeIPBToolStripMenuItemfa_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles ColumnTypeIPBToolStripMenuItemFa.Click
        ColumnTypeIPB()
    End Sub
    Private Sub IPBColumnToolStripButtonEn_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles IPBColumnToolStripButtonEn.Click
        ColumnTypeIPB()
    End Sub
    Private Sub IPBColumnToolStripButtonfa_Click(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) _
                                                   Handles IPBColumnToolStripButtonFa.Click
        ColumnTypeIPB()
    End Sub
    Private Sub IPBToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPBColumnToolStripButton2En.Click

        ColumnTypeIPB()

    End Sub
    ''' <summary>
    ''' Switches the form to the IPB column type. The steps follow the same order as the other five
    ''' type routines: copy the type icon onto the split buttons and parent menu items, set
    ''' visibility and enabled states, check this type in each of the five control sets and clear
    ''' the others, write the flags, load the section data for the current combo index, and only
    ''' then call ChangedAll so it sees the finished state.
    ''' </summary>
    Sub ColumnTypeIPB()

        ' The split buttons and the parent menu items take the image of this type's toolbar
        ' button, so the parent control always shows the icon of the last type picked.
        Me.ColumnToolStripSplitButtonEn.Image = IPBColumnToolStripButtonEn.Image
        Me.ColumnToolStripSplitButtonFa.Image = IPBColumnToolStripButtonFa.Image
        Me.ColumnTypeToolStripMenuItemEn.Image = IPBColumnToolStripButtonEn.Image
        Me.ColumnTypeToolStripMenuItemFa.Image = IPBColumnToolStripButtonFa.Image
        ' MenuItem
        ColumnTypeIPBToolStripMenuItemEn.Checked = True

        ' The rolled-section panel GroupBox200 is shown and the built-up panel GroupBox201 hidden.
        ' For IPB only the IPB combo is shown, and the spacing spinner and AxisToAxis are
        ' disabled, whereas the two IPE types enable them.
        GroupBox200.Visible = True
        GroupBox201.Visible = False
        ColumnIPBComboBox.Visible = True
        SectinNumber.Enabled = True
        ColumnIPBComboBox.Enabled = True
        ColumnIPEComboBox.Visible = False
        DistColumnNumericUpDown.Enabled = False
        AxisToAxis.Enabled = False
        ' Enabled is a Boolean, so the 1 written here becomes True through Visual Basic's implicit
        ' conversion. ColumnTypePlusI writes 0 (False) to these same controls, and every other
        ' type routine writes 1 again, so leaving PlusI re-enables them.
        bSCBottomBeam2LeftNumericUpDown.Enabled = 1
        bSCBottomBeam2RightNumericUpDown.Enabled = 1
        b1SCBottomBeam2RightNumericUpDown.Enabled = 1
        h1SCBottomBeam2RightNumericUpDown.Enabled = 1
        Label16.Enabled = 1

        ' This item was already checked a few lines above; repeating the assignment changes
        ' nothing.
        ColumnTypeIPBToolStripMenuItemEn.Checked = True

        ' Each of the five control sets (En menu, Fa menu, En strip, Fa strip, second En strip)
        ' gets exactly one checked entry. The routines set the checks themselves instead of
        ' relying on automatic radio behavior, so a new column type needs a line added in every
        ' set in all six routines.
        ColumnType2IPEToolStripMenuItemEn.Checked = False
        ColumnType3IPEToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = False

        ' Menu Checked.
        ColumnTypeIPBToolStripMenuItemFa.Checked = True
        ColumnType2IPEToolStripMenuItemFa.Checked = False
        ColumnType3IPEToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemFa.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonEn.Checked = True
        IPE2ColumnToolStripButtonEn.Checked = False
        IPE3ColumnToolStripButtonEn.Checked = False
        BoxColumnToolStripButtonEn.Checked = False
        IColumnToolStripButtonEn.Checked = False
        PlusIColumnToolStripButtonEn.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonFa.Checked = True
        IPE2ColumnToolStripButtonFa.Checked = False
        IPE3ColumnToolStripButtonFa.Checked = False
        BoxColumnToolStripButtonFa.Checked = False
        IColumnToolStripButtonFa.Checked = False
        PlusIColumnToolStripButtonFa.Checked = False
        ' Toolbar Checked.
        IPBColumnToolStripButton2En.Checked = True
        IPE2ColumnToolStripButton2En.Checked = False
        IPE3ColumnToolStripButton2En.Checked = False
        BOXColumnToolStripButton2En.Checked = False
        IColumnToolStripButton2En.Checked = False
        PlusIColumnToolStripButton2En.Checked = False

        ' The slots form a one-hot flag for the column type: 109 IPB, 110 two IPE, 111 three IPE,
        ' 112 Box, 113 I, 114 PlusI. Exactly one holds 1 after any type routine, which lets other
        ' code read the chosen type straight from BankData.
        BankData(109) = 1
        BankData(110) = 0
        BankData(111) = 0
        BankData(112) = 0
        BankData(113) = 0
        BankData(114) = 0

        ' The combo's current SelectedIndex is passed as is; it is -1 when no entry is selected,
        ' and IPBColumn receives that value unchanged. Choosing the type does not write
        ' BankData(14); only the combo's own change handler does.
        IPBColumn(ColumnIPBComboBox.SelectedIndex)

        ChangedAll()

    End Sub
    ''' <summary>
    ''' Like IPB, the two-IPE type is reachable from five controls that all call ColumnType2IPE.
    ''' </summary>
    Private Sub IPE2ColumnToolStripButtonEn_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles IPE2ColumnToolStripButtonEn.Click
        ColumnType2IPE()
    End Sub
    Private Sub IPE2ColumnToolStripButtonfa_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles IPE2ColumnToolStripButtonFa.Click
        ColumnType2IPE()
    End Sub
    Private Sub IPEToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPE2ColumnToolStripButton2En.Click

        ColumnType2IPE()

    End Sub

    Private Sub ColumnType2IPEToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
                                                Handles ColumnType2IPEToolStripMenuItemEn.Click
        ColumnType2IPE()
    End Sub
    Private Sub ColumnType2IPEToolStripMenuItemfa_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles ColumnType2IPEToolStripMenuItemFa.Click
        ColumnType2IPE()
    End Sub
    ''' <summary>
    ''' Switches to the two-IPE column type. It keeps GroupBox200 but swaps the IPB combo for the
    ''' IPE combo and enables the spacing spinner and AxisToAxis. It then sets flag 110 and loads
    ''' the IPE section for the current index before calling ChangedAll.
    ''' </summary>
    Sub ColumnType2IPE()

        Me.ColumnToolStripSplitButtonEn.Image = IPE2ColumnToolStripButtonEn.Image
        Me.ColumnToolStripSplitButtonFa.Image = IPE2ColumnToolStripButtonFa.Image
        Me.ColumnTypeToolStripMenuItemEn.Image = IPE2ColumnToolStripButtonEn.Image
        Me.ColumnTypeToolStripMenuItemFa.Image = IPE2ColumnToolStripButtonFa.Image

        GroupBox200.Visible = True
        GroupBox201.Visible = False
        ColumnIPBComboBox.Visible = False
        SectinNumber.Enabled = True
        ColumnIPEComboBox.Visible = True
        ColumnIPEComboBox.Enabled = True
        ' Enabling the spacing spinner lets the user change a11, which
        ' DistColumnNumericUpDown_ValueChanged uses to compute the limits of
        ' bFPlateColumnNumericUpDown for the two IPE types.
        DistColumnNumericUpDown.Enabled = True
        AxisToAxis.Enabled = True
        bSCBottomBeam2LeftNumericUpDown.Enabled = 1
        bSCBottomBeam2RightNumericUpDown.Enabled = 1
        b1SCBottomBeam2RightNumericUpDown.Enabled = 1
        h1SCBottomBeam2RightNumericUpDown.Enabled = 1
        Label16.Enabled = 1

        ColumnTypeIPBToolStripMenuItemEn.Checked = False
        ' The second English strip's buttons set here are the ones
        ' DistColumnNumericUpDown_ValueChanged tests to decide which plate-width formula applies,
        ' so these checks must stay in step with the chosen type.
        ColumnType2IPEToolStripMenuItemEn.Checked = True
        ColumnType3IPEToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = False

        ' Menu Checked.
        ColumnTypeIPBToolStripMenuItemFa.Checked = False
        ColumnType2IPEToolStripMenuItemFa.Checked = True
        ColumnType3IPEToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemFa.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonEn.Checked = False
        IPE2ColumnToolStripButtonEn.Checked = True
        IPE3ColumnToolStripButtonEn.Checked = False
        BoxColumnToolStripButtonEn.Checked = False
        IColumnToolStripButtonEn.Checked = False
        PlusIColumnToolStripButtonEn.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonFa.Checked = False
        IPE2ColumnToolStripButtonFa.Checked = True
        IPE3ColumnToolStripButtonFa.Checked = False
        BoxColumnToolStripButtonFa.Checked = False
        IColumnToolStripButtonFa.Checked = False
        PlusIColumnToolStripButtonFa.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButton2En.Checked = False
        IPE2ColumnToolStripButton2En.Checked = True
        IPE3ColumnToolStripButton2En.Checked = False
        BOXColumnToolStripButton2En.Checked = False
        IColumnToolStripButton2En.Checked = False
        PlusIColumnToolStripButton2En.Checked = False

        BankData(109) = 0
        BankData(110) = 1
        BankData(111) = 0
        BankData(112) = 0
        BankData(113) = 0
        BankData(114) = 0

        ' IPEColumn runs before ChangedAll so that the recalculation uses the section data for the
        ' shown index; as with IPB, an unselected combo passes -1.
        IPEColumn(ColumnIPEComboBox.SelectedIndex)

        ChangedAll()

    End Sub

    ''' <summary>
    ''' Runs whenever the IPB section changes, whether from the user or from code that sets
    ''' SelectedIndex. IPBColumn is called first, then the index is stored in BankData(14), then
    ''' ChangedAll recalculates.
    ''' </summary>
    Private Sub ColumnIPBComboBox_SelectedIndexChanged(ByVal sender As System.Object, _
                                                     ByVal e As System.EventArgs) _
                                                     Handles ColumnIPBComboBox.SelectedIndexChanged

        ' The section is loaded before ChangedAll so the recalculation works with the new
        ' section's values.
        IPBColumn(ColumnIPBComboBox.SelectedIndex)

        BankData(14) = ColumnIPBComboBox.SelectedIndex

        ChangedAll()

    End Sub
    ''' <summary>
    ''' Loads the chosen IPE section, stores its index in BankData(15), and then makes sure the
    ''' spacing a11 is not smaller than bPColumn as it stands after IPEColumn has run.
    ''' </summary>
    Private Sub ColumnIPEComboBox_SelectedIndexChanged(ByVal sender As System.Object, _
                                                     ByVal e As System.EventArgs) _
                                                     Handles ColumnIPEComboBox.SelectedIndexChanged

        IPEColumn(ColumnIPEComboBox.SelectedIndex)

        BankData(15) = ColumnIPEComboBox.SelectedIndex

        ' For example, with a11 at 80 and bPColumn at 100 after the new section is loaded, a11
        ' becomes 100 and the spinner is set to 100. The assignment raises
        ' DistColumnNumericUpDown_ValueChanged, which recomputes the plate-width limits.
        ' NumericUpDown rejects a Value outside its Minimum and Maximum with an exception, so
        ' bPColumn must fall inside the spinner's range.
        If a11 < bPColumn Then

            a11 = bPColumn

            DistColumnNumericUpDown.Value = System.Convert.ToDecimal(a11)

        End If

        ' ChangedAll comes after the clamp so that it uses the corrected spacing.
        ChangedAll()

    End Sub
    ''' <summary>
    ''' The three-IPE type is reachable from five controls that all call ColumnType3IPE.
    ''' </summary>
    Private Sub IPE3ColumnToolStripButtonEn_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles IPE3ColumnToolStripButtonEn.Click
        ColumnType3IPE()
    End Sub
    Private Sub IPE3ColumnToolStripButtonfa_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles IPE3ColumnToolStripButtonFa.Click
        ColumnType3IPE()
    End Sub
    Private Sub IPE3ToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPE3ColumnToolStripButton2En.Click

        ColumnType3IPE()

    End Sub

    Private Sub ColumnType3IPEToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles ColumnType3IPEToolStripMenuItemEn.Click
        ColumnType3IPE()
    End Sub
    Private Sub ColumnType3IPEToolStripMenuItemfa_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles ColumnType3IPEToolStripMenuItemFa.Click
        ColumnType3IPE()
    End Sub
    ''' <summary>
    ''' Switches to the three-IPE column type. Its panel and control settings match ColumnType2IPE
    ''' line for line; the two types differ in flag 111, in the checked entries, and in the
    ''' plate-width limits that DistColumnNumericUpDown_ValueChanged computes for each.
    ''' </summary>
    Sub ColumnType3IPE()

        Me.ColumnToolStripSplitButtonEn.Image = IPE3ColumnToolStripButtonEn.Image
        Me.ColumnToolStripSplitButtonFa.Image = IPE3ColumnToolStripButtonFa.Image
        Me.ColumnTypeToolStripMenuItemEn.Image = IPE3ColumnToolStripButtonEn.Image
        Me.ColumnTypeToolStripMenuItemFa.Image = IPE3ColumnToolStripButtonFa.Image

        GroupBox200.Visible = True
        GroupBox201.Visible = False
        ColumnIPBComboBox.Visible = False
        SectinNumber.Enabled = True
        ColumnIPEComboBox.Visible = True
        ColumnIPEComboBox.Enabled = True
        DistColumnNumericUpDown.Enabled = True
        AxisToAxis.Enabled = True
        bSCBottomBeam2LeftNumericUpDown.Enabled = 1
        bSCBottomBeam2RightNumericUpDown.Enabled = 1
        b1SCBottomBeam2RightNumericUpDown.Enabled = 1
        h1SCBottomBeam2RightNumericUpDown.Enabled = 1
        Label16.Enabled = 1

        ColumnTypeIPBToolStripMenuItemEn.Checked = False
        ColumnType2IPEToolStripMenuItemEn.Checked = False
        ColumnType3IPEToolStripMenuItemEn.Checked = True
        ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = False

        ' Menu Checked.
        ColumnTypeIPBToolStripMenuItemFa.Checked = False
        ColumnType2IPEToolStripMenuItemFa.Checked = False
        ColumnType3IPEToolStripMenuItemFa.Checked = True
        ColumnTypePlateGirderBoxToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemFa.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonEn.Checked = False
        IPE2ColumnToolStripButtonEn.Checked = False
        IPE3ColumnToolStripButtonEn.Checked = True
        BoxColumnToolStripButtonEn.Checked = False
        IColumnToolStripButtonEn.Checked = False
        PlusIColumnToolStripButtonEn.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonFa.Checked = False
        IPE2ColumnToolStripButtonFa.Checked = False
        IPE3ColumnToolStripButtonFa.Checked = True
        BoxColumnToolStripButtonFa.Checked = False
        IColumnToolStripButtonFa.Checked = False
        PlusIColumnToolStripButtonFa.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButton2En.Checked = False
        IPE2ColumnToolStripButton2En.Checked = False
        IPE3ColumnToolStripButton2En.Checked = True
        BOXColumnToolStripButton2En.Checked = False
        IColumnToolStripButton2En.Checked = False
        PlusIColumnToolStripButton2En.Checked = False

        BankData(109) = 0
        BankData(110) = 0
        BankData(111) = 1
        BankData(112) = 0
        BankData(113) = 0
        BankData(114) = 0

        ' Both IPE types use the same IPE combo and IPEColumn routine, so switching between them
        ' keeps the chosen section.
        IPEColumn(ColumnIPEComboBox.SelectedIndex)

        ChangedAll()

    End Sub
    ''' <summary>
    ''' The Box column type is reachable from both menus and all three toolbar strips, each calling
    ''' ColumnTypeBox.
    ''' </summary>
    Private Sub ColumnTypePlateGirderBoxToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles ColumnTypePlateGirderBoxToolStripMenuItemEn.Click
        ColumnTypeBox()
    End Sub
    Private Sub ColumnTypePlateGirderBoxToolStripMenuItemfa1_Click(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles ColumnTypePlateGirderBoxToolStripMenuItemFa.Click
        ColumnTypeBox()
    End Sub
    Private Sub BoxColumnToolStripButtonEn_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles BoxColumnToolStripButtonEn.Click
        ColumnTypeBox()
    End Sub
    Private Sub BoxColumnToolStripButtonfa_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles BoxColumnToolStripButtonFa.Click
        ColumnTypeBox()
    End Sub
    Private Sub BOXToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BOXColumnToolStripButton2En.Click

        ColumnTypeBox()

    End Sub

    ''' <summary>
    ''' Switches to the built-up Box column type. It hides GroupBox200, moves GroupBox201 into place
    ''' and shows it, and disables the rolled-section combos and spacing controls. Unlike the rolled
    ''' types it calls no section lookup, so ChangedAll works from the values already held by the
    ''' built-up plate fields.
    ''' </summary>
    Sub ColumnTypeBox()

        Me.ColumnToolStripSplitButtonEn.Image = BoxColumnToolStripButtonEn.Image
        Me.ColumnToolStripSplitButtonFa.Image = BoxColumnToolStripButtonFa.Image
        Me.ColumnTypeToolStripMenuItemEn.Image = BoxColumnToolStripButtonEn.Image
        Me.ColumnTypeToolStripMenuItemFa.Image = BoxColumnToolStripButtonFa.Image

        GroupBox200.Visible = False
        GroupBox201.Visible = True
        Dim PanelLocation As New System.Drawing.Point(3, 33)

        GroupBox201.Location = PanelLocation
        ColumnIPBComboBox.Enabled = False
        SectinNumber.Enabled = False
        ColumnIPEComboBox.Enabled = False
        DistColumnNumericUpDown.Enabled = False
        AxisToAxis.Enabled = False
        ' Box is the only type that enables these two web thickness controls; ColumnTypeI and
        ' ColumnTypePlusI disable them, and the rolled types leave them as they were.
        tWboxIColumnNumericUpDown.Enabled = True
        thicknessWeb2.Enabled = True
        bSCBottomBeam2LeftNumericUpDown.Enabled = 1
        bSCBottomBeam2RightNumericUpDown.Enabled = 1
        b1SCBottomBeam2RightNumericUpDown.Enabled = 1
        h1SCBottomBeam2RightNumericUpDown.Enabled = 1
        Label16.Enabled = 1

        ColumnTypeIPBToolStripMenuItemEn.Checked = False
        ColumnType2IPEToolStripMenuItemEn.Checked = False
        ColumnType3IPEToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True
        ColumnTypePlateGirderIToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = False

        ' Menu Checked.
        ColumnTypeIPBToolStripMenuItemFa.Checked = False
        ColumnType2IPEToolStripMenuItemFa.Checked = False
        ColumnType3IPEToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemFa.Checked = True
        ColumnTypePlateGirderIToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemFa.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonEn.Checked = False
        IPE2ColumnToolStripButtonEn.Checked = False
        IPE3ColumnToolStripButtonEn.Checked = False
        BoxColumnToolStripButtonEn.Checked = True
        IColumnToolStripButtonEn.Checked = False
        PlusIColumnToolStripButtonEn.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonFa.Checked = False
        IPE2ColumnToolStripButtonFa.Checked = False
        IPE3ColumnToolStripButtonFa.Checked = False
        BoxColumnToolStripButtonFa.Checked = True
        IColumnToolStripButtonFa.Checked = False
        PlusIColumnToolStripButtonFa.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButton2En.Checked = False
        IPE2ColumnToolStripButton2En.Checked = False
        IPE3ColumnToolStripButton2En.Checked = False
        BOXColumnToolStripButton2En.Checked = True
        IColumnToolStripButton2En.Checked = False
        PlusIColumnToolStripButton2En.Checked = False

        ' Flag 112 marks Box; slots 109 to 114 still hold exactly one 1.
        BankData(109) = 0
        BankData(110) = 0
        BankData(111) = 0
        BankData(112) = 1
        BankData(113) = 0
        BankData(114) = 0

        ChangedAll()


    End Sub

    Private Sub IColumnToolStripButtonEn_Click(ByVal sender As System.Object, _
                                                  ByVal e As System.EventArgs) _
                                                  Handles IColumnToolStripButtonEn.Click
        ColumnTypeI()
    End Sub
    Private Sub IColumnToolStripButtonfa_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles IColumnToolStripButtonFa.Click
        ColumnTypeI()
    End Sub
    Private Sub IToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IColumnToolStripButton2En.Click

        ColumnTypeI()

    End Sub
    Private Sub ColumnTypePlateGirderIToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles ColumnTypePlateGirderIToolStripMenuItemEn.Click
        ColumnTypeI()
    End Sub
    Private Sub ColumnTypePlateGirderIToolStripMenuItemfa_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles ColumnTypePlateGirderIToolStripMenuItemFa.Click
        ColumnTypeI()
    End Sub

    Sub ColumnTypeI()

        Me.ColumnToolStripSplitButtonEn.Image = IColumnToolStripButtonEn.Image
        Me.ColumnToolStripSplitButtonFa.Image = IColumnToolStripButtonFa.Image
        Me.ColumnTypeToolStripMenuItemEn.Image = IColumnToolStripButtonEn.Image
        Me.ColumnTypeToolStripMenuItemFa.Image = IColumnToolStripButtonFa.Image

        GroupBox200.Visible = False
        GroupBox201.Visible = True
        Dim PanelLocation As New System.Drawing.Point(3, 33)

        GroupBox201.Location = PanelLocation
        ColumnIPBComboBox.Enabled = False
        SectinNumber.Enabled = False
        ColumnIPEComboBox.Enabled = False
        DistColumnNumericUpDown.Enabled = False
        AxisToAxis.Enabled = False
        tWboxIColumnNumericUpDown.Enabled = False
        thicknessWeb2.Enabled = False
        bSCBottomBeam2LeftNumericUpDown.Enabled = 1
        bSCBottomBeam2RightNumericUpDown.Enabled = 1
        b1SCBottomBeam2RightNumericUpDown.Enabled = 1
        h1SCBottomBeam2RightNumericUpDown.Enabled = 1
        Label16.Enabled = 1

        ColumnTypeIPBToolStripMenuItemEn.Checked = False
        ColumnType2IPEToolStripMenuItemEn.Checked = False
        ColumnType3IPEToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True
        ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = False

        ' Menu Checked.
        ColumnTypeIPBToolStripMenuItemFa.Checked = False
        ColumnType2IPEToolStripMenuItemFa.Checked = False
        ColumnType3IPEToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemFa.Checked = True
        ColumnTypePlateGirderPlusIToolStripMenuItemFa.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonEn.Checked = False
        IPE2ColumnToolStripButtonEn.Checked = False
        IPE3ColumnToolStripButtonEn.Checked = False
        BoxColumnToolStripButtonEn.Checked = False
        IColumnToolStripButtonEn.Checked = True
        PlusIColumnToolStripButtonEn.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButtonFa.Checked = False
        IPE2ColumnToolStripButtonFa.Checked = False
        IPE3ColumnToolStripButtonFa.Checked = False
        BoxColumnToolStripButtonFa.Checked = False
        IColumnToolStripButtonFa.Checked = True
        PlusIColumnToolStripButtonFa.Checked = False

        ' Toolbar Checked.
        IPBColumnToolStripButton2En.Checked = False
        IPE2ColumnToolStripButton2En.Checked = False
        IPE3ColumnToolStripButton2En.Checked = False
        BOXColumnToolStripButton2En.Checked = False
        IColumnToolStripButton2En.Checked = True
        PlusIColumnToolStripButton2En.Checked = False

        BankData(109) = 0
        BankData(110) = 0
        BankData(111) = 0
        BankData(112) = 0
        BankData(113) = 1
        BankData(114) = 0

        ChangedAll()


    End Sub
    ''' <summary>
    ''' The PlusI column type is reachable from five controls that all call ColumnTypePlusI.
    ''' </summary>
    Private Sub PlusIColumnToolStripButtonEn_Click(ByVal sender As System.Object, _
                                                  ByVal e As System.EventArgs) _
                                                  Handles PlusIColumnToolStripButtonEn.Click
        ColumnTypePlusI()
    End Sub
    Private Sub PlusIColumnToolStripButtonfa_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles PlusIColumnToolStripButtonFa.Click
        ColumnTypePlusI()
    End Sub
    Private Sub PlusIToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusIColumnToolStripButton2En.Click

        ColumnTypePlusI()

    End Sub

    Private Sub ColumnTypePlateGirderPlusIToolStripMenuItemEn_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles ColumnTypePlateGirderPlusIToolStripMenuItemEn.Click

        ColumnTypePlusI()


    End Sub
    Private Sub ColumnTypePlateGirderPlusIToolStripMenuItemfa_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles ColumnTypePlateGirderPlusIToolStripMenuItemFa.Click
        ColumnTypePlusI()
    End Sub


    ''' <summary>
    ''' Switches to the PlusI column type. It sets up GroupBox201 like ColumnTypeI, but it is the
    ''' only type routine that disables the bottom beam 2 spinners and Label16. It sets flag 114 and
    ''' calls ChangedAll.
    ''' </summary>
    Sub ColumnTypePlusI()

        Me.ColumnToolStripSplitButtonEn.Image = PlusIColumnToolStripButtonEn.Image
        Me.ColumnToolStripSplitButtonFa.Image = PlusIColumnToolStripButtonFa.Image
        Me.ColumnTypeToolStripMenuItemEn.Image = PlusIColumnToolStripButtonEn.Image
        Me.ColumnTypeToolStripMenuItemFa.Image = PlusIColumnToolStripButtonFa.Image

        GroupBox200.Visible = False
        GroupBox201.Visible = True
        Dim PanelLocation As New System.Drawing.Point(3, 33)

        GroupBox201.Location = PanelLocation
        ColumnIPBComboBox.Enabled = False
        SectinNumber.Enabled = False
        ColumnIPEComboBox.Enabled = False
        DistColumnNumericUpDown.Enabled = False
        AxisToAxis.Enabled = False
        tWboxIColumnNumericUpDown.Enabled = False
        thicknessWeb2.Enabled = False
        ' Zero becomes False through implicit conversion. These controls stay disabled until
        ' another type routine sets them back to 1 (True).
        bSCBottomBeam2LeftNumericUpDown.Enabled = 0
        bSCBottomBeam2RightNumericUpDown.Enabled = 0
        b1SCBottomBeam2RightNumericUpDown.Enabled = 0
        h1SCBottomBeam2RightNumericUpDown.Enabled = 0
        Label16.Enabled = 0

        ColumnTypeIPBToolStripMenuItemEn.Checked = False
        ColumnType2IPEToolStripMenuItemEn.Checked = False
        ColumnType3IPEToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemEn.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True

        ' Menu Checked.
        ColumnTypeIPBToolStripMenuItemFa.Checked = False
        ColumnType2IPEToolStripMenuItemFa.Checked = False
        ColumnType3IPEToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderBoxToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderIToolStripMenuItemFa.Checked = False
        ColumnTypePlateGirderPlusIToolStripMenuItemFa.Checked = True

        ' Toolbar Checked.
        IPBColumnToolStripButtonEn.Checked = False
        IPE2ColumnToolStripButtonEn.Checked = False
        IPE3ColumnToolStripButtonEn.Checked = False
        BoxColumnToolStripButtonEn.Checked = False
        IColumnToolStripButtonEn.Checked = False
        PlusIColumnToolStripButtonEn.Checked = True

        ' Toolbar Checked.
        IPBColumnToolStripButtonFa.Checked = False
        IPE2ColumnToolStripButtonFa.Checked = False
        IPE3ColumnToolStripButtonFa.Checked = False
        BoxColumnToolStripButtonFa.Checked = False
        IColumnToolStripButtonFa.Checked = False
        PlusIColumnToolStripButtonFa.Checked = True

        ' Toolbar Checked.
        IPBColumnToolStripButton2En.Checked = False
        IPE2ColumnToolStripButton2En.Checked = False
        IPE3ColumnToolStripButton2En.Checked = False
        BOXColumnToolStripButton2En.Checked = False
        IColumnToolStripButton2En.Checked = False
        PlusIColumnToolStripButton2En.Checked = True

        BankData(109) = 0
        BankData(110) = 0
        BankData(111) = 0
        BankData(112) = 0
        BankData(113) = 0
        BankData(114) = 1

        ChangedAll()


    End Sub
    ''' <summary>
    ''' The spinner's ValueChanged handler only stores values; the recalculation happens here when
    ''' the mouse is released over the control, for example after clicking its arrows.
    ''' </summary>
    Private Sub DistColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DistColumnNumericUpDown.MouseUp

        ChangedAll()

    End Sub
    ''' <summary>
    ''' Besides storing and clamping the spacing, this handler resets the allowed range of the
    ''' flange plate width for the two IPE types. It picks the formula from the Checked state of the
    ''' second English strip's buttons, which every type routine keeps in step. For the other four
    ''' types the range is left unchanged.
    ''' </summary>
    Private Sub DistColumnNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DistColumnNumericUpDown.ValueChanged

        ' The raw value is stored in BankData(16) before the clamp. When the clamp applies, the
        ' assignment to Value re-enters this handler, which then stores the clamped value. The
        ' second pass does not clamp again, because a11 then equals bPColumn. Neither applies
        ' while NewData2 restores a design.
        a11 = System.Convert.ToSingle(DistColumnNumericUpDown.Value)
        If mkhControl1 = 2 Then BankData(16) = a11
        If mkhControl1 = 2 And a11 < bPColumn Then
            a11 = bPColumn
            DistColumnNumericUpDown.Value = System.Convert.ToDecimal(a11)
        End If


        ' For two IPE sections the range is centered on a11 + 2 * tPColumn and is 2 * bPColumn
        ' wide. With bPColumn 100, a11 150 and tPColumn 10, Maximum is 270 and Minimum is 70. When
        ' a11 has been clamped up to bPColumn, Minimum is at least 2 * tPColumn.
        If IPE2ColumnToolStripButton2En.Checked = True Then
            ' Maximum is set before Minimum. NumericUpDown lowers Minimum if a new Maximum falls
            ' below it, and it pulls Value into the new range, which raises
            ' bFPlateColumnNumericUpDown_ValueChanged.
            bFPlateColumnNumericUpDown.Maximum = System.Convert.ToDecimal(bPColumn + a11 + 2 * tPColumn)
            bFPlateColumnNumericUpDown.Minimum = System.Convert.ToDecimal(a11 - bPColumn + 2 * tPColumn)
        End If
        ' For three IPE sections the center moves to 2 * (a11 + tPColumn), and the width stays 2 *
        ' bPColumn. With bPColumn 100, a11 150 and tPColumn 10, Maximum is 420 and Minimum is 220.
        If IPE3ColumnToolStripButton2En.Checked = True Then
            bFPlateColumnNumericUpDown.Maximum = System.Convert.ToDecimal(bPColumn + 2 * (a11 + tPColumn))
            bFPlateColumnNumericUpDown.Minimum = System.Convert.ToDecimal(2 * (a11 + tPColumn) - bPColumn)
        End If

    End Sub

    ''' <summary>
    ''' Recalculates after a mouse release on the plate width spinner; changes made in code, such as
    ''' the range clamp above, update the stored value but do not trigger ChangedAll on their own.
    ''' </summary>
    Private Sub bFPlateColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFPlateColumnNumericUpDown.MouseUp

        ChangedAll()

    End Sub

    ''' <summary>
    ''' The field bFPlateColumn always follows the spinner, but BankData(117) is updated only when
    ''' mkhControl1 is 2, so a value change made while mkhControl1 has another value does not
    ''' overwrite the stored slot.
    ''' </summary>
    Private Sub bFPlateColumnNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFPlateColumnNumericUpDown.ValueChanged

        bFPlateColumn = System.Convert.ToSingle(bFPlateColumnNumericUpDown.Value)
        If mkhControl1 = 2 Then BankData(117) = bFPlateColumn


    End Sub

    Private Sub tFPlateColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFPlateColumnNumericUpDown.MouseUp

        ChangedAll()

    End Sub

    ''' <summary>
    ''' Unlike the plate width and web height handlers, this one writes BankData(118) whatever
    ''' mkhControl1 holds, so the slot follows every change of the spinner.
    ''' </summary>
    Private Sub tFPlateColumnNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tFPlateColumnNumericUpDown.ValueChanged

        tFPlateColumn = System.Convert.ToSingle(tFPlateColumnNumericUpDown.Value)
        BankData(118) = tFPlateColumn

    End Sub

    Private Sub hWPlateColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWPlateColumnNumericUpDown.MouseUp

        ChangedAll()

    End Sub
    ''' <summary>
    ''' The field always follows the spinner; BankData(119) is written only when mkhControl1 is 2,
    ''' as for the plate width.
    ''' </summary>
    Private Sub hWPlateColumnNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hWPlateColumnNumericUpDown.ValueChanged

        hWPlateColumn = System.Convert.ToSingle(hWPlateColumnNumericUpDown.Value)
        If mkhControl1 = 2 Then BankData(119) = hWPlateColumn

    End Sub
    Private Sub tWPlateColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWPlateColumnNumericUpDown.MouseUp

        ChangedAll()

    End Sub
    ''' <summary>
    ''' BankData(120) is written on every change, without the mkhControl1 check that slots 117 and
    ''' 119 use.
    ''' </summary>
    Private Sub tWPlateColumnNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tWPlateColumnNumericUpDown.ValueChanged

        tWPlateColumn = System.Convert.ToSingle(tWPlateColumnNumericUpDown.Value)
        BankData(120) = tWPlateColumn

    End Sub
    ''' <summary>
    ''' For this spinner only the mouse release is handled here, so it triggers ChangedAll without
    ''' storing its value in any field or slot.
    ''' </summary>
    Private Sub bFboxIColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFboxIColumnNumericUpDown.MouseUp

        ChangedAll()

    End Sub

End Class
