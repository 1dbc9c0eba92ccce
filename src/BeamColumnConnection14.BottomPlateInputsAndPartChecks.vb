Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form


#Region "Top and Bottom Beams"

    ''' <summary>
    ''' Each numeric box has two handlers. ValueChanged copies the value into its field and its
    ''' BankData slot. MouseUp runs ChangedAll. Recalculation therefore follows a mouse release on
    ''' the box, not each value step or typed entry.
    ''' </summary>
    Private Sub L1BottomBeam1NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L1BottomBeam1NumericUpDown.MouseUp
        ' ChangedAll takes no arguments and ignores the mouse event's button and position. It
        ' works only from the fields and BankData slots that the ValueChanged handlers keep
        ' current.
        Call ChangedAll()
    End Sub
    Private Sub L1BottomBeam1NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1BottomBeam1NumericUpDown.ValueChanged
        ' ValueChanged also fires when code assigns Value, not only when the user edits the box.
        ' Either way the field and slot 382 are updated.
        L1BottomBeam1 = L1BottomBeam1NumericUpDown.Value
        BankData(382) = L1BottomBeam1
        ' LBottomPlate0Beam1 is the sum of the three segment lengths. All three L handlers
        ' recompute it, so it stays right whichever segment changes; for example 120 + 250 + 80
        ' gives 380. None of these handlers writes the sum to BankData.
        LBottomPlate0Beam1 = L1BottomBeam1 + L2BottomBeam1 + L3BottomBeam1
    End Sub
    ''' <summary>
    ''' The L2 box is wired like L1: releasing the mouse recalculates, and the value itself is
    ''' captured in ValueChanged.
    ''' </summary>
    Private Sub L2BottomBeam1NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L2BottomBeam1NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub L2BottomBeam1NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2BottomBeam1NumericUpDown.ValueChanged
        ' Slot 383 holds L2, between L1 at 382 and L3 at 384.
        L2BottomBeam1 = L2BottomBeam1NumericUpDown.Value
        BankData(383) = L2BottomBeam1
        ' The other two segments are read from their fields, not from their boxes. The total
        ' therefore adds whatever their handlers last stored, and a segment that has never changed
        ' contributes whatever its field already holds.
        LBottomPlate0Beam1 = L1BottomBeam1 + L2BottomBeam1 + L3BottomBeam1
    End Sub
    Private Sub L3BottomBeam1NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L3BottomBeam1NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub L3BottomBeam1NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L3BottomBeam1NumericUpDown.ValueChanged
        ' Slot 384 holds L3. It is the last length slot before the thickness at 385.
        L3BottomBeam1 = L3BottomBeam1NumericUpDown.Value
        BankData(384) = L3BottomBeam1
        LBottomPlate0Beam1 = L1BottomBeam1 + L2BottomBeam1 + L3BottomBeam1
    End Sub
    ''' <summary>
    ''' The thickness box also triggers ChangedAll on mouse release, even though its value feeds no
    ''' total here.
    ''' </summary>
    Private Sub t1BottomBeam1NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1BottomBeam1NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub t1BottomBeam1NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1BottomBeam1NumericUpDown.ValueChanged
        ' Thickness is not part of the length sum, so no total is updated here.
        t1BottomBeam1 = t1BottomBeam1NumericUpDown.Value
        ' Slot 385 closes Beam1's block of six: b1 at 380, b2 at 381, L1 to L3 at 382 to 384, and
        ' t1 at 385.
        BankData(385) = t1BottomBeam1
    End Sub
    Private Sub b1BottomBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1BottomBeam1NumericUpDown.ValueChanged
        ' NumericUpDown.Value is a Decimal. Convert.ToSingle narrows it to Single before it
        ' reaches the field and slot 380, so fractional inputs keep only Single precision.
        b1BottomBeam1 = Convert.ToSingle(b1BottomBeam1NumericUpDown.Value)
        BankData(380) = b1BottomBeam1
        ' When mkhControl1 is 2, a b1 below b2 is pushed up to b2. Setting Value re-enters this
        ' handler once: with b2 = 90 and 60 entered, slot 380 briefly holds 60 and then 90. The
        ' nested check 90 < 90 fails, so there is no further recursion. The assignment needs b2 to
        ' lie within this box's Minimum and Maximum, because NumericUpDown.Value rejects values
        ' outside them.
        If mkhControl1 = 2 And b1BottomBeam1 < b2BottomBeam1 Then b1BottomBeam1NumericUpDown.Value = b2BottomBeam1
    End Sub
    Private Sub b2BottomBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2BottomBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b2BottomBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2BottomBeam1NumericUpDown.ValueChanged
        ' b2 is converted the same way as b1 and stored in slot 381, right after b1's slot.
        b2BottomBeam1 = Convert.ToSingle(b2BottomBeam1NumericUpDown.Value)
        BankData(381) = b2BottomBeam1
        ' This is the mirror clamp. With b1 = 200 and 250 entered, Value is set back to 200. The
        ' re-entered call overwrites slot 381 with 200, and 200 > 200 fails, so it stops there.
        ' When mkhControl1 is not 2, b2 may exceed b1 and nothing in these handlers corrects it
        ' later.
        If mkhControl1 = 2 And b2BottomBeam1 > b1BottomBeam1 Then b2BottomBeam1NumericUpDown.Value = b1BottomBeam1
    End Sub
    Private Sub b1BottomBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1BottomBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Beam2 uses Beam1's slot layout shifted by 200: b1 at 580, b2 at 581, L1 to L3 at 582 to 584,
    ''' and t1 at 585.
    ''' </summary>
    Private Sub b1BottomBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1BottomBeam2NumericUpDown.ValueChanged
        b1BottomBeam2 = Convert.ToSingle(b1BottomBeam2NumericUpDown.Value)
        BankData(580) = b1BottomBeam2
        ' This is the same b1 >= b2 rule for Beam2. It compares against the b2BottomBeam2 field,
        ' so it uses the b2 last stored by its handler.
        If mkhControl1 = 2 And b1BottomBeam2 < b2BottomBeam2 Then b1BottomBeam2NumericUpDown.Value = b2BottomBeam2
    End Sub
    Private Sub b2BottomBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2BottomBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b2BottomBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2BottomBeam2NumericUpDown.ValueChanged
        b2BottomBeam2 = Convert.ToSingle(b2BottomBeam2NumericUpDown.Value)
        BankData(581) = b2BottomBeam2
        ' This is the Beam2 mirror clamp. It re-enters once, stores b1's value in slot 581 and
        ' then stops, because the values are equal.
        If mkhControl1 = 2 And b2BottomBeam2 > b1BottomBeam2 Then b2BottomBeam2NumericUpDown.Value = b1BottomBeam2
    End Sub
    Private Sub L1BottomBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L1BottomBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L1BottomBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L1BottomBeam2NumericUpDown.ValueChanged
        L1BottomBeam2 = Convert.ToSingle(L1BottomBeam2NumericUpDown.Value)
        BankData(582) = L1BottomBeam2
        ' This is Beam2's running length total. As with Beam1, it lives only in LBottomPlate0Beam2
        ' and is not written to any BankData slot.
        LBottomPlate0Beam2 = L1BottomBeam2 + L2BottomBeam2 + L3BottomBeam2
    End Sub
    Private Sub L2BottomBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L2BottomBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L2BottomBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L2BottomBeam2NumericUpDown.ValueChanged
        L2BottomBeam2 = Convert.ToSingle(L2BottomBeam2NumericUpDown.Value)
        BankData(583) = L2BottomBeam2
        ' The total is recomputed in all three L handlers, so editing the middle segment alone
        ' also refreshes it.
        LBottomPlate0Beam2 = L1BottomBeam2 + L2BottomBeam2 + L3BottomBeam2
    End Sub
    Private Sub L3BottomBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L3BottomBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L3BottomBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L3BottomBeam2NumericUpDown.ValueChanged
        L3BottomBeam2 = Convert.ToSingle(L3BottomBeam2NumericUpDown.Value)
        BankData(584) = L3BottomBeam2
        ' Example: segments of 150, 300 and 50 give LBottomPlate0Beam2 = 500, whichever of the
        ' three boxes was edited last.
        LBottomPlate0Beam2 = L1BottomBeam2 + L2BottomBeam2 + L3BottomBeam2
    End Sub
    Private Sub t1BottomBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1BottomBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub t1BottomBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1BottomBeam2NumericUpDown.ValueChanged
        t1BottomBeam2 = Convert.ToSingle(t1BottomBeam2NumericUpDown.Value)
        ' Slot 585 ends Beam2's block. The thickness is stored but not added to any total.
        BankData(585) = t1BottomBeam2
    End Sub


    Private Sub b1BottomBeam3NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1BottomBeam3NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub b1BottomBeam3NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1BottomBeam3NumericUpDown.ValueChanged
        ' Beam3 uses Beam1's slot layout shifted by 300, and Beam4 shifts it by 400: L1, L2, L3
        ' and t1 sit at 682-685 and 782-785, against 382-385 for Beam1.
        b1BottomBeam3 = b1BottomBeam3NumericUpDown.Value
        ' Beam3's block runs from 680 to 685, in the same order as Beam1's block from 380 to 385.
        BankData(680) = b1BottomBeam3
        ' Once the design is in (mkhControl1 = 2), b1 is kept no smaller than b2. Setting Value
        ' re-enters this handler, which then writes the corrected value to BankData(680) over the
        ' one just stored. For example, with b2 = 150 and 120 entered here, the slot holds 120
        ' briefly and then 150. While NewData2 restores a design, the stored b1 stands.
        If mkhControl1 = 2 And b1BottomBeam3 < b2BottomBeam3 Then b1BottomBeam3NumericUpDown.Value = b2BottomBeam3
    End Sub

    Private Sub b2BottomBeam3NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2BottomBeam3NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub b2BottomBeam3NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2BottomBeam3NumericUpDown.ValueChanged
        b2BottomBeam3 = b2BottomBeam3NumericUpDown.Value
        ' Slot 681 is written before the clamp. For a moment it can hold a b2 larger than b1,
        ' until the re-entered call overwrites it with b1's value.
        BankData(681) = b2BottomBeam3
        ' This is the mirror rule: once the design is in, b2 may not exceed the last stored
        ' b1BottomBeam3. Together with the b1 handler it keeps b2 <= b1 whichever box is edited.
        If mkhControl1 = 2 And b2BottomBeam3 > b1BottomBeam3 Then b2BottomBeam3NumericUpDown.Value = b1BottomBeam3
    End Sub

    Private Sub L1BottomBeam3NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L1BottomBeam3NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub L1BottomBeam3NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1BottomBeam3NumericUpDown.ValueChanged
        L1BottomBeam3 = L1BottomBeam3NumericUpDown.Value
        BankData(682) = L1BottomBeam3
        ' Example: L1 = 100, L2 = 200 and L3 = 100 give LBottomPlate0Beam3 = 400. It is recomputed
        ' whichever of the three Beam3 length boxes changes.
        LBottomPlate0Beam3 = L1BottomBeam3 + L2BottomBeam3 + L3BottomBeam3
    End Sub
    Private Sub L2BottomBeam3NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L2BottomBeam3NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub L2BottomBeam3NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2BottomBeam3NumericUpDown.ValueChanged
        L2BottomBeam3 = L2BottomBeam3NumericUpDown.Value
        BankData(683) = L2BottomBeam3
        ' L2 for Beam3 goes to slot 683, and the total is refreshed from all three Beam3 fields.
        LBottomPlate0Beam3 = L1BottomBeam3 + L2BottomBeam3 + L3BottomBeam3
    End Sub
    Private Sub L3BottomBeam3NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L3BottomBeam3NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub L3BottomBeam3NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L3BottomBeam3NumericUpDown.ValueChanged
        L3BottomBeam3 = L3BottomBeam3NumericUpDown.Value
        BankData(684) = L3BottomBeam3
        ' L3 for Beam3 goes to slot 684. The total is held only in the field and never stored in
        ' BankData.
        LBottomPlate0Beam3 = L1BottomBeam3 + L2BottomBeam3 + L3BottomBeam3
    End Sub
    Private Sub t1BottomBeam3NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1BottomBeam3NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub t1BottomBeam3NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1BottomBeam3NumericUpDown.ValueChanged
        t1BottomBeam3 = t1BottomBeam3NumericUpDown.Value
        ' Slot 685 holds Beam3's thickness, matching 385 for Beam1.
        BankData(685) = t1BottomBeam3
    End Sub


    Private Sub b1BottomBeam4NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1BottomBeam4NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub b1BottomBeam4NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1BottomBeam4NumericUpDown.ValueChanged
        b1BottomBeam4 = b1BottomBeam4NumericUpDown.Value
        ' Slot 780 holds Beam4's b1. It is written before the clamp below, so a corrected value
        ' replaces it on re-entry.
        BankData(780) = b1BottomBeam4
        ' This is the same b1 >= b2 rule for Beam4, with slots 780 and 781.
        If mkhControl1 = 2 And b1BottomBeam4 < b2BottomBeam4 Then b1BottomBeam4NumericUpDown.Value = b2BottomBeam4
    End Sub
    Private Sub b2BottomBeam4NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2BottomBeam4NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub b2BottomBeam4NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2BottomBeam4NumericUpDown.ValueChanged
        b2BottomBeam4 = b2BottomBeam4NumericUpDown.Value
        BankData(781) = b2BottomBeam4
        ' This is the Beam4 mirror clamp. With b1 = 180 and 200 entered, slot 781 ends at 180
        ' after one re-entry.
        If mkhControl1 = 2 And b2BottomBeam4 > b1BottomBeam4 Then b2BottomBeam4NumericUpDown.Value = b1BottomBeam4
    End Sub

    Private Sub L1BottomBeam4NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L1BottomBeam4NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub L1BottomBeam4NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1BottomBeam4NumericUpDown.ValueChanged
        L1BottomBeam4 = L1BottomBeam4NumericUpDown.Value
        BankData(782) = L1BottomBeam4
        ' Beam4's length total follows the same rule: it is the sum of the three segment fields,
        ' kept out of BankData.
        LBottomPlate0Beam4 = L1BottomBeam4 + L2BottomBeam4 + L3BottomBeam4
    End Sub
    Private Sub L2BottomBeam4NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L2BottomBeam4NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub L2BottomBeam4NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2BottomBeam4NumericUpDown.ValueChanged
        L2BottomBeam4 = L2BottomBeam4NumericUpDown.Value
        BankData(783) = L2BottomBeam4
        ' L2 for Beam4 is stored in slot 783, between 782 and 784.
        LBottomPlate0Beam4 = L1BottomBeam4 + L2BottomBeam4 + L3BottomBeam4
    End Sub
    Private Sub L3BottomBeam4NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L3BottomBeam4NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub L3BottomBeam4NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L3BottomBeam4NumericUpDown.ValueChanged
        L3BottomBeam4 = L3BottomBeam4NumericUpDown.Value
        BankData(784) = L3BottomBeam4
        ' L3 for Beam4 is stored in slot 784, and the total is then rebuilt from all three fields.
        LBottomPlate0Beam4 = L1BottomBeam4 + L2BottomBeam4 + L3BottomBeam4
    End Sub
    Private Sub t1BottomBeam4NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1BottomBeam4NumericUpDown.MouseUp
        Call ChangedAll()
    End Sub
    Private Sub t1BottomBeam4NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1BottomBeam4NumericUpDown.ValueChanged
        t1BottomBeam4 = t1BottomBeam4NumericUpDown.Value
        ' Slot 785 closes Beam4's block of six, from 780 to 785.
        BankData(785) = t1BottomBeam4
    End Sub

#End Region

#Region "Plate1Beam1_Plate1Beam1ToolStripButtonBeam1"
    ''' <summary>
    ''' Every checkbox handler follows one pattern. It stores 1 or 0 in the part's BankData flag and
    ''' shows or hides the part's view button. It then shows that part's view or falls back to
    ''' another, and finally runs ChangedAll.
    ''' </summary>
    Private Sub Plate1Beam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate1Beam1CheckBox.CheckedChanged
        If Plate1Beam1CheckBox.Checked = True Then
            ' Beam1's flags sit in 390 to 399, one per part. Plate1 is 390, Plate0 391, Plate2
            ' 392, Plate3 393, Plate4 394, Plate5 395, the three angles 396 to 398, and Plate6
            ' 399.
            BankData(390) = 1
            Plate1Beam1ToolStripButton.Visible = True
            ' The new part's view is shown directly, not through ToolStripButtonBeam1. A newly
            ' checked part is therefore shown even when a part earlier in the fallback order is
            ' also visible.
            Call Plate1Beam1()
        Else
            BankData(390) = 0
            ' The button must be hidden before ToolStripButtonBeam1 runs. The fallback picks by
            ' button visibility and would otherwise reselect the part just removed.
            Plate1Beam1ToolStripButton.Visible = False
            Call ToolStripButtonBeam1()
        End If
        ' ChangedAll runs on both branches, after the flag has been written, so any BankData value
        ' it reads already matches the box.
        Call ChangedAll()
    End Sub
