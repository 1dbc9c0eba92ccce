' Keeps the form's base-plate fields and the BankData array in step with its numeric spinners, and
' starts recalculation and redrawing. Most inputs have a pair of handlers. ValueChanged copies the
' spinner value into a field of the same name and a fixed BankData slot, in many cases with a call
' to Limitation23 between the two writes. MouseUp calls Changed, first calling
' PreParation_BasePlateHole for hole inputs and SetData for column, distance and plate inputs.
' Hole counts and spacings redraw on a value change only while mkhControl2 is 2. Assigning a
' spinner's Value from code raises its ValueChanged but not its MouseUp, so linked spinners and
' zeroed br pairs update through ValueChanged without cycling back through MouseUp.
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each input here splits its work. ValueChanged stores the value in the field and in BankData
    ''' and redraws the hole view (the hole counts with their spacings, as their focus does), for
    ''' Mono's spinner arrows raise no MouseUp; the Changed refresh runs only on mouse release. A
    ''' keyboard edit is therefore stored, but this class does not call Changed for it.
    ''' </summary>
    Private Sub nXholeNumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles nXholeNumericUpDown.MouseUp
        ' By the time the mouse is released, ValueChanged has already stored nXhole and
        ' BankData(29), so these three calls all see the final count. The hole dimensions are
        ' drawn last, after PreParation_BasePlateHole and Changed have run.
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
        Call DrawHoleDimension23(HolePictureBox)
    End Sub

    ''' <summary>
    ''' Couples the two hole counts, gates the controls that only make sense for the current count,
    ''' and then records the result. The field and BankData(29) are written only after all clamping,
    ''' so they never hold a value that the rules below would reject.
    ''' </summary>
    Private Sub nXholeNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nXholeNumericUpDown.ValueChanged
        If (yHoleCheckBox.Checked = False) Then
            If (xHoleCheckBox.Checked = False) Then
                ' Assigning nY raises nY's ValueChanged, which stores nYhole and BankData(30) and
                ' applies its own mirror rule. With nY = 2 and nX = 1, that rule changes nothing
                ' further, so the chain stops there.
                If (nXholeNumericUpDown.Value = 1) Then nYholeNumericUpDown.Value = 2
            End If
            ' Setting nX here re-enters this handler. This cannot loop, because on re-entry nX is
            ' 2, which fails the "> 2" test. NumericUpDown also raises no event when the value is
            ' unchanged.
            If (nYholeNumericUpDown.Value = 1) And (nXholeNumericUpDown.Value > 2) Then nXholeNumericUpDown.Value = 2
        End If
        ' xHoleCheckBox is offered only above three holes. At three or fewer it is disabled and
        ' also cleared, so a tick cannot outlive a count that no longer allows it. That cleared
        ' state then takes part in the rules at the top on the next change.
        If (nXholeNumericUpDown.Value > 3) Then
            xHoleCheckBox.Enabled = True
        Else
            xHoleCheckBox.Enabled = False
            If (xHoleCheckBox.Checked = True) Then xHoleCheckBox.Checked = False
        End If
        ' With a single hole in X, both X spacing spinners are disabled. Their values, and
        ' BankData(25) and BankData(26), are left as they were rather than reset.
        If (nXholeNumericUpDown.Value = 1) Then
            dxL_NumericUpDown.Enabled = False
            dxR_NumericUpDown.Enabled = False
        Else
            dxL_NumericUpDown.Enabled = True
            dxR_NumericUpDown.Enabled = True
        End If
        nXhole = nXholeNumericUpDown.Value
        BankData(29) = nXhole
        ' For any other mkhControl2 value the new count is stored but nothing is drawn here. The
        ' picture then catches up only on mouse release.
        If mkhControl2 = 2 Then DrawHoleDimension23(HolePictureBox)
    End Sub

    ''' <summary>
    ''' The label's name differs from the Handles target yNholeLabel, and the Handles clause decides
    ''' the wiring. The anchor-bolt holes are drawn into HolePictureBoxGrp23 using the stored start
    ''' point. Invalidate then asks HolePictureBox to repaint, so the new drawing appears on screen.
    ''' </summary>
    Private Sub nYholeLabel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles yNholeLabel.MouseHover
        Call DrawAnchorBoltHole23(HolePictureBoxGrp23, Pen03, Pen08, Pen03, Pen08, HoleStartPointX, HoleStartPointY, 1)
        HolePictureBox.Invalidate()
    End Sub

    ''' <summary>
    ''' Makes exactly the same call with the same pens and arguments as the hover handler. The
    ''' picture after the mouse leaves is therefore drawn the same way as the one shown on hover.
    ''' </summary>
    Private Sub nYholeLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles yNholeLabel.MouseLeave
        Call DrawAnchorBoltHole23(HolePictureBoxGrp23, Pen03, Pen08, Pen03, Pen08, HoleStartPointX, HoleStartPointY, 1)
        HolePictureBox.Invalidate()
    End Sub

    ''' <summary>
    ''' Entering and leaving the Y count both redraw the dimensions whatever mkhControl2 holds. A
    ''' keyboard edit is therefore reflected on screen at the latest when focus moves away.
    ''' </summary>
    Private Sub nYholeNumericUpDown_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles nYholeNumericUpDown.GotFocus
        Call DrawHoleDimension23(HolePictureBox)
    End Sub

    Private Sub nYholeNumericUpDown_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles nYholeNumericUpDown.LostFocus
        Call DrawHoleDimension23(HolePictureBox)
    End Sub

    ''' <summary>
    ''' Same order as the X count's MouseUp: prepare the hole picture, call Changed, then draw the
    ''' dimensions over the result.
    ''' </summary>
    Private Sub nYholeNumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles nYholeNumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
        Call DrawHoleDimension23(HolePictureBox)
    End Sub

    Private Sub nYholeNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nYholeNumericUpDown.ValueChanged
        If (xHoleCheckBox.Checked = False) Then
            If (yHoleCheckBox.Checked = False) Then
                If (nYholeNumericUpDown.Value = 1) Then nXholeNumericUpDown.Value = 2
            End If
            If (nXholeNumericUpDown.Value = 1) And (nYholeNumericUpDown.Value > 2) Then nYholeNumericUpDown.Value = 2
        End If
        ' yHoleCheckBox is enabled only above three rows and is cleared at three or fewer, keeping
        ' it consistent with the guard at the top of both count handlers.
        If (nYholeNumericUpDown.Value > 3) Then
            yHoleCheckBox.Enabled = True
        Else
            yHoleCheckBox.Enabled = False
            If (yHoleCheckBox.Checked = True) Then yHoleCheckBox.Checked = False
        End If
        ' With a single row, the two Y spacing spinners are disabled. Their stored values in
        ' BankData(27) and BankData(28) are kept.
        If (nYholeNumericUpDown.Value = 1) Then
            dyT_NumericUpDown.Enabled = False
            dyB_NumericUpDown.Enabled = False
        Else
            dyT_NumericUpDown.Enabled = True
            dyB_NumericUpDown.Enabled = True
        End If
        ' Written after the clamps, so BankData(30) receives the final Y count, even when a nested
        ' re-entry has already written it once.
        nYhole = nYholeNumericUpDown.Value
        BankData(30) = nYhole
        If mkhControl2 = 2 Then DrawHoleDimension23(HolePictureBox)
    End Sub

    ''' <summary>
    ''' Spacing inputs prepare the hole picture and call Changed but, unlike the count inputs, do
    ''' not call DrawHoleDimension23 on release.
    ''' </summary>
    Private Sub dxL_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dxL_NumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
    End Sub

    Private Sub dxL_NumericUpDown13_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dxL_NumericUpDown.ValueChanged
        ' The four spacing handlers fill BankData(25) to BankData(28), in the order dxL, dxR, dyT,
        ' dyB. Together with the two counts in BankData(29) and BankData(30), slots 25 to 30 hold
        ' the hole layout.
        dxL = dxL_NumericUpDown.Value
        BankData(25) = dxL
        ' When mkhControl2 is 2, the hole picture is rebuilt on every value change, including
        ' keyboard edits, instead of waiting for the mouse release.
        If mkhControl2 = 2 Then PreParation_BasePlateHole(HolePictureBox)
    End Sub

    Private Sub dxR_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dxR_NumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
    End Sub

    Private Sub dxR_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dxR_NumericUpDown.ValueChanged
        dxR = dxR_NumericUpDown.Value
        BankData(26) = dxR
        If mkhControl2 = 2 Then PreParation_BasePlateHole(HolePictureBox)
    End Sub

    Private Sub dyT_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dyT_NumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
    End Sub

    Private Sub dyT_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dyT_NumericUpDown.ValueChanged
        dyT = dyT_NumericUpDown.Value
        BankData(27) = dyT
        If mkhControl2 = 2 Then PreParation_BasePlateHole(HolePictureBox)
    End Sub

    Private Sub dyB_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dyB_NumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
    End Sub

    Private Sub dyB_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dyB_NumericUpDown.ValueChanged
        dyB = dyB_NumericUpDown.Value
        BankData(28) = dyB
        If mkhControl2 = 2 Then PreParation_BasePlateHole(HolePictureBox)
    End Sub

    Private Sub dxLR_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dxLR_NumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
    End Sub

    ''' <summary>
    ''' Limitation23 runs after dxLR is updated and before BankData(152) is written. During that
    ''' call, the field already holds the new value while the array still holds the previous one.
    ''' </summary>
    Private Sub dxLR_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dxLR_NumericUpDown.ValueChanged
        dxLR = dxLR_NumericUpDown.Value
        Call Limitation23()
        BankData(152) = dxLR
        If mkhControl2 = 2 Then PreParation_BasePlateHole(HolePictureBox)
    End Sub

    Private Sub dyTB_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dyTB_NumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
    End Sub

    ''' <summary>
    ''' Same order as dxLR: field first, then Limitation23, then BankData(153), then a redraw only
    ''' when mkhControl2 is 2.
    ''' </summary>
    Private Sub dyTB_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dyTB_NumericUpDown.ValueChanged
        dyTB = dyTB_NumericUpDown.Value
        Call Limitation23()
        BankData(153) = dyTB
        If mkhControl2 = 2 Then PreParation_BasePlateHole(HolePictureBox)
    End Sub

    ''' <summary>
    ''' Only while mkhControl2 is 2 is the spinner value copied into xColumn and BankData(5). In any
    ''' other mode this file leaves both untouched, although the MouseUp handler below still calls
    ''' SetData and Changed.
    ''' </summary>
    Private Sub ColumnLocation2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnLocation2_NumericUpDown.ValueChanged
        If mkhControl2 = 2 Then
            xColumn = ColumnLocation2_NumericUpDown.Value
            Call Limitation23()
            BankData(5) = xColumn
        End If
    End Sub

    ''' <summary>
    ''' SetData runs before Changed, so Changed sees whatever SetData sets up from the current
    ''' state. The missing Call keyword has no effect on the call.
    ''' </summary>
    Private Sub ColumnLocation2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ColumnLocation2_NumericUpDown.MouseUp
        Call SetData()
        Changed()
    End Sub

    ''' <summary>
    ''' Mirrors the X column location: yColumn and BankData(6) are updated only while mkhControl2 is
    ''' 2.
    ''' </summary>
    Private Sub ColumnLocation3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnLocation3_NumericUpDown.ValueChanged
        If mkhControl2 = 2 Then
            yColumn = ColumnLocation3_NumericUpDown.Value
            Call Limitation23()
            BankData(6) = yColumn
        End If
    End Sub

    Private Sub ColumnLocation3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ColumnLocation3_NumericUpDown.MouseUp
        Call SetData()
        Changed()
    End Sub

    ''' <summary>
    ''' This plate input needs no preparation or SetData on release. Its value was already stored by
    ''' ValueChanged.
    ''' </summary>
    Private Sub bp2s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bp2s3_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub bp2s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bp2s3_NumericUpDown.ValueChanged
        bp2s3 = bp2s3_NumericUpDown.Value
        Call Limitation23()
        BankData(19) = bp2s3
    End Sub

    ''' <summary>
    ''' Copies the value into both sibling height spinners so the three stay equal. Each assignment
    ''' raises the target's ValueChanged; for hp1s3b that stores hp1s3b and BankData(191). A target
    ''' already holding the value raises nothing. Each target's Minimum and Maximum must admit
    ''' hp2s3, or the assignment throws.
    ''' </summary>
    Private Sub hp2s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hp2s3_NumericUpDown.MouseUp
        hp1s3_NumericUpDown.Value = hp2s3
        hp1s3b_NumericUpDown.Value = hp2s3
        Call Changed()
    End Sub

    ''' <summary>
    ''' Stored in BankData(20). The copy to the sibling spinners happens only on mouse release, not
    ''' here, so a programmatic change from a sibling's MouseUp does not bounce back.
    ''' </summary>
    Private Sub hp2s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hp2s3_NumericUpDown.ValueChanged
        hp2s3 = hp2s3_NumericUpDown.Value
        Call Limitation23()
        BankData(20) = hp2s3
    End Sub

    Private Sub b2s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2s3_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub b2s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2s3_NumericUpDown.ValueChanged
        b2s3 = b2s3_NumericUpDown.Value
        Call Limitation23()
        BankData(21) = b2s3
    End Sub

    Private Sub h2s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h2s3_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub h2s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h2s3_NumericUpDown.ValueChanged
        h2s3 = h2s3_NumericUpDown.Value
        Call Limitation23()
        BankData(22) = h2s3
    End Sub

    ''' <summary>
    ''' Copies the value to the two sibling thickness spinners before SetData, so SetData runs after
    ''' their ValueChanged handlers have updated their state. Changed runs last.
    ''' </summary>
    Private Sub tp2s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tp2s3_NumericUpDown.MouseUp
        tp1s3_NumericUpDown.Value = tp2s3
        tp1s3b_NumericUpDown.Value = tp2s3
        Call SetData()
        Call Changed()
    End Sub

    ''' <summary>
    ''' Stored in BankData(23). tp1s3b_NumericUpDown's MouseUp also assigns this spinner, which
    ''' lands here and then runs Limitation23.
    ''' </summary>
    Private Sub tp2s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tp2s3_NumericUpDown.ValueChanged
        tp2s3 = tp2s3_NumericUpDown.Value
        Call Limitation23()
        BankData(23) = tp2s3
    End Sub

    Private Sub bp1s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bp1s3b_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    ''' <summary>
    ''' Slots 190 to 194 hold bp1s3b, hp1s3b, b1s3b, h1s3b and tp1s3b. The handlers are spread
    ''' through this file in a different order from the slots.
    ''' </summary>
    Private Sub bp1s3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bp1s3b_NumericUpDown.ValueChanged
        bp1s3b = bp1s3b_NumericUpDown.Value
        Call Limitation23()
        BankData(190) = bp1s3b
    End Sub

    ''' <summary>
    ''' Synchronises in the other direction from hp2s3's MouseUp. Assigning hp2s3_NumericUpDown
    ''' raises its ValueChanged, which sets hp2s3, runs Limitation23 and writes BankData(20).
    ''' </summary>
    Private Sub hp1s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hp1s3b_NumericUpDown.MouseUp
        hp1s3_NumericUpDown.Value = hp1s3b
        hp2s3_NumericUpDown.Value = hp1s3b
        Call Changed()
    End Sub

    Private Sub hp1s3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hp1s3b_NumericUpDown.ValueChanged
        hp1s3b = hp1s3b_NumericUpDown.Value
        Call Limitation23()
        BankData(191) = hp1s3b
    End Sub

    ''' <summary>
    ''' Assigning tp2s3_NumericUpDown raises its ValueChanged, which sets tp2s3, runs Limitation23
    ''' and writes BankData(23). Here only Changed follows the copies.
    ''' </summary>
    Private Sub tp1s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tp1s3b_NumericUpDown.MouseUp
        tp1s3_NumericUpDown.Value = tp1s3b
        tp2s3_NumericUpDown.Value = tp1s3b
        Call Changed()
    End Sub

    Private Sub tp1s3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tp1s3b_NumericUpDown.ValueChanged
        tp1s3b = tp1s3b_NumericUpDown.Value
        Call Limitation23()
        BankData(194) = tp1s3b
    End Sub

    Private Sub b1s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1s3b_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub b1s3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1s3b_NumericUpDown.ValueChanged
        b1s3b = b1s3b_NumericUpDown.Value
        Call Limitation23()
        BankData(192) = b1s3b
    End Sub

    Private Sub h1s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1s3b_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub h1s3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1s3b_NumericUpDown.ValueChanged
        h1s3b = h1s3b_NumericUpDown.Value
        Call Limitation23()
        BankData(193) = h1s3b
    End Sub

    Private Sub bp2s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bp2s3b_NumericUpDown.MouseUp
        BankData(195) = bp2s3b
        Call Changed()
    End Sub

    Private Sub hp2s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hp2s3b_NumericUpDown.MouseUp
        ' For this input, BankData(196) is written on mouse release rather than in ValueChanged. A
        ' keyboard edit therefore updates the field but not the array until a later mouse release.
        BankData(196) = hp2s3b
        Call Changed()
    End Sub

    Private Sub hp2s3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hp2s3b_NumericUpDown.ValueChanged
        ' Only the field is updated here; there is no Limitation23 call and no BankData write.
        hp2s3b = hp2s3b_NumericUpDown.Value
    End Sub

    Private Sub tp2s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tp2s3b_NumericUpDown.MouseUp
        ' As with hp2s3b, BankData(199) is written only on mouse release, from the field kept
        ' current by ValueChanged.
        BankData(199) = tp2s3b
        Call Changed()
    End Sub

    Private Sub tp2s3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tp2s3b_NumericUpDown.ValueChanged
        tp2s3b = tp2s3b_NumericUpDown.Value
    End Sub

    Private Sub b2s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2s3b_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub b2s3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2s3b_NumericUpDown.ValueChanged
        ' Slots 197 and 198 take b2s3b and h2s3b, each after Limitation23.
        b2s3b = b2s3b_NumericUpDown.Value
        Call Limitation23()
        BankData(197) = b2s3b
    End Sub

    Private Sub h2s3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h2s3b_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub h2s3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h2s3b_NumericUpDown.ValueChanged
        h2s3b = h2s3b_NumericUpDown.Value
        Call Limitation23()
        BankData(198) = h2s3b
    End Sub

    Private Sub br1b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br1b_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br1b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br1b_NumericUpDown.ValueChanged
        ' The base br1 dimensions go to slots 31 to 33 with no Limitation23 call, unlike the b1,
        ' h1, b2 and h2 inputs of the same group.
        br1b = br1b_NumericUpDown.Value
        BankData(31) = br1b
    End Sub

    Private Sub br1h_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br1h_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br1h_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br1h_NumericUpDown.ValueChanged
        br1h = br1h_NumericUpDown.Value
        BankData(32) = br1h
    End Sub

    Private Sub br1t_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br1t_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br1t_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br1t_NumericUpDown.ValueChanged
        br1t = br1t_NumericUpDown.Value
        BankData(33) = br1t
    End Sub

    Private Sub br1b1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br1b1_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br1b1_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br1b1_NumericUpDown.ValueChanged
        ' A zero in either member of a pair zeroes the other. Trace: br1b1 becomes 0, so br1h1 is
        ' set to 0. Its handler sets br1b1 to 0, which is already 0, so no event fires. That
        ' handler then runs Limitation23 and writes BankData(37) = 0. Control returns here for
        ' Limitation23 and BankData(36) = 0. The chain ends because NumericUpDown raises
        ' ValueChanged only on an actual change.
        br1b1 = br1b1_NumericUpDown.Value
        If br1b1 = 0 Then br1h1_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(36) = br1b1
    End Sub

    Private Sub br1h1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br1h1_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br1h1_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br1h1_NumericUpDown.ValueChanged
        br1h1 = br1h1_NumericUpDown.Value
        If br1h1 = 0 Then br1b1_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(37) = br1h1
    End Sub

    Private Sub br1b2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br1b2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br1b2_NumericUpDown27_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br1b2_NumericUpDown.ValueChanged
        ' The second pair is stored in lower slots than the first: br1b2 and br1h2 go to 34 and
        ' 35, while br1b1 and br1h1 go to 36 and 37. The same crossed layout repeats for br2, br3
        ' and br4.
        br1b2 = br1b2_NumericUpDown.Value
        If br1b2 = 0 Then br1h2_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(34) = br1b2
    End Sub

    Private Sub br1h2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br1h2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br1h2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br1h2_NumericUpDown.ValueChanged
        br1h2 = br1h2_NumericUpDown.Value
        If br1h2 = 0 Then br1b2_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(35) = br1h2
    End Sub

    Private Sub br2b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br2b_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br2b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br2b_NumericUpDown.ValueChanged
        ' br2 uses slots 38 to 44: 38 to 40 for the base values, 41 and 42 for the b2/h2 pair, and
        ' 43 and 44 for the b1/h1 pair.
        br2b = br2b_NumericUpDown.Value
        BankData(38) = br2b
    End Sub

    Private Sub br2h_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br2h_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br2h_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br2h_NumericUpDown.ValueChanged
        br2h = br2h_NumericUpDown.Value
        BankData(39) = br2h
    End Sub

    Private Sub br2t_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br2t_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br2t_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br2t_NumericUpDown.ValueChanged
        br2t = br2t_NumericUpDown.Value
        BankData(40) = br2t
    End Sub

    Private Sub br2b1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br2b1_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br2b1_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br2b1_NumericUpDown.ValueChanged
        br2b1 = br2b1_NumericUpDown.Value
        ' Zeroes the partner height, whose handler then runs Limitation23 and writes BankData(44)
        ' before this handler does the same for BankData(43).
        If br2b1 = 0 Then br2h1_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(43) = br2b1
    End Sub

    Private Sub br2h1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br2h1_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br2h1_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br2h1_NumericUpDown.ValueChanged
        br2h1 = br2h1_NumericUpDown.Value
        If br2h1 = 0 Then br2b1_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(44) = br2h1
    End Sub

    Private Sub br2b2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br2b2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br2b2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br2b2_NumericUpDown.ValueChanged
        br2b2 = br2b2_NumericUpDown.Value
        If br2b2 = 0 Then br2h2_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(41) = br2b2
    End Sub

    Private Sub br2h2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br2h2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br2h2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br2h2_NumericUpDown.ValueChanged
        br2h2 = br2h2_NumericUpDown.Value
        If br2h2 = 0 Then br2b2_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(42) = br2h2
    End Sub

    Private Sub br3b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br3b_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br3b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br3b_NumericUpDown.ValueChanged
        ' br3 uses slots 45 to 51 in the same layout: base values, then the b2/h2 pair, then the
        ' b1/h1 pair.
        br3b = br3b_NumericUpDown.Value
        BankData(45) = br3b
    End Sub

    Private Sub br3h_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br3h_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br3h_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br3h_NumericUpDown.ValueChanged
        br3h = br3h_NumericUpDown.Value
        BankData(46) = br3h
    End Sub

    Private Sub br3t_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br3t_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br3t_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br3t_NumericUpDown.ValueChanged
        br3t = br3t_NumericUpDown.Value
        BankData(47) = br3t
    End Sub

    Private Sub br3b1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br3b1_NumericUpDown.MouseUp
        ' Repeats the zero rule already applied in ValueChanged, now reading the stored field.
        ' When the pair is already zeroed, the assignment changes nothing and raises no event.
        If br3b1 = 0 Then br3h1_NumericUpDown.Value = 0
        Call Changed()
    End Sub

    Private Sub br3b1_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br3b1_NumericUpDown.ValueChanged
        br3b1 = br3b1_NumericUpDown.Value
        If br3b1 = 0 Then br3h1_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(50) = br3b1
    End Sub

    Private Sub br3h1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br3h1_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br3h1_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br3h1_NumericUpDown.ValueChanged
        br3h1 = br3h1_NumericUpDown.Value
        If br3h1 = 0 Then br3b1_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(51) = br3h1
    End Sub

    Private Sub br3b2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br3b2_NumericUpDown.MouseUp
        ' Same repeated zero rule as br3b1's MouseUp, for the second br3 pair.
        If br3b2 = 0 Then br3h2_NumericUpDown.Value = 0
        Call Changed()
    End Sub

    Private Sub br3b2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br3b2_NumericUpDown.ValueChanged
        br3b2 = br3b2_NumericUpDown.Value
        If br3b2 = 0 Then br3h2_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(48) = br3b2
    End Sub

    Private Sub br3h2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br3h2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br3h2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br3h2_NumericUpDown.ValueChanged
        br3h2 = br3h2_NumericUpDown.Value
        If br3h2 = 0 Then br3b2_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(49) = br3h2
    End Sub

    Private Sub br4b_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br4b_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br4b_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br4b_NumericUpDown.ValueChanged
        ' br4 uses slots 52 to 58 in the same layout as br1 to br3.
        br4b = br4b_NumericUpDown.Value
        BankData(52) = br4b
    End Sub

    Private Sub br4h_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br4h_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br4h_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br4h_NumericUpDown.ValueChanged
        br4h = br4h_NumericUpDown.Value
        BankData(53) = br4h
    End Sub

    Private Sub br4t_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br4t_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    ''' <summary>
    ''' Its Handles clause wires it to br4t_NumericUpDown despite its name. It stores br4t in
    ''' BankData(54).
    ''' </summary>
    Private Sub NumericUpDown5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br4t_NumericUpDown.ValueChanged
        br4t = br4t_NumericUpDown.Value
        BankData(54) = br4t
    End Sub

    Private Sub br4b1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br4b1_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br4b1_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br4b1_NumericUpDown.ValueChanged
        br4b1 = br4b1_NumericUpDown.Value
        ' Same mutual zeroing as the other b1/h1 pairs. A zero here cascades through br4h1's
        ' handler, which writes BankData(58) before this one writes BankData(57).
        If br4b1 = 0 Then br4h1_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(57) = br4b1
    End Sub

    Private Sub br4h1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br4h1_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br4h1_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br4h1_NumericUpDown.ValueChanged
        br4h1 = br4h1_NumericUpDown.Value
        If br4h1 = 0 Then br4b1_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(58) = br4h1
    End Sub

    Private Sub br4b2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br4b2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br4b2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br4b2_NumericUpDown.ValueChanged
        br4b2 = br4b2_NumericUpDown.Value
        If br4b2 = 0 Then br4h2_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(55) = br4b2
    End Sub

    Private Sub br4h2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles br4h2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub br4h2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles br4h2_NumericUpDown.ValueChanged
        br4h2 = br4h2_NumericUpDown.Value
        If br4h2 = 0 Then br4b2_NumericUpDown.Value = 0
        Call Limitation23()
        BankData(56) = br4h2
    End Sub

    Private Sub xFrame1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles xFrame1_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub xFrame1_NumericUpDown51_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xFrame1_NumericUpDown.ValueChanged
        ' The frame offsets fill BankData(59) to BankData(66), alternating x and y for frames 1 to
        ' 4. None of them calls Limitation23 or redraws; only Changed on mouse release refreshes.
        xFrame1 = xFrame1_NumericUpDown.Value
        BankData(59) = xFrame1
    End Sub

    Private Sub yFrame1_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles yFrame1_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub yFrame1_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yFrame1_NumericUpDown.ValueChanged
        yFrame1 = yFrame1_NumericUpDown.Value
        BankData(60) = yFrame1
    End Sub

    Private Sub xFrame2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles xFrame2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub xFrame2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xFrame2_NumericUpDown.ValueChanged
        xFrame2 = xFrame2_NumericUpDown.Value
        BankData(61) = xFrame2
    End Sub

    Private Sub yFrame2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles yFrame2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub yFrame2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yFrame2_NumericUpDown.ValueChanged
        yFrame2 = yFrame2_NumericUpDown.Value
        BankData(62) = yFrame2
    End Sub

    Private Sub xFrame3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles xFrame3_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub xFrame3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xFrame3_NumericUpDown.ValueChanged
        xFrame3 = xFrame3_NumericUpDown.Value
        BankData(63) = xFrame3
    End Sub

    Private Sub yFrame3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles yFrame3_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub yFrame3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yFrame3_NumericUpDown.ValueChanged
        yFrame3 = yFrame3_NumericUpDown.Value
        BankData(64) = yFrame3
    End Sub

    Private Sub xFrame4_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles xFrame4_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub xFrame4_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xFrame4_NumericUpDown.ValueChanged
        xFrame4 = xFrame4_NumericUpDown.Value
        BankData(65) = xFrame4
    End Sub

    Private Sub yFrame4_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles yFrame4_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub yFrame4_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yFrame4_NumericUpDown.ValueChanged
        yFrame4 = yFrame4_NumericUpDown.Value
        BankData(66) = yFrame4
    End Sub

    Private Sub Dist_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DistNumericUpDown.MouseUp
        ' Like the column inputs, the distance input calls SetData before Changed on release.
        Call SetData()
        Changed()
    End Sub

    Private Sub DistValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DistNumericUpDown.ValueChanged
        ' The spinner feeds the field a11, not a field named after the control. Limitation23 runs
        ' before BankData(115) is written.
        a11 = DistNumericUpDown.Value
        Call Limitation23()
        BankData(115) = a11
    End Sub

    Private Sub bFPlate_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFPlate_NumericUpDown.MouseUp
        Call SetData()
        Changed()
    End Sub

    ''' <summary>
    ''' The plate dimensions are stored in BankData(117) to BankData(120) with no Limitation23 call;
    ''' their MouseUp handlers call SetData and then Changed.
    ''' </summary>
    Private Sub bFPlate_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFPlate_NumericUpDown.ValueChanged
        bFPlateColumn = bFPlate_NumericUpDown.Value
        BankData(117) = bFPlateColumn
    End Sub

    Private Sub tFPlateNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFPlateNumericUpDown.MouseUp
        Call SetData()
        Changed()
    End Sub

    Private Sub tFPlateNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tFPlateNumericUpDown.ValueChanged
        ' tFPlateColumn goes to BankData(118). As with the other plate inputs, SetData and Changed
        ' run only on mouse release.
        tFPlateColumn = tFPlateNumericUpDown.Value
        BankData(118) = tFPlateColumn
    End Sub

    Private Sub hWPlate_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWPlate_NumericUpDown.MouseUp
        Call SetData()
        Changed()
    End Sub

    Private Sub hWPlate_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hWPlate_NumericUpDown.ValueChanged
        ' hWPlateColumn goes to BankData(119), between the two thickness slots 118 and 120.
        hWPlateColumn = hWPlate_NumericUpDown.Value
        BankData(119) = hWPlateColumn
    End Sub

    Private Sub tWPlateNumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWPlateNumericUpDown.MouseUp
        Call SetData()
        Changed()
    End Sub

    Private Sub tWPlateNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tWPlateNumericUpDown.ValueChanged
        ' tWPlateColumn fills the last plate slot, BankData(120). A keyboard edit reaches the
        ' array at once, but SetData and Changed wait for a mouse release.
        tWPlateColumn = tWPlateNumericUpDown.Value
        BankData(120) = tWPlateColumn
    End Sub

End Class
