' Keeps the beam-connection form's plate and angle choices and its dimension inputs in step with
' the shared BankData array and the fields that mirror it. One group of Public methods switches
' beam 4's detail type: each one checks one toolbar button, shows one panel, writes a one-hot flag
' into BankData 840 to 849, and then calls Changed11. Each NumericUpDown has two handlers.
' ValueChanged only copies the value into a field and a fixed BankData slot. MouseUp calls
' ChangedAll to recompute. Each b1/b2 and h1/h2 pair is clamped so that the second value never
' stays above the first.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts beam 4 into the Plate3 layout. Being Public, it can be called without any button click
    ''' and still leaves the toolbar, the panels and BankData in the same state as a click would.
    ''' </summary>
    Public Sub Plate3Beam4()
        ' All ten beam-4 selector buttons are written, not just the one being checked, so the
        ' checked states behave like a radio group whatever the previous selection was.
        Plate0Beam4ToolStripButton.Checked = False
        Plate1Beam4ToolStripButton.Checked = False
        AngleTopLeftBeam4Button.Checked = False
        AngleBottomLeftBeam4Button.Checked = False
        AngleWebBeam4Button.Checked = False
        Plate2Beam4ToolStripButton.Checked = False
        Plate3Beam4ToolStripButton.Checked = True
        Plate4Beam4ToolStripButton.Checked = False
        Plate5Beam4ToolStripButton.Checked = False
        Plate6Beam4ToolStripButton.Checked = False
        ' All nine beam-4 panels are moved to the same point, so whichever one is made visible
        ' appears in the same place and they overlap rather than stack.
        GroupBox701.Location = (New Point(3, 33))
        GroupBox702.Location = (New Point(3, 33))
        GroupBox703.Location = (New Point(3, 33))
        GroupBox704.Location = (New Point(3, 33))
        GroupBox705.Location = (New Point(3, 33))
        GroupBox706.Location = (New Point(3, 33))
        GroupBox707.Location = (New Point(3, 33))
        GroupBox708.Location = (New Point(3, 33))
        GroupBox709.Location = (New Point(3, 33))
        ' Only GroupBox703 is left visible. Every panel is set explicitly, so the result does not
        ' depend on which panel was showing before.
        GroupBox701.Visible = False
        GroupBox702.Visible = False
        GroupBox703.Visible = True
        GroupBox704.Visible = False
        GroupBox705.Visible = False
        GroupBox706.Visible = False
        GroupBox707.Visible = False
        GroupBox708.Visible = False
        GroupBox709.Visible = False
        ' BankData 840 to 849 are a one-hot selector: every slot is reset to 0 and exactly one is
        ' set to 1. Here slot 843 marks Plate3, which matches the panel number 703.
        BankData(840) = 0
        BankData(841) = 0
        BankData(842) = 0
        BankData(843) = 1
        BankData(844) = 0
        BankData(845) = 0
        BankData(846) = 0
        BankData(847) = 0
        BankData(848) = 0
        BankData(849) = 0
        ' Changed11 is called last, after the buttons, the panels and the BankData flags all
        ' reflect the new choice.
        Call Changed11()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to Plate4Beam4ToolStripButton. A click on that
    ''' button therefore selects the stiffener layout through StiffnerBeam4.
    ''' </summary>
    Private Sub StiffnerBeam4ToolStripButton_Click(sender As Object, e As EventArgs) Handles Plate4Beam4ToolStripButton.Click
        Call StiffnerBeam4()
    End Sub

    ''' <summary>
    ''' Selects the stiffener layout for beam 4, which is the layout bound to the Plate4 button. It
    ''' follows the same three-step pattern as Plate3Beam4: set the buttons, show one panel, then
    ''' write a one-hot flag.
    ''' </summary>
    Public Sub StiffnerBeam4()
        Plate0Beam4ToolStripButton.Checked = False
        Plate1Beam4ToolStripButton.Checked = False
        AngleTopLeftBeam4Button.Checked = False
        AngleBottomLeftBeam4Button.Checked = False
        AngleWebBeam4Button.Checked = False
        Plate2Beam4ToolStripButton.Checked = False
        Plate3Beam4ToolStripButton.Checked = False
        Plate4Beam4ToolStripButton.Checked = True
        Plate5Beam4ToolStripButton.Checked = False
        Plate6Beam4ToolStripButton.Checked = False
        GroupBox701.Location = (New Point(3, 33))
        GroupBox702.Location = (New Point(3, 33))
        GroupBox703.Location = (New Point(3, 33))
        GroupBox704.Location = (New Point(3, 33))
        GroupBox705.Location = (New Point(3, 33))
        GroupBox706.Location = (New Point(3, 33))
        GroupBox707.Location = (New Point(3, 33))
        GroupBox708.Location = (New Point(3, 33))
        GroupBox709.Location = (New Point(3, 33))
        GroupBox701.Visible = False
        GroupBox702.Visible = False
        GroupBox703.Visible = False
        ' GroupBox704 is the stiffener panel, so its number lines up with the Plate4 button that
        ' selects it.
        GroupBox704.Visible = True
        GroupBox705.Visible = False
        GroupBox706.Visible = False
        GroupBox707.Visible = False
        GroupBox708.Visible = False
        GroupBox709.Visible = False
        BankData(840) = 0
        BankData(841) = 0
        BankData(842) = 0
        BankData(843) = 0
        ' Slot 844 is set to 1 and the nine other selector slots stay 0, so any reader of 840 to
        ' 849 sees a single active choice.
        BankData(844) = 1
        BankData(845) = 0
        BankData(846) = 0
        BankData(847) = 0
        BankData(848) = 0
        BankData(849) = 0
        Call Changed11()
    End Sub

    ''' <summary>
    ''' Routes the Plate5 button to Plate5Beam4. The click handler holds no logic of its own.
    ''' </summary>
    Private Sub Plate5Beam4ToolStripButton_Click(sender As Object, e As EventArgs) Handles Plate5Beam4ToolStripButton.Click
        Call Plate5Beam4()
    End Sub

    ''' <summary>
    ''' Selects the Plate5 layout. Unlike Plate3 and Plate4, the panel and flag numbers here do not
    ''' follow the button number: Plate5 uses GroupBox707 and slot 847.
    ''' </summary>
    Public Sub Plate5Beam4()
        Plate0Beam4ToolStripButton.Checked = False
        Plate1Beam4ToolStripButton.Checked = False
        AngleTopLeftBeam4Button.Checked = False
        AngleBottomLeftBeam4Button.Checked = False
        AngleWebBeam4Button.Checked = False
        Plate2Beam4ToolStripButton.Checked = False
        Plate3Beam4ToolStripButton.Checked = False
        Plate4Beam4ToolStripButton.Checked = False
        Plate5Beam4ToolStripButton.Checked = True
        Plate6Beam4ToolStripButton.Checked = False
        GroupBox701.Location = (New Point(3, 33))
        GroupBox702.Location = (New Point(3, 33))
        GroupBox703.Location = (New Point(3, 33))
        GroupBox704.Location = (New Point(3, 33))
        GroupBox705.Location = (New Point(3, 33))
        GroupBox706.Location = (New Point(3, 33))
        GroupBox707.Location = (New Point(3, 33))
        GroupBox708.Location = (New Point(3, 33))
        GroupBox709.Location = (New Point(3, 33))
        GroupBox701.Visible = False
        GroupBox702.Visible = False
        GroupBox703.Visible = False
        GroupBox704.Visible = False
        GroupBox705.Visible = False
        GroupBox706.Visible = False
        ' GroupBox707, not GroupBox705, is the panel for Plate5. Keep this panel and the flag at
        ' 847 together if either one is renumbered.
        GroupBox707.Visible = True
        GroupBox708.Visible = False
        GroupBox709.Visible = False
        BankData(840) = 0
        BankData(841) = 0
        BankData(842) = 0
        BankData(843) = 0
        BankData(844) = 0
        BankData(845) = 0
        BankData(846) = 0
        ' Slot 847 pairs with GroupBox707, so the 7 in the panel number and in the flag index
        ' match, even though the button is numbered 5.
        BankData(847) = 1
        BankData(848) = 0
        BankData(849) = 0
        Call Changed11()
    End Sub

    ''' <summary>
    ''' Routes the Plate6 button to Plate6Beam4. The call omits its parentheses, which VB accepts
    ''' for a Sub with no parameters.
    ''' </summary>
    Private Sub Plate6Beam4ToolStripButton_Click(sender As Object, e As EventArgs) Handles Plate6Beam4ToolStripButton.Click
        Call Plate6Beam4
    End Sub

    ''' <summary>
    ''' Selects the Plate6 layout, which uses GroupBox709 and flag slot 849.
    ''' </summary>
    Public Sub Plate6Beam4()
        Plate0Beam4ToolStripButton.Checked = False
        Plate1Beam4ToolStripButton.Checked = False
        AngleTopLeftBeam4Button.Checked = False
        AngleBottomLeftBeam4Button.Checked = False
        AngleWebBeam4Button.Checked = False
        Plate2Beam4ToolStripButton.Checked = False
        Plate3Beam4ToolStripButton.Checked = False
        Plate4Beam4ToolStripButton.Checked = False
        Plate5Beam4ToolStripButton.Checked = False
        Plate6Beam4ToolStripButton.Checked = True
        GroupBox701.Location = (New Point(3, 33))
        GroupBox702.Location = (New Point(3, 33))
        GroupBox703.Location = (New Point(3, 33))
        GroupBox704.Location = (New Point(3, 33))
        GroupBox705.Location = (New Point(3, 33))
        GroupBox706.Location = (New Point(3, 33))
        GroupBox707.Location = (New Point(3, 33))
        GroupBox708.Location = (New Point(3, 33))
        GroupBox709.Location = (New Point(3, 33))
        GroupBox701.Visible = False
        GroupBox702.Visible = False
        GroupBox703.Visible = False
        GroupBox704.Visible = False
        GroupBox705.Visible = False
        GroupBox706.Visible = False
        GroupBox707.Visible = False
        GroupBox708.Visible = False
        ' GroupBox709 is the last panel in the beam-4 set. It is shown here while the other eight
        ' are hidden.
        GroupBox709.Visible = True
        BankData(840) = 0
        BankData(841) = 0
        BankData(842) = 0
        BankData(843) = 0
        BankData(844) = 0
        BankData(845) = 0
        BankData(846) = 0
        BankData(847) = 0
        BankData(848) = 0
        ' Slot 849, the last of the ten selector flags, marks Plate6. Slots 840 to 848 are all
        ' cleared.
        BankData(849) = 1
        Call Changed11()
    End Sub

    ''' <summary>
    ''' Recalculation is tied to MouseUp, not ValueChanged. A value change only updates storage, and
    ''' ChangedAll runs when the mouse is released over the control.
    ''' </summary>
    Private Sub AngleLengthTopBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AngleLengthTopBeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Copies the control's Decimal value into the field, converted to whatever type the field has.
    ''' BankData 388 then receives that field value, so both copies stay in step for later readers.
    ''' </summary>
    Private Sub AngleLengthTopBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleLengthTopBeam1NumericUpDown.ValueChanged
        AngleLengthTopBeam1 = AngleLengthTopBeam1NumericUpDown.Value
        BankData(388) = AngleLengthTopBeam1
    End Sub

    Private Sub AngleLengthBottomBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AngleLengthBottomBeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Same pattern as the top angle length, stored in slot 389. No other input is adjusted in
    ''' response.
    ''' </summary>
    Private Sub AngleLengthBottomBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AngleLengthBottomBeam1NumericUpDown.ValueChanged
        AngleLengthBottomBeam1 = AngleLengthBottomBeam1NumericUpDown.Value
        BankData(389) = AngleLengthBottomBeam1
    End Sub

    Private Sub b1Sbeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1Sbeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' After storing b1 for beam 1 in slot 360, the code pulls b2 down if it is now larger. For
    ''' example, with b2 at 120, setting b1 to 100 sets b2's control to 100. That raises b2's
    ''' ValueChanged, which writes 100 to slot 362.
    ''' </summary>
    Private Sub b1Sbeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1Sbeam1NumericUpDown.ValueChanged
        b1Sbeam1 = b1Sbeam1NumericUpDown.Value
        BankData(360) = b1Sbeam1
        ' Assigning NumericUpDown.Value outside its Minimum and Maximum throws. So b2's range must
        ' accept any value b1 can take for this clamp to work.
        If b1Sbeam1 < b2Sbeam1 Then b2Sbeam1NumericUpDown.Value = b1Sbeam1
    End Sub

    Private Sub b1Sbeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1Sbeam2NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Beam 2 uses the same layout as beam 1, shifted by 200. b1 goes to 560 and b2 to 562, just as
    ''' beam 1 uses 360 and 362.
    ''' </summary>
    Private Sub b1Sbeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1Sbeam2NumericUpDown.ValueChanged
        b1Sbeam2 = b1Sbeam2NumericUpDown.Value
        BankData(560) = b1Sbeam2
        If b1Sbeam2 < b2Sbeam2 Then b2Sbeam2NumericUpDown.Value = b1Sbeam2
    End Sub

    Private Sub b1Sbeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1Sbeam3NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Beam 3's block starts at 660. The b1 value is stored and b2 is clamped exactly as for beams
    ''' 1 and 2.
    ''' </summary>
    Private Sub b1Sbeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1Sbeam3NumericUpDown.ValueChanged
        b1Sbeam3 = b1Sbeam3NumericUpDown.Value
        BankData(660) = b1Sbeam3
        If b1Sbeam3 < b2Sbeam3 Then b2Sbeam3NumericUpDown.Value = b1Sbeam3
    End Sub

    Private Sub b1Sbeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1Sbeam4NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Beam 4's block starts at 760. The b1 to b2 clamp works the same way as for the other beams.
    ''' </summary>
    Private Sub b1Sbeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1Sbeam4NumericUpDown.ValueChanged
        b1Sbeam4 = b1Sbeam4NumericUpDown.Value
        BankData(760) = b1Sbeam4
        If b1Sbeam4 < b2Sbeam4 Then b2Sbeam4NumericUpDown.Value = b1Sbeam4
    End Sub

    Private Sub h1Sbeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1Sbeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' h1 follows the same rule as b1 but for the h pair. It is stored at offset 1 in the beam's
    ''' block, here 361, and h2 is lowered to match when h1 drops below it.
    ''' </summary>
    Private Sub h1Sbeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1Sbeam1NumericUpDown.ValueChanged
        h1Sbeam1 = h1Sbeam1NumericUpDown.Value
        BankData(361) = h1Sbeam1
        If h1Sbeam1 < h2Sbeam1 Then h2Sbeam1NumericUpDown.Value = h1Sbeam1
    End Sub

    Private Sub h1Sbeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1Sbeam2NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub h1Sbeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1Sbeam2NumericUpDown.ValueChanged
        h1Sbeam2 = h1Sbeam2NumericUpDown.Value
        BankData(561) = h1Sbeam2
        If h1Sbeam2 < h2Sbeam2 Then h2Sbeam2NumericUpDown.Value = h1Sbeam2
    End Sub

    Private Sub h1Sbeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1Sbeam3NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub h1Sbeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1Sbeam3NumericUpDown.ValueChanged
        h1Sbeam3 = h1Sbeam3NumericUpDown.Value
        BankData(661) = h1Sbeam3
        If h1Sbeam3 < h2Sbeam3 Then h2Sbeam3NumericUpDown.Value = h1Sbeam3
    End Sub

    Private Sub h1Sbeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1Sbeam4NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' For beam 4, h1 is written to 761. If h2 is larger, h2's control is set to h1, and its own
    ''' handler then records the new value in 763.
    ''' </summary>
    Private Sub h1Sbeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1Sbeam4NumericUpDown.ValueChanged
        h1Sbeam4 = h1Sbeam4NumericUpDown.Value
        BankData(761) = h1Sbeam4
        If h1Sbeam4 < h2Sbeam4 Then h2Sbeam4NumericUpDown.Value = h1Sbeam4
    End Sub

    Private Sub b2Sbeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2Sbeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' b2 is stored before it is checked. If it exceeds b1, the control is reset to b1, which
    ''' re-enters this handler and overwrites the field and slot 362. For example, with b1 at 150,
    ''' entering 180 first stores 180 and then ends with 150 in both.
    ''' </summary>
    Private Sub b2Sbeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2Sbeam1NumericUpDown.ValueChanged
        b2Sbeam1 = b2Sbeam1NumericUpDown.Value
        BankData(362) = b2Sbeam1
        If b2Sbeam1 > b1Sbeam1 Then b2Sbeam1NumericUpDown.Value = b1Sbeam1
    End Sub

    Private Sub b2Sbeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2Sbeam2NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Same store-then-clamp rule for beam 2's b2 at slot 562. The re-entrant call finds b2 equal
    ''' to b1 and stops there.
    ''' </summary>
    Private Sub b2Sbeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2Sbeam2NumericUpDown.ValueChanged
        b2Sbeam2 = b2Sbeam2NumericUpDown.Value
        BankData(562) = b2Sbeam2
        If b2Sbeam2 > b1Sbeam2 Then b2Sbeam2NumericUpDown.Value = b1Sbeam2
    End Sub

    Private Sub b2Sbeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2Sbeam3NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub b2Sbeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2Sbeam3NumericUpDown.ValueChanged
        b2Sbeam3 = b2Sbeam3NumericUpDown.Value
        BankData(662) = b2Sbeam3
        If b2Sbeam3 > b1Sbeam3 Then b2Sbeam3NumericUpDown.Value = b1Sbeam3
    End Sub

    Private Sub b2Sbeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2Sbeam4NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub b2Sbeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2Sbeam4NumericUpDown.ValueChanged
        b2Sbeam4 = b2Sbeam4NumericUpDown.Value
        BankData(762) = b2Sbeam4
        If b2Sbeam4 > b1Sbeam4 Then b2Sbeam4NumericUpDown.Value = b1Sbeam4
    End Sub

    Private Sub h2Sbeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h2Sbeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' h2 for beam 1 is stored in slot 363 and capped at h1. The re-entry through ValueChanged
    ''' leaves both the field and the slot at h1's value.
    ''' </summary>
    Private Sub h2Sbeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h2Sbeam1NumericUpDown.ValueChanged
        h2Sbeam1 = h2Sbeam1NumericUpDown.Value
        BankData(363) = h2Sbeam1
        If h2Sbeam1 > h1Sbeam1 Then h2Sbeam1NumericUpDown.Value = h1Sbeam1
    End Sub

    Private Sub h2Sbeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h2Sbeam2NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub h2Sbeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h2Sbeam2NumericUpDown.ValueChanged
        h2Sbeam2 = h2Sbeam2NumericUpDown.Value
        BankData(563) = h2Sbeam2
        If h2Sbeam2 > h1Sbeam2 Then h2Sbeam2NumericUpDown.Value = h1Sbeam2
    End Sub

    Private Sub h2Sbeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h2Sbeam3NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub h2Sbeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h2Sbeam3NumericUpDown.ValueChanged
        h2Sbeam3 = h2Sbeam3NumericUpDown.Value
        BankData(663) = h2Sbeam3
        If h2Sbeam3 > h1Sbeam3 Then h2Sbeam3NumericUpDown.Value = h1Sbeam3
    End Sub

    Private Sub h2Sbeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h2Sbeam4NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Beam 4's h2 goes to 763 and is capped at h1Sbeam4. This completes the b1, h1, b2 and h2
    ''' slots 760 to 763 for that beam.
    ''' </summary>
    Private Sub h2Sbeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h2Sbeam4NumericUpDown.ValueChanged
        h2Sbeam4 = h2Sbeam4NumericUpDown.Value
        BankData(763) = h2Sbeam4
        If h2Sbeam4 > h1Sbeam4 Then h2Sbeam4NumericUpDown.Value = h1Sbeam4
    End Sub

    Private Sub t1Sbeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1Sbeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' t1 has no partner value, so it is stored in slot 364 without any clamping. Any range limit
    ''' comes only from the control itself.
    ''' </summary>
    Private Sub t1Sbeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1Sbeam1NumericUpDown.ValueChanged
        t1Sbeam1 = t1Sbeam1NumericUpDown.Value
        BankData(364) = t1Sbeam1
    End Sub

    Private Sub t1Sbeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1Sbeam2NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub t1Sbeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1Sbeam2NumericUpDown.ValueChanged
        t1Sbeam2 = t1Sbeam2NumericUpDown.Value
        BankData(564) = t1Sbeam2
    End Sub

    Private Sub t1Sbeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1Sbeam3NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub t1Sbeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1Sbeam3NumericUpDown.ValueChanged
        t1Sbeam3 = t1Sbeam3NumericUpDown.Value
        BankData(664) = t1Sbeam3
    End Sub

    Private Sub t1Sbeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1Sbeam4NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Beam 4's t1 is stored in slot 764, following the same offset 4 used by the other beams.
    ''' </summary>
    Private Sub t1Sbeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1Sbeam4NumericUpDown.ValueChanged
        t1Sbeam4 = t1Sbeam4NumericUpDown.Value
        BankData(764) = t1Sbeam4
    End Sub

    Private Sub n1Sbeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles n1Sbeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' n1 is stored at offset 5 of each beam's block, here 365. Like t1, it is not checked against
    ''' any other input.
    ''' </summary>
    Private Sub n1Sbeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n1Sbeam1NumericUpDown.ValueChanged
        n1Sbeam1 = n1Sbeam1NumericUpDown.Value
        BankData(365) = n1Sbeam1
    End Sub

    Private Sub n1Sbeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles n1Sbeam2NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub n1Sbeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n1Sbeam2NumericUpDown.ValueChanged
        n1Sbeam2 = n1Sbeam2NumericUpDown.Value
        BankData(565) = n1Sbeam2
    End Sub

    Private Sub n1Sbeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles n1Sbeam3NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub n1Sbeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n1Sbeam3NumericUpDown.ValueChanged
        n1Sbeam3 = n1Sbeam3NumericUpDown.Value
        BankData(665) = n1Sbeam3
    End Sub

    Private Sub n1Sbeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles n1Sbeam4NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Beam 4's n1 lands in slot 765, the last of the 760 to 765 values written for that beam's S
    ''' inputs.
    ''' </summary>
    Private Sub n1Sbeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n1Sbeam4NumericUpDown.ValueChanged
        n1Sbeam4 = n1Sbeam4NumericUpDown.Value
        BankData(765) = n1Sbeam4
    End Sub

    Private Sub b1pBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1pBeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' The p group uses offset 10 in each beam's block: b1p at 370, 570, 670 and 770. None of these
    ''' values is clamped against another input.
    ''' </summary>
    Private Sub b1pBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1pBeam1NumericUpDown.ValueChanged
        b1pBeam1 = b1pBeam1NumericUpDown.Value
        BankData(370) = b1pBeam1
    End Sub

    Private Sub b1pBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1pBeam2NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub b1pBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1pBeam2NumericUpDown.ValueChanged
        b1pBeam2 = b1pBeam2NumericUpDown.Value
        BankData(570) = b1pBeam2
    End Sub

    Private Sub b1pBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1pBeam3NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub b1pBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1pBeam3NumericUpDown.ValueChanged
        b1pBeam3 = b1pBeam3NumericUpDown.Value
        BankData(670) = b1pBeam3
    End Sub

    Private Sub b1pBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1pBeam4NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub b1pBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1pBeam4NumericUpDown.ValueChanged
        b1pBeam4 = b1pBeam4NumericUpDown.Value
        BankData(770) = b1pBeam4
    End Sub

    Private Sub h1pBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1pBeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' h1p is stored at offset 11, so it lands in 371 for beam 1 and in 571, 671 and 771 for beams
    ''' 2 to 4.
    ''' </summary>
    Private Sub h1pBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1pBeam1NumericUpDown.ValueChanged
        h1pBeam1 = h1pBeam1NumericUpDown.Value
        BankData(371) = h1pBeam1
    End Sub

    Private Sub h1pBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1pBeam2NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub h1pBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1pBeam2NumericUpDown.ValueChanged
        h1pBeam2 = h1pBeam2NumericUpDown.Value
        BankData(571) = h1pBeam2
    End Sub

    Private Sub h1pBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1pBeam3NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub h1pBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1pBeam3NumericUpDown.ValueChanged
        h1pBeam3 = h1pBeam3NumericUpDown.Value
        BankData(671) = h1pBeam3
    End Sub

    Private Sub h1pBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1pBeam4NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub h1pBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1pBeam4NumericUpDown.ValueChanged
        h1pBeam4 = h1pBeam4NumericUpDown.Value
        BankData(771) = h1pBeam4
    End Sub

    Private Sub t1pBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1pBeam1NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' t1p is stored at offset 12 (372 for beam 1). Like the other p inputs, it only stores the
    ''' value, and ChangedAll runs on MouseUp.
    ''' </summary>
    Private Sub t1pBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1pBeam1NumericUpDown.ValueChanged
        t1pBeam1 = t1pBeam1NumericUpDown.Value
        BankData(372) = t1pBeam1
    End Sub

    Private Sub t1pBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1pBeam2NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub t1pBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1pBeam2NumericUpDown.ValueChanged
        t1pBeam2 = t1pBeam2NumericUpDown.Value
        BankData(572) = t1pBeam2
    End Sub

    Private Sub t1pBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1pBeam3NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    Private Sub t1pBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1pBeam3NumericUpDown.ValueChanged
        t1pBeam3 = t1pBeam3NumericUpDown.Value
        BankData(672) = t1pBeam3
    End Sub

    Private Sub t1pBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1pBeam4NumericUpDown.MouseUp
        Call ChangedAll
    End Sub

    ''' <summary>
    ''' Beam 4's t1p goes to 772, which completes the 770 to 772 trio for that beam.
    ''' </summary>
    Private Sub t1pBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1pBeam4NumericUpDown.ValueChanged
        t1pBeam4 = t1pBeam4NumericUpDown.Value
        BankData(772) = t1pBeam4
    End Sub

    ''' <summary>
    ''' Three separate toolbar buttons, with the En, En2 and Fa suffixes, all call Beam2TypeIPB.
    ''' Whichever one is clicked, beam 2 ends up in the same state.
    ''' </summary>
    Private Sub IPBBeam2ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam2ToolStripButton2En.Click
        Call Beam2TypeIPB()
    End Sub

    Private Sub IPBBeam2ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam2ToolStripButtonEn.Click
        Call Beam2TypeIPB()
    End Sub

    ''' <summary>
    ''' The Fa button shares the same routine as the two En buttons. Any change to how the IPB type
    ''' is applied therefore belongs in Beam2TypeIPB, not in these handlers.
    ''' </summary>
    Private Sub IPBBeam2ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam2ToolStripButtonFa.Click
        Call Beam2TypeIPB()
    End Sub

End Class