#End Region
#Region "Plate0Beam1_Plate0Beam1ToolStripButtonBeam1"
    Private Sub Plate0Beam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate0Beam1CheckBox.CheckedChanged
        If Plate0Beam1CheckBox.Checked = True Then
            ' Slot 391 is Plate0's flag for Beam1.
            BankData(391) = 1
            Plate0Beam1ToolStripButton.Visible = True
            Call Plate0Beam1()
        Else
            BankData(391) = 0
            Plate0Beam1ToolStripButton.Visible = False
            ' Plate0 is seventh in ToolStripButtonBeam1's order. Example: with Plate1 and Plate2
            ' still checked and no angles, unchecking Plate0 shows Plate1, which is second in the
            ' order, ahead of Plate2 in ninth.
            Call ToolStripButtonBeam1()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "Plate2_Plate2ToolStripButtonBeam1"
    Private Sub Plate2Beam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate2Beam1CheckBox.CheckedChanged
        If Plate2Beam1CheckBox.Checked = True Then
            ' Slot 392 is Plate2's flag for Beam1.
            BankData(392) = 1
            Plate2Beam1ToolStripButton.Visible = True
            Call Plate2Beam1()
        Else
            BankData(392) = 0
            Plate2Beam1ToolStripButton.Visible = False
            ' Plate2 is ninth in the fallback order, so when it is removed, any other visible
            ' Beam1 part except Plate6 takes precedence.
            Call ToolStripButtonBeam1()
        End If
        Call ChangedAll()
    End Sub

