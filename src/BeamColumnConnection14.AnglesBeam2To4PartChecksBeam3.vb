' Keeps the connection form's editor panels, toolbar buttons and the shared BankData array in step
' with user input for beams 2 to 4, the column and the per-beam on/off checkboxes. The panel
' selectors check one toolbar button and stack all nine group boxes of a beam at one point. They
' then show just one box, write a one-hot flag block into BankData and call Changed09 or
' Changed10. The angle combo boxes go through LData, which fills the shared a1L, s1L, r1L, r2L and
' e1L; these are then copied into per-angle fields. Most other handlers store a value or a 0/1
' flag in BankData and then call ChangedAll.
Partial Public Class BeamColumnConnection14
Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the top-left angle of beam 2 the active editor; the other nine beam 2 toolbar buttons
    ''' are unchecked so that only one looks pressed.
    ''' </summary>
    Sub AngleTopLeftBeam2()
        Plate0Beam2ToolStripButton.Checked = False
        Plate1Beam2ToolStripButton.Checked = False
        AngleTopLeftBeam2Button.Checked = True
        AngleBottomLeftBeam2Button.Checked = False
        AngleWebBeam2Button.Checked = False
        Plate2Beam2ToolStripButton.Checked = False
        Plate3Beam2ToolStripButton.Checked = False
        Plate4Beam2ToolStripButton.Checked = False
        Plate5Beam2ToolStripButton.Checked = False
        Plate6Beam2ToolStripButton.Checked = False


        ' All nine beam 2 group boxes are moved to the same point (3, 33), so the one shown always
        ' fills the same slot; visibility alone then decides which editor the user sees.
        GroupBox501.Location = New System.Drawing.Point(3, 33)
        GroupBox502.Location = New System.Drawing.Point(3, 33)
        GroupBox503.Location = New System.Drawing.Point(3, 33)
        GroupBox504.Location = New System.Drawing.Point(3, 33)
        GroupBox505.Location = New System.Drawing.Point(3, 33)
        GroupBox506.Location = New System.Drawing.Point(3, 33)
        GroupBox507.Location = New System.Drawing.Point(3, 33)
        GroupBox508.Location = New System.Drawing.Point(3, 33)
        GroupBox509.Location = New System.Drawing.Point(3, 33)


        ' Exactly one box is shown. GroupBox505 pairs with BankData(825) below, and the sibling
        ' methods pair 506 with 826 and 508 with 828, so box 50N matches slot 820 + N.
        GroupBox501.Visible = False
        GroupBox502.Visible = False
        GroupBox503.Visible = False
        GroupBox504.Visible = False
        GroupBox505.Visible = True
        GroupBox506.Visible = False
        GroupBox507.Visible = False
        GroupBox508.Visible = False
        GroupBox509.Visible = False

        ' Slots 820 to 829 record the selected beam 2 editor as a one-hot block. All ten are
        ' written, with only 825 set to 1, so no stored state can hold two selections, whatever
        ' was selected before.
        BankData(820) = 0
        BankData(821) = 0
        BankData(822) = 0
        BankData(823) = 0
        BankData(824) = 0
        BankData(825) = 1
        BankData(826) = 0
        BankData(827) = 0
        BankData(828) = 0
        BankData(829) = 0

        ' Changed09 runs last so that it sees the new flags and the newly visible panel; this
        ' selector calls it rather than ChangedAll.
        Changed09()
    End Sub

    ''' <summary>
    ''' The click only forwards to AngleBottomLeftBeam2, so code can make the same selection without
    ''' a click.
    ''' </summary>
    Private Sub AngleBottomLeftBeam2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleBottomLeftBeam2Button.Click
        AngleBottomLeftBeam2()
    End Sub
    ''' <summary>
    ''' Same steps as AngleTopLeftBeam2, but for the bottom-left angle: its button is checked,
    ''' GroupBox506 is shown and slot 826 is set before Changed09.
    ''' </summary>
    Sub AngleBottomLeftBeam2()

        Plate0Beam2ToolStripButton.Checked = False
        Plate1Beam2ToolStripButton.Checked = False
        AngleTopLeftBeam2Button.Checked = False
        AngleBottomLeftBeam2Button.Checked = True
        AngleWebBeam2Button.Checked = False
        Plate2Beam2ToolStripButton.Checked = False
        Plate3Beam2ToolStripButton.Checked = False
        Plate4Beam2ToolStripButton.Checked = False
        Plate5Beam2ToolStripButton.Checked = False
        Plate6Beam2ToolStripButton.Checked = False


        GroupBox501.Location = New System.Drawing.Point(3, 33)
        GroupBox502.Location = New System.Drawing.Point(3, 33)
        GroupBox503.Location = New System.Drawing.Point(3, 33)
        GroupBox504.Location = New System.Drawing.Point(3, 33)
        GroupBox505.Location = New System.Drawing.Point(3, 33)
        GroupBox506.Location = New System.Drawing.Point(3, 33)
        GroupBox507.Location = New System.Drawing.Point(3, 33)
        GroupBox508.Location = New System.Drawing.Point(3, 33)
        GroupBox509.Location = New System.Drawing.Point(3, 33)


        GroupBox501.Visible = False
        GroupBox502.Visible = False
        GroupBox503.Visible = False
        GroupBox504.Visible = False
        GroupBox505.Visible = False
        GroupBox506.Visible = True
        GroupBox507.Visible = False
        GroupBox508.Visible = False
        GroupBox509.Visible = False

        BankData(820) = 0
        BankData(821) = 0
        BankData(822) = 0
        BankData(823) = 0
        BankData(824) = 0
        BankData(825) = 0
        BankData(826) = 1
        BankData(827) = 0
        BankData(828) = 0
        BankData(829) = 0

        Changed09()
    End Sub

    Private Sub AngleWebBeam2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleWebBeam2Button.Click
        AngleWebBeam2()
    End Sub
    ''' <summary>
    ''' Web-angle selector for beam 2: it checks AngleWebBeam2Button, shows GroupBox508 and sets
    ''' slot 828, clearing the other nine slots from 820 to 829.
    ''' </summary>
    Sub AngleWebBeam2()

        Plate0Beam2ToolStripButton.Checked = False
        Plate1Beam2ToolStripButton.Checked = False
        AngleTopLeftBeam2Button.Checked = False
        AngleBottomLeftBeam2Button.Checked = False
        AngleWebBeam2Button.Checked = True
        Plate2Beam2ToolStripButton.Checked = False
        Plate3Beam2ToolStripButton.Checked = False
        Plate4Beam2ToolStripButton.Checked = False
        Plate5Beam2ToolStripButton.Checked = False
        Plate6Beam2ToolStripButton.Checked = False


        GroupBox501.Location = New System.Drawing.Point(3, 33)
        GroupBox502.Location = New System.Drawing.Point(3, 33)
        GroupBox503.Location = New System.Drawing.Point(3, 33)
        GroupBox504.Location = New System.Drawing.Point(3, 33)
        GroupBox505.Location = New System.Drawing.Point(3, 33)
        GroupBox506.Location = New System.Drawing.Point(3, 33)
        GroupBox507.Location = New System.Drawing.Point(3, 33)
        GroupBox508.Location = New System.Drawing.Point(3, 33)
        GroupBox509.Location = New System.Drawing.Point(3, 33)

        GroupBox501.Visible = False
        GroupBox502.Visible = False
        GroupBox503.Visible = False
        GroupBox504.Visible = False
        GroupBox505.Visible = False
        GroupBox506.Visible = False
        GroupBox507.Visible = False
        GroupBox508.Visible = True
        GroupBox509.Visible = False

        BankData(820) = 0
        BankData(821) = 0
        BankData(822) = 0
        BankData(823) = 0
        BankData(824) = 0
        BankData(825) = 0
        BankData(826) = 0
        BankData(827) = 0
        BankData(828) = 1
        BankData(829) = 0

        Changed09()
    End Sub

    ''' <summary>
    ''' AngleBottomBeam2 runs first so that the section sizes are loaded before ChangedAll
    ''' recomputes. SelectedIndex is -1 when the list has no selection, and that -1 is passed on and
    ''' stored in BankData(26) as is.
    ''' </summary>
    Private Sub AngleBottomBeam2ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleBottomBeam2ComboBox.SelectedIndexChanged
        AngleBottomBeam2(AngleBottomBeam2ComboBox.SelectedIndex)
        BankData(26) = AngleBottomBeam2ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Loads the angle section at list index Lindex. LData fills the shared a1L, s1L, r1L, r2L and
    ''' e1L, which are copied at once into the beam 2 bottom-angle fields. The copy must follow
    ''' LData and come before any other LData call, because the next lookup overwrites the shared
    ''' values. Lindex has no declared type, so it arrives as Object.
    ''' </summary>
    Public Sub AngleBottomBeam2(ByVal Lindex)

        LData(Lindex)
        a1LAngleBottomBeam2 = a1L
        s1LAngleBottomBeam2 = s1L
        r1LAngleBottomBeam2 = r1L
        r2LAngleBottomBeam2 = r2L
        e1LAngleBottomBeam2 = e1L

        ' When mkhControl2 is 2 the routine recomputes and records the index itself, so it works
        ' without the combo box handler. Through the handler, ChangedAll then runs twice and
        ' BankData(26) is written twice with the same index. Here ChangedAll runs before the slot
        ' is updated.
        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(26) = Lindex
        End If
    End Sub

    ''' <summary>
    ''' Recalculation is tied to releasing the mouse on the spinner, not to ValueChanged. Holding an
    ''' arrow fires many ValueChanged events but leads to one ChangedAll. A value typed from the
    ''' keyboard is stored by the ValueChanged handler but is not recomputed here.
    ''' </summary>
    Private Sub AngleLengthBottomBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AngleLengthBottomBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Keeps the field and BankData(589) in step on every change; no recomputation happens in this
    ''' handler.
    ''' </summary>
    Private Sub AngleLengthBottomBeam2NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleLengthBottomBeam2NumericUpDown.ValueChanged
        AngleLengthBottomBeam2 = AngleLengthBottomBeam2NumericUpDown.Value
        BankData(589) = AngleLengthBottomBeam2
    End Sub

    ''' <summary>
    ''' Same flow as the beam 2 bottom angle, with the index kept in BankData(25).
    ''' </summary>
    Private Sub AngleTopBeam2ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleTopBeam2ComboBox.SelectedIndexChanged
        AngleTopBeam2(AngleTopBeam2ComboBox.SelectedIndex)
        BankData(25) = AngleTopBeam2ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Top-angle twin of AngleBottomBeam2: the LData output goes to the beam 2 top-angle fields,
    ''' and under mkhControl2 = 2 the index goes to BankData(25).
    ''' </summary>
    Public Sub AngleTopBeam2(ByVal Lindex)

        LData(Lindex)
        a1LAngleTopBeam2 = a1L
        s1LAngleTopBeam2 = s1L
        r1LAngleTopBeam2 = r1L
        r2LAngleTopBeam2 = r2L
        e1LAngleTopBeam2 = e1L

        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(25) = Lindex
        End If


    End Sub
    ''' <summary>
    ''' As with the bottom angle, only releasing the mouse on this spinner triggers ChangedAll.
    ''' </summary>
    Private Sub AngleLengthTopBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AngleLengthTopBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' The beam 2 top-angle length goes to slot 588, one below the bottom angle's 589. Beam 3 uses
    ''' 688 and 689, and beam 4 uses 788 and 789.
    ''' </summary>
    Private Sub AngleLengthTopBeam2NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleLengthTopBeam2NumericUpDown.ValueChanged
        AngleLengthTopBeam2 = AngleLengthTopBeam2NumericUpDown.Value
        BankData(588) = AngleLengthTopBeam2
    End Sub

    ''' <summary>
    ''' Each beam 3 part checkbox follows one pattern. Ticking sets its BankData flag to 1, shows
    ''' the part's toolbar button and opens that part's editor. Clearing sets the flag to 0, hides
    ''' the button and calls ToolStripButtonBeam3. ChangedAll runs in both branches, after the flag
    ''' is written. Plate1 uses slot 690.
    ''' </summary>
    Private Sub Plate1Beam3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate1Beam3CheckBox.CheckedChanged
        If Plate1Beam3CheckBox.Checked = True Then
            BankData(690) = 1
            Plate1Beam3ToolStripButton.Visible = True
            Plate1Beam3()
        Else
            BankData(690) = 0
            Plate1Beam3ToolStripButton.Visible = False
            ToolStripButtonBeam3()
        End If
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Flag 696. Ticking runs AngleTopRightBeam3, which sets one-hot slot 835 and calls Changed10;
    ''' ChangedAll then runs after that.
    ''' </summary>
    Private Sub AngleTopRightBeam3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleTopRightBeam3CheckBox.CheckedChanged
        If AngleTopRightBeam3CheckBox.Checked = True Then
            BankData(696) = 1
            AngleTopRightBeam3Button.Visible = True
            AngleTopRightBeam3()
        Else
            BankData(696) = 0
            AngleTopRightBeam3Button.Visible = False
            ToolStripButtonBeam3()
        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Flag 698. Ticking opens the web angle editor, which shows GroupBox608 and sets slot 838.
    ''' </summary>
    Private Sub AngleWebBeam3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleWebBeam3CheckBox.CheckedChanged
        If AngleWebBeam3CheckBox.Checked = True Then
            BankData(698) = 1
            AngleWebBeam3Button.Visible = True
            AngleWebBeam3()
        Else
            BankData(698) = 0
            AngleWebBeam3Button.Visible = False
            ToolStripButtonBeam3()
        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Plate3 uses flag 693.
    ''' </summary>
    Private Sub Plate3Beam3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate3Beam3CheckBox.CheckedChanged
        If Plate3Beam3CheckBox.Checked = True Then
            BankData(693) = 1
            Plate3Beam3ToolStripButton.Visible = True
            Plate3Beam3()
        Else
            BankData(693) = 0
            Plate3Beam3ToolStripButton.Visible = False
            ToolStripButtonBeam3()
        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Plate0 uses flag 691 while Plate1 uses 690, so a flag slot does not follow the plate number.
    ''' </summary>
    Private Sub Plate0Beam3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate0Beam3CheckBox.CheckedChanged
        If Plate0Beam3CheckBox.Checked = True Then
            BankData(691) = 1
            Plate0Beam3ToolStripButton.Visible = True
            Plate0Beam3()

        Else
            BankData(691) = 0
            Plate0Beam3ToolStripButton.Visible = False
            ToolStripButtonBeam3()

        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Flag 697. Ticking selects the bottom-right angle editor, which sets slot 836.
    ''' </summary>
    Private Sub AngleBottomRightBeam3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleBottomRightBeam3CheckBox.CheckedChanged
        If AngleBottomRightBeam3CheckBox.Checked = True Then
            BankData(697) = 1
            AngleBottomRightBeam3Button.Visible = True
            AngleBottomRightBeam3()
        Else
            BankData(697) = 0
            AngleBottomRightBeam3Button.Visible = False
            ToolStripButtonBeam3()
        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Plate2 uses flag 692.
    ''' </summary>
    Private Sub Plate2Beam3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate2Beam3CheckBox.CheckedChanged
        If Plate2Beam3CheckBox.Checked = True Then
            BankData(692) = 1
            Plate2Beam3ToolStripButton.Visible = True
            Plate2Beam3()
        Else
            BankData(692) = 0
            Plate2Beam3ToolStripButton.Visible = False
            ToolStripButtonBeam3()
        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Plate4 uses flag 694, and ticking opens its editor through StiffnerBeam3.
    ''' </summary>
    Private Sub Plate4Beam3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate4Beam3CheckBox.CheckedChanged
        If Plate4Beam3CheckBox.Checked = True Then
            BankData(694) = 1
            Plate4Beam3ToolStripButton.Visible = True
            StiffnerBeam3()
        Else
            BankData(694) = 0
            Plate4Beam3ToolStripButton.Visible = False
            ToolStripButtonBeam3()
        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Beam 3 top angle: the index is kept in BankData(30), five above beam 2's 25.
    ''' </summary>
    Private Sub AngleTopBeam3ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleTopBeam3ComboBox.SelectedIndexChanged
        AngleTopBeam3(AngleTopBeam3ComboBox.SelectedIndex)
        BankData(30) = AngleTopBeam3ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Same LData-then-copy steps as the beam 2 routines, but into the beam 3 top-angle fields; the
    ''' copy must directly follow LData.
    ''' </summary>
    Public Sub AngleTopBeam3(ByVal Lindex)

        LData(Lindex)
        a1LAngleTopBeam3 = a1L
        s1LAngleTopBeam3 = s1L
        r1LAngleTopBeam3 = r1L
        r2LAngleTopBeam3 = r2L
        e1LAngleTopBeam3 = e1L

        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(30) = Lindex
        End If
    End Sub

    ''' <summary>
    ''' Beam 3 bottom angle: the index is kept in BankData(31).
    ''' </summary>
    Private Sub AngleBottomBeam3ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleBottomBeam3ComboBox.SelectedIndexChanged
        AngleBottomBeam3(AngleBottomBeam3ComboBox.SelectedIndex)
        BankData(31) = AngleBottomBeam3ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Copies the LData result into the beam 3 bottom-angle fields; under mkhControl2 = 2 it also
    ''' recomputes and stores the index in slot 31.
    ''' </summary>
    Public Sub AngleBottomBeam3(ByVal Lindex)

        LData(Lindex)
        a1LAngleBottomBeam3 = a1L
        s1LAngleBottomBeam3 = s1L
        r1LAngleBottomBeam3 = r1L
        r2LAngleBottomBeam3 = r2L
        e1LAngleBottomBeam3 = e1L

        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(31) = Lindex
        End If
    End Sub

    ''' <summary>
    ''' Only releasing the mouse on the beam 3 bottom-length spinner triggers the recompute.
    ''' </summary>
    Private Sub AngleLengthBottomBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AngleLengthBottomBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' The beam 3 bottom-angle length is stored in slot 689 with no recompute.
    ''' </summary>
    Private Sub AngleLengthBottomBeam3NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleLengthBottomBeam3NumericUpDown.ValueChanged
        AngleLengthBottomBeam3 = AngleLengthBottomBeam3NumericUpDown.Value
        BankData(689) = AngleLengthBottomBeam3
    End Sub
    Private Sub AngleLengthTopBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AngleLengthTopBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' The beam 3 top-angle length is stored in slot 688 with no recompute.
    ''' </summary>
    Private Sub AngleLengthTopBeam3NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleLengthTopBeam3NumericUpDown.ValueChanged
        AngleLengthTopBeam3 = AngleLengthTopBeam3NumericUpDown.Value
        BankData(688) = AngleLengthTopBeam3
    End Sub

    Private Sub AngleTopRightBeam3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleTopRightBeam3Button.Click
        AngleTopRightBeam3()
    End Sub
    ''' <summary>
    ''' Beam 3 version of the panel selector. It uses group boxes 601 to 609 and one-hot slots 830
    ''' to 839, and ends with Changed10 instead of Changed09. Here GroupBox605 is shown and slot 835
    ''' is set.
    ''' </summary>
    Sub AngleTopRightBeam3()

        Plate0Beam3ToolStripButton.Checked = False
        Plate1Beam3ToolStripButton.Checked = False
        AngleTopRightBeam3Button.Checked = True
        AngleBottomRightBeam3Button.Checked = False
        AngleWebBeam3Button.Checked = False
        Plate2Beam3ToolStripButton.Checked = False
        Plate3Beam3ToolStripButton.Checked = False
        Plate4Beam3ToolStripButton.Checked = False
        Plate5Beam3ToolStripButton.Checked = False
        Plate6Beam3ToolStripButton.Checked = False

        ' GroupBox609 is moved first here. The order has no effect, because every box ends at (3,
        ' 33) before visibility is set.
        GroupBox609.Location = New System.Drawing.Point(3, 33)
        GroupBox601.Location = New System.Drawing.Point(3, 33)
        GroupBox602.Location = New System.Drawing.Point(3, 33)
        GroupBox603.Location = New System.Drawing.Point(3, 33)
        GroupBox604.Location = New System.Drawing.Point(3, 33)
        GroupBox605.Location = New System.Drawing.Point(3, 33)
        GroupBox606.Location = New System.Drawing.Point(3, 33)
        GroupBox607.Location = New System.Drawing.Point(3, 33)
        GroupBox608.Location = New System.Drawing.Point(3, 33)

        GroupBox601.Visible = False
        GroupBox602.Visible = False
        GroupBox603.Visible = False
        GroupBox604.Visible = False
        GroupBox605.Visible = True
        GroupBox606.Visible = False
        GroupBox607.Visible = False
        GroupBox608.Visible = False
        GroupBox609.Visible = False

        ' The beam 3 one-hot block starts at 830. Writing all ten slots, with only 835 set to 1,
        ' leaves exactly one flag set.
        BankData(830) = 0
        BankData(831) = 0
        BankData(832) = 0
        BankData(833) = 0
        BankData(834) = 0
        BankData(835) = 1
        BankData(836) = 0
        BankData(837) = 0
        BankData(838) = 0
        BankData(839) = 0

        Changed10()
    End Sub

    Private Sub AngleBottomRightBeam3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleBottomRightBeam3Button.Click
        AngleBottomRightBeam3()
    End Sub
    ''' <summary>
    ''' Bottom-right angle selector for beam 3: GroupBox606 and slot 836, then Changed10.
    ''' </summary>
    Sub AngleBottomRightBeam3()

        Plate0Beam3ToolStripButton.Checked = False
        Plate1Beam3ToolStripButton.Checked = False
        AngleTopRightBeam3Button.Checked = False
        AngleBottomRightBeam3Button.Checked = True
        AngleWebBeam3Button.Checked = False
        Plate2Beam3ToolStripButton.Checked = False
        Plate3Beam3ToolStripButton.Checked = False
        Plate4Beam3ToolStripButton.Checked = False
        Plate5Beam3ToolStripButton.Checked = False
        Plate6Beam3ToolStripButton.Checked = False

        GroupBox601.Location = New System.Drawing.Point(3, 33)
        GroupBox602.Location = New System.Drawing.Point(3, 33)
        GroupBox603.Location = New System.Drawing.Point(3, 33)
        GroupBox604.Location = New System.Drawing.Point(3, 33)
        GroupBox605.Location = New System.Drawing.Point(3, 33)
        GroupBox606.Location = New System.Drawing.Point(3, 33)
        GroupBox607.Location = New System.Drawing.Point(3, 33)
        GroupBox608.Location = New System.Drawing.Point(3, 33)
        GroupBox609.Location = New System.Drawing.Point(3, 33)

        GroupBox601.Visible = False
        GroupBox602.Visible = False
        GroupBox603.Visible = False
        GroupBox604.Visible = False
        GroupBox605.Visible = False
        GroupBox606.Visible = True
        GroupBox607.Visible = False
        GroupBox608.Visible = False
        GroupBox609.Visible = False

        BankData(830) = 0
        BankData(831) = 0
        BankData(832) = 0
        BankData(833) = 0
        BankData(834) = 0
        BankData(835) = 0
        BankData(836) = 1
        BankData(837) = 0
        BankData(838) = 0
        BankData(839) = 0

        Changed10()
    End Sub

    Private Sub AngleWebBeam3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleWebBeam3Button.Click
        AngleWebBeam3()
    End Sub
    ''' <summary>
    ''' Web angle selector for beam 3: GroupBox608 and slot 838, then Changed10.
    ''' </summary>
    Sub AngleWebBeam3()

        Plate0Beam3ToolStripButton.Checked = False
        Plate1Beam3ToolStripButton.Checked = False
        AngleTopRightBeam3Button.Checked = False
        AngleBottomRightBeam3Button.Checked = False
        AngleWebBeam3Button.Checked = True
        Plate2Beam3ToolStripButton.Checked = False
        Plate3Beam3ToolStripButton.Checked = False
        Plate4Beam3ToolStripButton.Checked = False
        Plate5Beam3ToolStripButton.Checked = False
        Plate6Beam3ToolStripButton.Checked = False

        GroupBox601.Location = New System.Drawing.Point(3, 33)
        GroupBox602.Location = New System.Drawing.Point(3, 33)
        GroupBox603.Location = New System.Drawing.Point(3, 33)
        GroupBox604.Location = New System.Drawing.Point(3, 33)
        GroupBox605.Location = New System.Drawing.Point(3, 33)
        GroupBox606.Location = New System.Drawing.Point(3, 33)
        GroupBox607.Location = New System.Drawing.Point(3, 33)
        GroupBox608.Location = New System.Drawing.Point(3, 33)
        GroupBox609.Location = New System.Drawing.Point(3, 33)

        GroupBox601.Visible = False
        GroupBox602.Visible = False
        GroupBox603.Visible = False
        GroupBox604.Visible = False
        GroupBox605.Visible = False
        GroupBox606.Visible = False
        GroupBox607.Visible = False
        GroupBox608.Visible = True
        GroupBox609.Visible = False

        BankData(830) = 0
        BankData(831) = 0
        BankData(832) = 0
        BankData(833) = 0
        BankData(834) = 0
        BankData(835) = 0
        BankData(836) = 0
        BankData(837) = 0
        BankData(838) = 1
        BankData(839) = 0

        Changed10()
    End Sub

    ''' <summary>
    ''' Beam 4 top angle: the index is kept in BankData(35). Beam 4 slots sit five above beam 3's 30
    ''' and 31, just as beam 3's sit above beam 2's 25 and 26.
    ''' </summary>
    Private Sub AngleTopBeam4ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleTopBeam4ComboBox.SelectedIndexChanged
        AngleTopBeam4(AngleTopBeam4ComboBox.SelectedIndex)
        BankData(35) = AngleTopBeam4ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Copies the LData result into the beam 4 top-angle fields; under mkhControl2 = 2 it also
    ''' recomputes and stores the index in slot 35.
    ''' </summary>
    Public Sub AngleTopBeam4(ByVal Lindex)

        LData(Lindex)
        a1LAngleTopBeam4 = a1L
        s1LAngleTopBeam4 = s1L
        r1LAngleTopBeam4 = r1L
        r2LAngleTopBeam4 = r2L
        e1LAngleTopBeam4 = e1L

        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(35) = Lindex
        End If


    End Sub
    Private Sub AngleLengthTopBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AngleLengthTopBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' The beam 4 top-angle length goes to slot 788, 100 above beam 3's 688.
    ''' </summary>
    Private Sub AngleLengthTopBeam4NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleLengthTopBeam4NumericUpDown.ValueChanged
        AngleLengthTopBeam4 = AngleLengthTopBeam4NumericUpDown.Value
        BankData(788) = AngleLengthTopBeam4
    End Sub

    ''' <summary>
    ''' Beam 4 bottom angle: the index is kept in BankData(36).
    ''' </summary>
    Private Sub AngleBottomBeam4ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleBottomBeam4ComboBox.SelectedIndexChanged
        AngleBottomBeam4(AngleBottomBeam4ComboBox.SelectedIndex)
        BankData(36) = AngleBottomBeam4ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Same LData copy into the beam 4 bottom-angle fields; the index goes to slot 36 under
    ''' mkhControl2 = 2.
    ''' </summary>
    Public Sub AngleBottomBeam4(ByVal Lindex)

        LData(Lindex)
        a1LAngleBottomBeam4 = a1L
        s1LAngleBottomBeam4 = s1L
        r1LAngleBottomBeam4 = r1L
        r2LAngleBottomBeam4 = r2L
        e1LAngleBottomBeam4 = e1L

        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(36) = Lindex
        End If

    End Sub
    Private Sub AngleLengthBottomBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AngleLengthBottomBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' The beam 4 bottom-angle length goes to slot 789; the recompute waits for MouseUp.
    ''' </summary>
    Private Sub AngleLengthBottomBeam4NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleLengthBottomBeam4NumericUpDown.ValueChanged
        AngleLengthBottomBeam4 = AngleLengthBottomBeam4NumericUpDown.Value
        BankData(789) = AngleLengthBottomBeam4
    End Sub

    ''' <summary>
    ''' The column and beams each have a 0/1 flag: the column in slot 17, and beams 1 to 4 in 56,
    ''' 66, 76 and 86, ten apart. These handlers change no panel or toolbar state; they only write
    ''' the flag and call ChangedAll.
    ''' </summary>
    Private Sub ColumnCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnCheckBox.CheckedChanged
        If ColumnCheckBox.Checked = True Then
            BankData(17) = 1
        Else
            BankData(17) = 0
        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Beam 1 flag at slot 56, written before the recompute so that ChangedAll sees it.
    ''' </summary>
    Private Sub Beam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beam1CheckBox.CheckedChanged
        If Beam1CheckBox.Checked = True Then
            BankData(56) = 1
        Else
            BankData(56) = 0
        End If
        ChangedAll()
    End Sub

    Private Sub Beam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beam2CheckBox.CheckedChanged
        If Beam2CheckBox.Checked = True Then
            BankData(66) = 1
        Else
            BankData(66) = 0
        End If
        ChangedAll()
    End Sub

    Private Sub Beam3CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beam3CheckBox.CheckedChanged
        If Beam3CheckBox.Checked = True Then
            BankData(76) = 1
        Else
            BankData(76) = 0
        End If
        ChangedAll()
    End Sub

    Private Sub Beam4CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beam4CheckBox.CheckedChanged
        If Beam4CheckBox.Checked = True Then
            BankData(86) = 1
        Else
            BankData(86) = 0
        End If
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Beam 4 counterpart of the Plate1Beam3 handler. It uses flag 790, 100 above beam 3's 690,
    ''' opens Plate1Beam4 when ticked and calls ToolStripButtonBeam4 when cleared.
    ''' </summary>
    Private Sub Plate1Beam4CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plate1Beam4CheckBox.CheckedChanged
        If Plate1Beam4CheckBox.Checked = True Then
            BankData(790) = 1
            Plate1Beam4ToolStripButton.Visible = True
            Plate1Beam4()
        Else
            BankData(790) = 0
            Plate1Beam4ToolStripButton.Visible = False
            ToolStripButtonBeam4()
        End If
        ChangedAll()
    End Sub
End Class