#End Region
#Region "Plate3Beam1_Plate3Beam1ToolStripButtonBeam1"
    Private Sub Plate3Beam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate3Beam1CheckBox.CheckedChanged
        If Plate3Beam1CheckBox.Checked = True Then
            ' Slot 393 is Plate3's flag for Beam1.
            BankData(393) = 1
            Plate3Beam1ToolStripButton.Visible = True
            Call Plate3Beam1()
        Else
            BankData(393) = 0
            Plate3Beam1ToolStripButton.Visible = False
            ' With the top-right angle, Plate1 and Plate5 all hidden, Plate3's removal falls to
            ' the web angle next, then to the stiffener button.
            Call ToolStripButtonBeam1()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "Plate4Beam1_Plate4Beam1ToolStripButtonBeam1"
    Private Sub Plate4Beam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate4Beam1CheckBox.CheckedChanged
        If Plate4Beam1CheckBox.Checked = True Then
            ' Slot 394 is Plate4's flag for Beam1.
            BankData(394) = 1
            Plate4Beam1ToolStripButton.Visible = True
            ' Plate4 is drawn by StiffnerBeam1, the same routine the fallback uses for
            ' Plate4Beam1ToolStripButton.
            Call StiffnerBeam1()
        Else
            BankData(394) = 0
            Plate4Beam1ToolStripButton.Visible = False
            Call ToolStripButtonBeam1()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "AngleTopRightBeam1_AngleTopRightBeam1ToolStripButtonBeam1"
    Private Sub AngleTopRightBeam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleTopRightBeam1CheckBox.CheckedChanged
        If AngleTopRightBeam1CheckBox.Checked = True Then
            ' The Beam1 angle flags are top-right 396, bottom-right 397 and web 398, so the slot
            ' order differs from the handler order.
            BankData(396) = 1
            AngleTopRightBeam1Button.Visible = True
            Call AngleTopRightBeam1()
        Else
            BankData(396) = 0
            AngleTopRightBeam1Button.Visible = False
            Call ToolStripButtonBeam1()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "AngleWebBeam1_AngleWebBeam1ToolStripButtonBeam1"
    Private Sub AngleWebBeam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleWebBeam1CheckBox.CheckedChanged
        If AngleWebBeam1CheckBox.Checked = True Then
            ' Slot 398 is the web angle's flag for Beam1, the last of the three angle slots.
            BankData(398) = 1
            AngleWebBeam1Button.Visible = True
            Call AngleWebBeam1()
        Else
            BankData(398) = 0
            AngleWebBeam1Button.Visible = False
            Call ToolStripButtonBeam1()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "AngleBottomRightBeam1_AngleBottomRightBeam1ToolStripButtonBeam1"
    Private Sub AngleBottomRightBeam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleBottomRightBeam1CheckBox.CheckedChanged
        If AngleBottomRightBeam1CheckBox.Checked = True Then
            ' Slot 397 is the bottom-right angle's flag for Beam1.
            BankData(397) = 1
            AngleBottomRightBeam1Button.Visible = True
            Call AngleBottomRightBeam1()
        Else
            BankData(397) = 0
            AngleBottomRightBeam1Button.Visible = False
            ' The bottom-right angle is eighth in the fallback order, so almost every other
            ' visible Beam1 part is preferred over it.
            Call ToolStripButtonBeam1()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "Plate1Beam2"
    Private Sub Plate1Beam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate1Beam2CheckBox.CheckedChanged
        If Plate1Beam2CheckBox.Checked = True Then
            ' Beam2's flags mirror Beam1's shifted by 200. The exception is the angles, which are
            ' the left-hand ones: top-left 596, bottom-left 597 and web 598.
            BankData(590) = 1

            Plate1Beam2ToolStripButton.Visible = True
            Call Plate1Beam2()
        Else
            BankData(590) = 0
            Plate1Beam2ToolStripButton.Visible = False
            ' Beam2 parts fall back through ToolStripButtonBeam2, not the Beam1 routine.
            Call ToolStripButtonBeam2()

        End If
        ' Plate1Beam2 still calls the shared ChangedAll, so a change on either beam triggers the
        ' same recalculation.
        Call ChangedAll()
    End Sub
#End Region
#Region "ToolStripButtonBeamWeb"
    ''' <summary>
    ''' Picks the view to show after a part is removed: the first visible button in this fixed order
    ''' wins. If no button is visible, nothing is shown or changed. Reordering the branches changes
    ''' which view appears after a box is unchecked.
    ''' </summary>
    Public Sub ToolStripButtonBeam1()
        ' Example: with Plate3, Plate0 and Plate2 visible and all angles hidden, Plate3 is fourth
        ' in the order and wins, so Plate3Beam1 runs.
        If AngleTopRightBeam1Button.Visible = True Then
            Call AngleTopRightBeam1()
        ElseIf Plate1Beam1ToolStripButton.Visible = True Then
            Call Plate1Beam1()
        ElseIf Plate5Beam1ToolStripButton.Visible = True Then
            Call Plate5Beam1()
        ElseIf Plate3Beam1ToolStripButton.Visible = True Then
            Call Plate3Beam1()
        ElseIf AngleWebBeam1Button.Visible = True Then
            Call AngleWebBeam1()
        ElseIf Plate4Beam1ToolStripButton.Visible = True Then
            Call StiffnerBeam1()
        ElseIf Plate0Beam1ToolStripButton.Visible = True Then
            Call Plate0Beam1()
        ElseIf AngleBottomRightBeam1Button.Visible = True Then
            Call AngleBottomRightBeam1()
        ElseIf Plate2Beam1ToolStripButton.Visible = True Then
            Call Plate2Beam1()
        ElseIf Plate6Beam1ToolStripButton.Visible = True Then
            ' Plate6 is checked last, so its view is chosen only when every other Beam1 button is
            ' hidden. The empty Else leaves the current view in place.
            Call Plate6Beam1()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Beam2 and Beam4 check the left-hand angles, where Beam1 and Beam3 check the right-hand ones.
    ''' The rest of the order matches.
    ''' </summary>
    Public Sub ToolStripButtonBeam2()
        ' This fallback runs from the Beam2 checkbox handlers' Else branches, including the Plate5
        ' and Plate6 Beam2 handlers.
        If AngleTopLeftBeam2Button.Visible = True Then
            Call AngleTopLeftBeam2()
        ElseIf Plate1Beam2ToolStripButton.Visible = True Then
            Call Plate1Beam2()
        ElseIf Plate5Beam2ToolStripButton.Visible = True Then
            Call Plate5Beam2()
        ElseIf Plate3Beam2ToolStripButton.Visible = True Then
            Call Plate3Beam2()
        ElseIf AngleWebBeam2Button.Visible = True Then
            Call AngleWebBeam2()
        ElseIf Plate4Beam2ToolStripButton.Visible = True Then
            ' For Beam2, as for Beam1, the Plate4 button maps to the stiffener view routine rather
            ' than a routine named after Plate4.
            Call StiffnerBeam2()
        ElseIf Plate0Beam2ToolStripButton.Visible = True Then
            Call Plate0Beam2()
        ElseIf AngleBottomLeftBeam2Button.Visible = True Then
            Call AngleBottomLeftBeam2()
        ElseIf Plate2Beam2ToolStripButton.Visible = True Then
            Call Plate2Beam2()
        ElseIf Plate6Beam2ToolStripButton.Visible = True Then
            Call Plate6Beam2()
        Else
        End If
    End Sub
    Public Sub ToolStripButtonBeam3()
        ' Beam3 keeps Beam1's order with the right-hand angles. In the handlers shown, the
        ' Plate5Beam3 and Plate6Beam3 Else branches call it.
        If AngleTopRightBeam3Button.Visible = True Then
            Call AngleTopRightBeam3()
        ElseIf Plate1Beam3ToolStripButton.Visible = True Then
            Call Plate1Beam3()
        ElseIf Plate5Beam3ToolStripButton.Visible = True Then
            Call Plate5Beam3()
        ElseIf Plate3Beam3ToolStripButton.Visible = True Then
            Call Plate3Beam3()
        ElseIf AngleWebBeam3Button.Visible = True Then
            Call AngleWebBeam3()
        ElseIf Plate4Beam3ToolStripButton.Visible = True Then
            Call StiffnerBeam3()
        ElseIf Plate0Beam3ToolStripButton.Visible = True Then
            Call Plate0Beam3()
        ElseIf AngleBottomRightBeam3Button.Visible = True Then
            Call AngleBottomRightBeam3()
        ElseIf Plate2Beam3ToolStripButton.Visible = True Then
            Call Plate2Beam3()
        ElseIf Plate6Beam3ToolStripButton.Visible = True Then
            Call Plate6Beam3()
        Else
        End If
    End Sub

    Public Sub ToolStripButtonBeam4()
        ' Beam4 keeps Beam2's order with the left-hand angles. It is reached from the Plate5Beam4
        ' and Plate6Beam4 Else branches.
        If AngleTopLeftBeam4Button.Visible = True Then
            Call AngleTopLeftBeam4()
        ElseIf Plate1Beam4ToolStripButton.Visible = True Then
            Call Plate1Beam4()
        ElseIf Plate5Beam4ToolStripButton.Visible = True Then
            Call Plate5Beam4()
        ElseIf Plate3Beam4ToolStripButton.Visible = True Then
            Call Plate3Beam4()
        ElseIf AngleWebBeam4Button.Visible = True Then
            Call AngleWebBeam4()
        ElseIf Plate4Beam4ToolStripButton.Visible = True Then
            Call StiffnerBeam4()
        ElseIf Plate0Beam4ToolStripButton.Visible = True Then
            Call Plate0Beam4()
        ElseIf AngleBottomLeftBeam4Button.Visible = True Then
            Call AngleBottomLeftBeam4()
        ElseIf Plate2Beam4ToolStripButton.Visible = True Then
            Call Plate2Beam4()
        ElseIf Plate6Beam4ToolStripButton.Visible = True Then
            Call Plate6Beam4()
        Else
        End If
    End Sub
#End Region
#Region "AngleTopLeftBeam2_AngleTopLeftBeam2ToolStripButtonBeam2"
    Private Sub AngleTopLeftBeam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleTopLeftBeam2CheckBox.CheckedChanged
        If AngleTopLeftBeam2CheckBox.Checked = True Then
            ' Slot 596 is Beam2's top-left angle flag, corresponding to 396 for Beam1's top-right
            ' angle.
            BankData(596) = 1
            AngleTopLeftBeam2Button.Visible = True
            Call AngleTopLeftBeam2()
        Else
            BankData(596) = 0
            AngleTopLeftBeam2Button.Visible = False
            ' The top-left angle heads ToolStripButtonBeam2's order. Once its button is hidden,
            ' the choice passes to Plate1Beam2 if that is visible.
            Call ToolStripButtonBeam2()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "AngleWebBeam2_AngleWebBeam2ToolStripButtonBeam2"
    Private Sub AngleWebBeam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleWebBeam2CheckBox.CheckedChanged
        If AngleWebBeam2CheckBox.Checked = True Then
            ' Slot 598 is Beam2's web angle flag.
            BankData(598) = 1
            AngleWebBeam2Button.Visible = True
            Call AngleWebBeam2()
        Else
            BankData(598) = 0
            AngleWebBeam2Button.Visible = False
            Call ToolStripButtonBeam2()
        End If
        Call ChangedAll()
    End Sub

#End Region
#Region "Plate3Beam2_Plate3Beam2ToolStripButtonBeam2"
    Private Sub Plate3Beam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate3Beam2CheckBox.CheckedChanged
        If Plate3Beam2CheckBox.Checked = True Then
            ' Slot 593 is Plate3's flag for Beam2.
            BankData(593) = 1
            Plate3Beam2ToolStripButton.Visible = True
            Call Plate3Beam2()
        Else
            BankData(593) = 0
            Plate3Beam2ToolStripButton.Visible = False
            Call ToolStripButtonBeam2()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "Plate0Beam2_Plate0Beam2ToolStripButtonBeam2"
    Private Sub Plate0Beam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate0Beam2CheckBox.CheckedChanged
        If Plate0Beam2CheckBox.Checked = True Then
            ' Slot 591 is Plate0's flag for Beam2.
            BankData(591) = 1
            Plate0Beam2ToolStripButton.Visible = True
            Call Plate0Beam2()
        Else
            BankData(591) = 0
            Plate0Beam2ToolStripButton.Visible = False
            Call ToolStripButtonBeam2()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "AngleBottomLeftBeam2_AngleBottomLeftBeam2ToolStripButtonBeam2"
    Private Sub AngleBottomLeftBeam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleBottomLeftBeam2CheckBox.CheckedChanged
        If AngleBottomLeftBeam2CheckBox.Checked = True Then
            ' Slot 597 is Beam2's bottom-left angle flag.
            BankData(597) = 1
            AngleBottomLeftBeam2Button.Visible = True
            Call AngleBottomLeftBeam2()
        Else
            BankData(597) = 0
            AngleBottomLeftBeam2Button.Visible = False
            Call ToolStripButtonBeam2()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "Plate2Beam2_Plate2Beam2ToolStripButtonBeam2"
    Private Sub Plate2Beam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate2Beam2CheckBox.CheckedChanged
        If Plate2Beam2CheckBox.Checked = True Then
            ' Slot 592 is Plate2's flag for Beam2.
            BankData(592) = 1
            Plate2Beam2ToolStripButton.Visible = True
            Call Plate2Beam2()
        Else
            BankData(592) = 0
            Plate2Beam2ToolStripButton.Visible = False
            Call ToolStripButtonBeam2()
        End If
        Call ChangedAll()
    End Sub

#End Region
#Region "Plate4Beam2_Plate4Beam2ToolStripButtonBeam2"
    Private Sub Plate4Beam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate4Beam2CheckBox.CheckedChanged
        If Plate4Beam2CheckBox.Checked = True Then
            BankData(594) = 1
            Plate4Beam2ToolStripButton.Visible = True
            ' StiffnerBeam2 draws Plate4 for Beam2, the same routine ToolStripButtonBeam2 picks
            ' when only Plate4 remains visible.
            Call StiffnerBeam2()
        Else
            BankData(594) = 0
            Plate4Beam2ToolStripButton.Visible = False
            Call ToolStripButtonBeam2()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "Plate5Beam1_Plate5Beam1ToolStripButtonBeam1"
    ''' <summary>
    ''' The four Plate5 boxes are kept all checked or all unchecked. Setting Checked raises
    ''' CheckedChanged only when the value actually changes, so the chain ends. Checking Beam1 runs
    ''' the Beam2 handler, which runs Beam3, which runs Beam4. Every other assignment, including the
    ''' one on the box itself, changes nothing.
    ''' </summary>
    Private Sub Plate5Beam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate5Beam1CheckBox.CheckedChanged
        If Plate5Beam1CheckBox.Checked = True Then
            BankData(395) = 1
            Plate5Beam1ToolStripButton.Visible = True
            Plate5Beam1CheckBox.Checked = True
            ' Beam2's handler runs to completion inside this assignment and checks Beam3, which
            ' checks Beam4. By the next line all four boxes are checked, and the Beam4, Beam3 and
            ' Beam2 views have been shown in that order.
            Plate5Beam2CheckBox.Checked = True
            Plate5Beam3CheckBox.Checked = True
            Plate5Beam4CheckBox.Checked = True
            ' The nested handlers call their own views first, so this call runs last and the
            ' clicked box's view is the one left showing.
            Call Plate5Beam1()
        Else
            BankData(395) = 0
            ' The button is hidden before the cascade, so the ToolStripButtonBeam1 call at the end
            ' cannot reselect Plate5Beam1.
            Plate5Beam1ToolStripButton.Visible = False
            Plate5Beam1CheckBox.Checked = False
            Plate5Beam2CheckBox.Checked = False
            Plate5Beam3CheckBox.Checked = False
            Plate5Beam4CheckBox.Checked = False
            ' The nested handlers finish first, running the Beam4, Beam3 and then Beam2 fallbacks.
            ' This Beam1 fallback runs last and decides the view left showing.
            Call ToolStripButtonBeam1()
        End If
        ' When Beam1 is the box clicked, ChangedAll runs twice: once at the end of the nested
        ' Beam2 handler and once here.
        Call ChangedAll()
    End Sub
#End Region
#Region "Plate5Beam2_Plate5Beam2ToolStripButtonBeam2"
    Private Sub Plate5Beam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate5Beam2CheckBox.CheckedChanged
        If Plate5Beam2CheckBox.Checked = True Then
            BankData(595) = 1
            Plate5Beam2ToolStripButton.Visible = True
            ' When Beam2 is the box clicked, this line runs the whole Beam1 cascade, which checks
            ' Beam3 and Beam4. ChangedAll then runs in Beam1's handler and again below.
            Plate5Beam1CheckBox.Checked = True
            Plate5Beam2CheckBox.Checked = True
            Plate5Beam3CheckBox.Checked = True
            Plate5Beam4CheckBox.Checked = True
            ' This runs after the nested handlers return, so the Beam2 view replaces the Beam4,
            ' Beam3 and Beam1 views they showed.
            Call Plate5Beam2()
        Else
            BankData(595) = 0
            Plate5Beam2ToolStripButton.Visible = False
            Plate5Beam1CheckBox.Checked = False
            Plate5Beam2CheckBox.Checked = False
            Plate5Beam3CheckBox.Checked = False
            Plate5Beam4CheckBox.Checked = False
            ' The Beam2 fallback runs after the nested handlers' fallbacks, so it decides the view
            ' when Beam2 was the box cleared.
            Call ToolStripButtonBeam2()
        End If
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' This handler and the Beam4 one do not call ChangedAll. While the four boxes agree
    ''' beforehand, a change here also flips the Beam1 and Beam2 boxes, and their handlers do call
    ''' it.
    ''' </summary>
    Private Sub Plate5Beam3CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate5Beam3CheckBox.CheckedChanged
        If Plate5Beam3CheckBox.Checked = True Then
            BankData(695) = 1
            Plate5Beam3ToolStripButton.Visible = True
            ' When Beam3 is clicked, this assignment runs Beam1's handler, which checks Beam2,
            ' which checks Beam4. The views are shown in the order Beam4, Beam2, Beam1, and
            ' Plate5Beam3 comes last.
            Plate5Beam1CheckBox.Checked = True
            Plate5Beam2CheckBox.Checked = True
            Plate5Beam3CheckBox.Checked = True
            Plate5Beam4CheckBox.Checked = True
            Call Plate5Beam3()
        Else
            BankData(695) = 0
            Plate5Beam3ToolStripButton.Visible = False
            Plate5Beam1CheckBox.Checked = False
            Plate5Beam2CheckBox.Checked = False
            Plate5Beam3CheckBox.Checked = False
            Plate5Beam4CheckBox.Checked = False
            ' When Beam3 is the box cleared, the cascade through Beam1's and Beam2's handlers runs
            ' the Beam4, Beam2 and Beam1 fallbacks first. This Beam3 fallback runs last.
            Call ToolStripButtonBeam3()
        End If
    End Sub

    Private Sub Plate5Beam4CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate5Beam4CheckBox.CheckedChanged
        If Plate5Beam4CheckBox.Checked = True Then
            BankData(795) = 1
            Plate5Beam4ToolStripButton.Visible = True
            ' When Beam4 is clicked, this assignment cascades through Beam1, Beam2 and Beam3.
            ' Their views are shown in the order Beam3, Beam2, Beam1, and ChangedAll runs twice
            ' inside it.
            Plate5Beam1CheckBox.Checked = True
            Plate5Beam2CheckBox.Checked = True
            Plate5Beam3CheckBox.Checked = True
            Plate5Beam4CheckBox.Checked = True
            ' Nested handlers finish before this line, so this view is the one shown when Beam4
            ' was the box clicked.
            Call Plate5Beam4()
        Else
            BankData(795) = 0
            Plate5Beam4ToolStripButton.Visible = False
            Plate5Beam1CheckBox.Checked = False
            Plate5Beam2CheckBox.Checked = False
            Plate5Beam3CheckBox.Checked = False
            Plate5Beam4CheckBox.Checked = False
            ' The Beam4 fallback runs after the cascade has cleared and hidden the other three
            ' Plate5 boxes and buttons.
            Call ToolStripButtonBeam4()
        End If
    End Sub
#End Region
#Region "Plate6Beam2_Plate6Beam2ToolStripButtonBeam2"
    ''' <summary>
    ''' At most one Plate6 box stays checked, because checking one clears the other three. Each
    ''' cleared box runs its own Else branch, which resets its flag, hides its button, runs its
    ''' beam's fallback and calls ChangedAll. Unchecking a box leaves the others alone, so all four
    ''' may end up unchecked.
    ''' </summary>
    Private Sub Plate6Beam2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate6Beam2CheckBox.CheckedChanged
        If Plate6Beam2CheckBox.Checked = True Then
            ' Slot 599 is Plate6's flag for Beam2.
            BankData(599) = 1
            Plate6Beam2ToolStripButton.Visible = True
            Plate6Beam1CheckBox.Checked = False
            Plate6Beam3CheckBox.Checked = False
            ' Example: with Plate6Beam4 checked earlier, this line runs that box's Else branch,
            ' which sets slot 799 to 0, hides its button, runs ToolStripButtonBeam4 and calls
            ' ChangedAll. ChangedAll then runs again below. Boxes already unchecked raise no
            ' event.
            Plate6Beam4CheckBox.Checked = False
            ' This runs after the other boxes are cleared, so it replaces whatever view their
            ' fallbacks showed.
            Call Plate6Beam2()
        Else
            ' Unchecking leaves the other Plate6 boxes untouched, because this branch only resets
            ' its own flag and button.
            BankData(599) = 0
            Plate6Beam2ToolStripButton.Visible = False
            Call ToolStripButtonBeam2()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "Plate6Beam1_Plate6Beam1ToolStripButtonBeam1"
    Private Sub Plate6Beam1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate6Beam1CheckBox.CheckedChanged
        If Plate6Beam1CheckBox.Checked = True Then
            ' Slot 399 is Plate6's flag for Beam1, the last slot of Beam1's flag block.
            BankData(399) = 1
            Plate6Beam1ToolStripButton.Visible = True
            Plate6Beam2CheckBox.Checked = False
            Plate6Beam3CheckBox.Checked = False
            Plate6Beam4CheckBox.Checked = False
            ' As in the Beam2 handler, this runs after the other three boxes are cleared and their
            ' fallbacks have run.
            Call Plate6Beam1()
        Else
            BankData(399) = 0
            Plate6Beam1ToolStripButton.Visible = False
            Call ToolStripButtonBeam1()
        End If
        Call ChangedAll()
    End Sub
    Private Sub Plate6Beam3CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate6Beam3CheckBox.CheckedChanged
        If Plate6Beam3CheckBox.Checked = True Then
            ' Slot 699 is Plate6's flag for Beam3, so Beam3's part flags occupy the 690s.
            BankData(699) = 1
            Plate6Beam3ToolStripButton.Visible = True
            Plate6Beam1CheckBox.Checked = False
            Plate6Beam2CheckBox.Checked = False
            Plate6Beam4CheckBox.Checked = False
            Call Plate6Beam3()
        Else
            BankData(699) = 0
            Plate6Beam3ToolStripButton.Visible = False
            Call ToolStripButtonBeam3()
        End If
        Call ChangedAll()
    End Sub
    Private Sub Plate6Beam4CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate6Beam4CheckBox.CheckedChanged
        If Plate6Beam4CheckBox.Checked = True Then
            ' Slot 799 is Plate6's flag for Beam4, which uses the 790s.
            BankData(799) = 1
            Plate6Beam4ToolStripButton.Visible = True
            Plate6Beam1CheckBox.Checked = False
            Plate6Beam2CheckBox.Checked = False
            Plate6Beam3CheckBox.Checked = False
            Call Plate6Beam4()
        Else
            BankData(799) = 0
            Plate6Beam4ToolStripButton.Visible = False
            Call ToolStripButtonBeam4()
        End If
        Call ChangedAll()
    End Sub
#End Region
#Region "AngleTopBeam1Beam"
    ''' <summary>
    ''' The index is applied first, then stored in BankData(20), then ChangedAll redraws.
    ''' </summary>
    Private Sub AngleTopBeam1ComboBox_SelecIPBBeam1ComboBtedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleTopBeam1ComboBox.SelectedIndexChanged
        Call AngleTopBeam1(AngleTopBeam1ComboBox.SelectedIndex)
        ' Slot 20 holds the top angle's selected index and slot 21 the bottom angle's. The index
        ' is stored, not the section values derived from it.
        BankData(20) = AngleTopBeam1ComboBox.SelectedIndex
        Call ChangedAll()
    End Sub
    ''' <summary>
    ''' Lindex has no declared type, so it arrives as Object. From the combo handler it is
    ''' SelectedIndex, which is -1 when nothing is selected.
    ''' </summary>
    Sub AngleTopBeam1(ByVal Lindex)
        Call LData(Lindex)
        ' The section values are read from the shared a1L, s1L, r1L, r2L and e1L fields right
        ' after LData, so they match the index just looked up.
        a1LAngleTopBeam1 = a1L
        s1LAngleTopBeam1 = s1L
        r1LAngleTopBeam1 = r1L
        r2LAngleTopBeam1 = r2L
        e1LAngleTopBeam1 = e1L
        ' Only when mkhControl2 is 2 does this method redraw and store the index itself; otherwise
        ' the caller does both, as the combo handler does. Called from that handler in mode 2,
        ' ChangedAll runs twice.
        If mkhControl2 = 2 Then
            Call ChangedAll()
            ' In mode 2, the ChangedAll call above runs while BankData(20) still holds the
            ' previous index. The slot is updated only afterwards.
            BankData(20) = Lindex
        End If
    End Sub
#End Region
#Region "AngleBottomBeam1_AngleBottomBeam1ComboBox_SelectedIndexChanged"
    Private Sub AngleBottomBeam1ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleBottomBeam1ComboBox.SelectedIndexChanged
        Call AngleBottomBeam1(AngleBottomBeam1ComboBox.SelectedIndex)
        ' When called from this handler in mode 2, AngleBottomBeam1 has already written slot 21,
        ' so this line stores the same index again.
        BankData(21) = AngleBottomBeam1ComboBox.SelectedIndex
        Call ChangedAll()
    End Sub
    ''' <summary>
    ''' This works like AngleTopBeam1 but for the bottom angle, with the index kept in slot 21.
    ''' </summary>
    Sub AngleBottomBeam1(ByVal Lindex)
        ' The bottom angle has its own copies of the section values. Top and bottom can therefore
        ' hold different sections, even though both pass through the same shared LData fields.
        Call LData(Lindex)
        a1LAngleBottomBeam1 = a1L
        s1LAngleBottomBeam1 = s1L
        r1LAngleBottomBeam1 = r1L
        r2LAngleBottomBeam1 = r2L
        e1LAngleBottomBeam1 = e1L
        If mkhControl2 = 2 Then
            Call ChangedAll()
            ' As for the top angle, mode 2 runs ChangedAll before slot 21 receives the new index.
            BankData(21) = Lindex
        End If
    End Sub
#End Region
#Region "AngleTopLeftBeam2_AngleTopLeftBeam2ButtonBeam2"
    ''' <summary>
    ''' This only switches the view: no BankData value changes and ChangedAll is not called.
    ''' </summary>
    Private Sub AngleTopLeftBeam2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleTopLeftBeam2Button.Click
        ' This is the same view routine the top-left angle checkbox and ToolStripButtonBeam2 call,
        ' so the button shows what checking the box shows.
        Call AngleTopLeftBeam2()
    End Sub
#End Region

End Class
