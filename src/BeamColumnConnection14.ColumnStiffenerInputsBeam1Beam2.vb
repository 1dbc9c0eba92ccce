' Keeps the column box sizes and the beam stiffener inputs in step with the form's fields and the
' shared BankData array, using a pair of handlers for each spin box. Each ValueChanged handler
' copies the new Value into a field of matching name and usually stores it at a fixed BankData
' index. Several handlers also copy the value into the matching controls of the other beams, or
' set the Maximum of a dependent control, so that in most groups h1 is capped by b1 and b1 by b.
' Writing Value, or lowering Maximum, on another control raises that control's ValueChanged when
' its value actually changes, so one edit can ripple through several handlers before it settles.
' MouseUp handlers call ChangedAll, so that work runs when the mouse is released rather than on
' every intermediate spin value; some b1 and h1 values reach BankData only while mkhControl1
' equals 2, although their fields are updated in any case.
Partial Public Class BeamColumnConnection14
    Inherits Form

    ''' <summary>
    ''' Column box width, stored at BankData(121); its upper bound is not set here but by the height
    ''' handler below.
    ''' </summary>
    Private Sub bFboxIColumnNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bFboxIColumnNumericUpDown.ValueChanged
        bFboxIColumn = bFboxIColumnNumericUpDown.Value
        BankData(121) = bFboxIColumn
    End Sub
    ''' <summary>
    ''' Releasing the mouse over the spin box runs ChangedAll, but a value typed from the keyboard
    ''' raises only ValueChanged, so keyboard edits in this file never reach ChangedAll.
    ''' </summary>
    Private Sub tFboxIColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles tFboxIColumnNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tFboxIColumnNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tFboxIColumnNumericUpDown.ValueChanged
        tFboxIColumn = tFboxIColumnNumericUpDown.Value
        BankData(122) = tFboxIColumn
    End Sub

    Private Sub hWboxIColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles hWboxIColumnNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Height is stored at 124's neighbour 123 and also becomes the width's ceiling.
    ''' </summary>
    Private Sub hWboxIColumnNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles hWboxIColumnNumericUpDown.ValueChanged
        hWboxIColumn = hWboxIColumnNumericUpDown.Value
        BankData(123) = hWboxIColumn
        ' Lowering Maximum below the current width makes NumericUpDown clamp the width, which
        ' raises its ValueChanged and rewrites BankData(121); e.g. height 300 with width 350
        ' leaves the width at 300.
        bFboxIColumnNumericUpDown.Maximum = hWboxIColumn
    End Sub
    Private Sub tWboxIColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles tWboxIColumnNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxIColumnNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tWboxIColumnNumericUpDown.ValueChanged
        tWboxIColumn = tWboxIColumnNumericUpDown.Value
        BankData(124) = tWboxIColumn
    End Sub

    Private Sub tWboxImColumnNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles tWboxImColumnNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxImColumnNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tWboxImColumnNumericUpDown.ValueChanged
        tWboxImColumn = tWboxImColumnNumericUpDown.Value
        BankData(125) = tWboxImColumn
    End Sub

    Private Sub bSCTopBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCTopBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Top flange, Beam1, left side: one b value is shared by all four beams, so the handler pushes
    ''' it into the Beam2 to Beam4 controls.
    ''' </summary>
    Private Sub bSCTopBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCTopBeam1LeftNumericUpDown.ValueChanged
        bSCTopBeam1Left = bSCTopBeam1LeftNumericUpDown.Value
        ' Assigning the control its own current Value raises no ValueChanged, so this line does
        ' not re-enter the handler.
        bSCTopBeam1LeftNumericUpDown.Value = bSCTopBeam1Left
        ' The Beam2 handler fires only if the value differs, and it writes back an equal value
        ' here, so the exchange ends after one round; each target control must accept the value
        ' within its own Minimum and Maximum, as NumericUpDown throws ArgumentOutOfRangeException
        ' otherwise.
        bSCTopBeam2LeftNumericUpDown.Value = bSCTopBeam1Left
        bSCTopBeam3LeftNumericUpDown.Value = bSCTopBeam1Left
        bSCTopBeam4LeftNumericUpDown.Value = bSCTopBeam1Left
        BankData(140) = bSCTopBeam1Left
        ' Caps b1 by b. Example: b goes from 200 to 100 while b1 is 150 and h1 is 120; b1 is
        ' clamped to 100, its handler caps h1 at 100, h1 is clamped to 100, and both of them fan
        ' out to the other beams.
        b1SCTopBeam1LeftNumericUpDown.Maximum = bSCTopBeam1Left
    End Sub
    Private Sub t1SCTopBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles t1SCTopBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' One thickness entry sets both sides of Beam1 and the left of Beam2 to Beam4; the Beam2
    ''' handler then also sets Beam2's right, so BankData 131, 135, 151 and 155 all end up with the
    ''' same value.
    ''' </summary>
    Private Sub t1SCTopBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCTopBeam1LeftNumericUpDown.ValueChanged
        t1SCTopBeam1Left = t1SCTopBeam1LeftNumericUpDown.Value
        ' The right-side handler stores this value at BankData(135).
        t1SCTopBeam1RightNumericUpDown.Value = t1SCTopBeam1Left
        t1SCTopBeam2LeftNumericUpDown.Value = t1SCTopBeam1Left
        t1SCTopBeam3LeftNumericUpDown.Value = t1SCTopBeam1Left
        t1SCTopBeam4LeftNumericUpDown.Value = t1SCTopBeam1Left
        BankData(131) = t1SCTopBeam1Left
    End Sub
    Private Sub b1SCTopBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCTopBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' b1 is bounded above by b (via Maximum) and in turn bounds h1.
    ''' </summary>
    Private Sub b1SCTopBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles b1SCTopBeam1LeftNumericUpDown.ValueChanged
        b1SCTopBeam1Left = b1SCTopBeam1LeftNumericUpDown.Value
        b1SCTopBeam1LeftNumericUpDown.Value = b1SCTopBeam1Left
        b1SCTopBeam2LeftNumericUpDown.Value = b1SCTopBeam1Left
        b1SCTopBeam3LeftNumericUpDown.Value = b1SCTopBeam1Left
        b1SCTopBeam4LeftNumericUpDown.Value = b1SCTopBeam1Left
        ' When mkhControl1 is not 2, only the field changes and BankData(141) keeps whatever it
        ' held before.
        If mkhControl1 = 2 Then BankData(141) = b1SCTopBeam1Left
        ' Re-applies the cap from the b field, the same bound the b handler sets, so it uses
        ' whatever that field last held.
        b1SCTopBeam1LeftNumericUpDown.Maximum = bSCTopBeam1Left
        ' Lowering b1 below the current h1 clamps h1 and runs its handler in turn.
        h1SCTopBeam1LeftNumericUpDown.Maximum = b1SCTopBeam1Left
    End Sub
    Private Sub h1SCTopBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles h1SCTopBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCTopBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles h1SCTopBeam1LeftNumericUpDown.ValueChanged
        h1SCTopBeam1Left = h1SCTopBeam1LeftNumericUpDown.Value
        h1SCTopBeam1LeftNumericUpDown.Value = h1SCTopBeam1Left
        h1SCTopBeam2LeftNumericUpDown.Value = h1SCTopBeam1Left
        h1SCTopBeam3LeftNumericUpDown.Value = h1SCTopBeam1Left
        h1SCTopBeam4LeftNumericUpDown.Value = h1SCTopBeam1Left
        If mkhControl1 = 2 Then BankData(142) = h1SCTopBeam1Left
        ' Re-applies the b1 cap from the field once the value and fan-out are done.
        h1SCTopBeam1LeftNumericUpDown.Maximum = b1SCTopBeam1Left
    End Sub

    Private Sub bSCTopBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCTopBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Mirrors the left-side handler for the right side of the top flange: shared across all four
    ''' beams, stored at 143, and capping the b1 right value.
    ''' </summary>
    Private Sub bSCTopBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCTopBeam1RightNumericUpDown.ValueChanged
        bSCTopBeam1Right = bSCTopBeam1RightNumericUpDown.Value
        bSCTopBeam1RightNumericUpDown.Value = bSCTopBeam1Right
        bSCTopBeam2RightNumericUpDown.Value = bSCTopBeam1Right
        bSCTopBeam3RightNumericUpDown.Value = bSCTopBeam1Right
        bSCTopBeam4RightNumericUpDown.Value = bSCTopBeam1Right
        BankData(143) = bSCTopBeam1Right
        b1SCTopBeam1RightNumericUpDown.Maximum = bSCTopBeam1Right
    End Sub
    Private Sub t1SCTopBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles t1SCTopBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Right-side thickness does not fan out; its value is overwritten whenever the Beam1 or Beam2
    ''' left thickness changes, because both of those handlers write into this control.
    ''' </summary>
    Private Sub t1SCTopBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCTopBeam1RightNumericUpDown.ValueChanged
        t1SCTopBeam1Right = t1SCTopBeam1RightNumericUpDown.Value
        BankData(135) = t1SCTopBeam1Right
    End Sub
    Private Sub b1SCTopBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCTopBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1SCTopBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles b1SCTopBeam1RightNumericUpDown.ValueChanged
        b1SCTopBeam1Right = b1SCTopBeam1RightNumericUpDown.Value
        b1SCTopBeam1RightNumericUpDown.Value = b1SCTopBeam1Right
        b1SCTopBeam2RightNumericUpDown.Value = b1SCTopBeam1Right
        b1SCTopBeam3RightNumericUpDown.Value = b1SCTopBeam1Right
        b1SCTopBeam4RightNumericUpDown.Value = b1SCTopBeam1Right
        ' Stored at 144 only when mkhControl1 equals 2; otherwise the field alone is updated.
        If mkhControl1 = 2 Then BankData(144) = b1SCTopBeam1Right
        b1SCTopBeam1RightNumericUpDown.Maximum = bSCTopBeam1Right
        ' A b1 below the current h1 clamps h1 and raises the h1 handler below.
        h1SCTopBeam1RightNumericUpDown.Maximum = b1SCTopBeam1Right
    End Sub
    Private Sub h1SCTopBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles h1SCTopBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCTopBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles h1SCTopBeam1RightNumericUpDown.ValueChanged
        h1SCTopBeam1Right = h1SCTopBeam1RightNumericUpDown.Value
        h1SCTopBeam1RightNumericUpDown.Value = h1SCTopBeam1Right
        h1SCTopBeam2RightNumericUpDown.Value = h1SCTopBeam1Right
        h1SCTopBeam3RightNumericUpDown.Value = h1SCTopBeam1Right
        h1SCTopBeam4RightNumericUpDown.Value = h1SCTopBeam1Right
        If mkhControl1 = 2 Then BankData(145) = h1SCTopBeam1Right
        ' Keeps h1 at or below the b1 field after each edit.
        h1SCTopBeam1RightNumericUpDown.Maximum = b1SCTopBeam1Right
    End Sub
    Private Sub bSCBottomBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCBottomBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Bottom flange values, unlike the top flange ones, are not copied to the other beams; b is
    ''' stored at 130 and caps b1.
    ''' </summary>
    Private Sub bSCBottomBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCBottomBeam1LeftNumericUpDown.ValueChanged
        bSCBottomBeam1Left = bSCBottomBeam1LeftNumericUpDown.Value
        BankData(130) = bSCBottomBeam1Left
        b1SCBottomBeam1LeftNumericUpDown.Maximum = bSCBottomBeam1Left
    End Sub
    Private Sub t1SCBottomBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles t1SCBottomBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, ties this handler to
    ''' t1SCBottomBeam1LeftNumericUpDown.
    ''' </summary>
    Private Sub t1SCBottomBottomBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCBottomBeam1LeftNumericUpDown.ValueChanged
        t1SCBottomBeam1Left = t1SCBottomBeam1LeftNumericUpDown.Value
        ' Copies the left thickness to the right control, whose handler stores it at
        ' BankData(139), so 138 and 139 match after a left edit.
        t1SCBottomBeam1RightNumericUpDown.Value = t1SCBottomBeam1LeftNumericUpDown.Value
        BankData(138) = t1SCBottomBeam1Left
    End Sub

    Private Sub b1SCBottomBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCBottomBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1SCBottomBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles b1SCBottomBeam1LeftNumericUpDown.ValueChanged
        b1SCBottomBeam1Left = b1SCBottomBeam1LeftNumericUpDown.Value
        ' BankData(132) is written only when mkhControl1 equals 2.
        If mkhControl1 = 2 Then BankData(132) = b1SCBottomBeam1Left
        ' Lowering b1 clamps any larger h1, whose handler then rewrites BankData(133) under the
        ' same condition.
        h1SCBottomBeam1LeftNumericUpDown.Maximum = b1SCBottomBeam1Left
    End Sub
    Private Sub h1SCBottomBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles h1SCBottomBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCBottomBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles h1SCBottomBeam1LeftNumericUpDown.ValueChanged
        h1SCBottomBeam1Left = h1SCBottomBeam1LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(133) = h1SCBottomBeam1Left
    End Sub

    Private Sub bSCBottomBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCBottomBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Right side of the bottom flange: stored at 134 and caps b1 on the same side.
    ''' </summary>
    Private Sub bSCBottomBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCBottomBeam1RightNumericUpDown.ValueChanged
        bSCBottomBeam1Right = bSCBottomBeam1RightNumericUpDown.Value
        BankData(134) = bSCBottomBeam1Right
        b1SCBottomBeam1RightNumericUpDown.Maximum = bSCBottomBeam1Right
    End Sub
    Private Sub t1SCBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles t1SCBottomBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired by Handles to the bottom flange right thickness and
    ''' stores at 139; it is a separate method from the beam-group handler with the _1 suffix.
    ''' </summary>
    Private Sub t1SCBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCBottomBeam1RightNumericUpDown.ValueChanged
        t1SCBottomBeam1Right = t1SCBottomBeam1RightNumericUpDown.Value
        BankData(139) = t1SCBottomBeam1Right
    End Sub
    Private Sub b1SCBottomBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCBottomBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Stored at 136 only when mkhControl1 equals 2, and caps h1 on the right.
    ''' </summary>
    Private Sub b1SCBottomBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles b1SCBottomBeam1RightNumericUpDown.ValueChanged
        b1SCBottomBeam1Right = b1SCBottomBeam1RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(136) = b1SCBottomBeam1Right
        h1SCBottomBeam1RightNumericUpDown.Maximum = b1SCBottomBeam1Right
    End Sub
    Private Sub h1SCBottomBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles h1SCBottomBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCBottomBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles h1SCBottomBeam1RightNumericUpDown.ValueChanged
        h1SCBottomBeam1Right = h1SCBottomBeam1RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(137) = h1SCBottomBeam1Right
    End Sub
    'beam----------------------------------------------------------------------------------
    Private Sub bSCBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Beam group: b is stored at 147 (left) or 148 (right) and caps the matching b1 control.
    ''' </summary>
    Private Sub bSCBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCBeam1LeftNumericUpDown.ValueChanged
        bSCBeam1Left = bSCBeam1LeftNumericUpDown.Value
        BankData(147) = bSCBeam1Left
        b1SCBeam1LeftNumericUpDown.Maximum = bSCBeam1Left
    End Sub
    Private Sub bSCBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bSCBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCBeam1RightNumericUpDown.ValueChanged
        bSCBeam1Right = bSCBeam1RightNumericUpDown.Value
        BankData(148) = bSCBeam1Right
        b1SCBeam1RightNumericUpDown.Maximum = bSCBeam1Right
    End Sub
    Private Sub t1SCBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles t1SCBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub t1SCBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCBeam1LeftNumericUpDown.ValueChanged
        t1SCBeam1Left = t1SCBeam1LeftNumericUpDown.Value
        ' Copying to the right control keeps both thicknesses equal; BankData(146) holds the
        ' single stored value.
        t1SCBeam1RightNumericUpDown.Value = t1SCBeam1LeftNumericUpDown.Value
        BankData(146) = t1SCBeam1Left
    End Sub
    ''' <summary>
    ''' Updates only the field and writes nothing to BankData; the stored thickness for this pair
    ''' comes from the left handler at 146.
    ''' </summary>
    Private Sub t1SCBeam1RightNumericUpDown_ValueChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCBeam1RightNumericUpDown.ValueChanged
        t1SCBeam1Right = t1SCBeam1RightNumericUpDown.Value
    End Sub
    Private Sub b1SCBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1SCBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles b1SCBeam1LeftNumericUpDown.ValueChanged
        b1SCBeam1Left = b1SCBeam1LeftNumericUpDown.Value
        ' b1 and h1 of this group use indexes 210 to 213 and are written only while mkhControl1
        ' equals 2.
        If mkhControl1 = 2 Then BankData(210) = b1SCBeam1Left
        ' Lowering b1 clamps a larger h1 on the same side, which raises the h1 handler.
        h1SCBeam1LeftNumericUpDown.Maximum = b1SCBeam1Left
    End Sub
    Private Sub b1SCBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1SCBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles b1SCBeam1RightNumericUpDown.ValueChanged
        b1SCBeam1Right = b1SCBeam1RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(211) = b1SCBeam1Right
        h1SCBeam1RightNumericUpDown.Maximum = b1SCBeam1Right
    End Sub
    Private Sub h1SCBeam1LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles h1SCBeam1LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCBeam1LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles h1SCBeam1LeftNumericUpDown.ValueChanged
        h1SCBeam1Left = h1SCBeam1LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(212) = h1SCBeam1Left
    End Sub
    Private Sub h1SCBeam1RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles h1SCBeam1RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCBeam1RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles h1SCBeam1RightNumericUpDown.ValueChanged
        h1SCBeam1Right = h1SCBeam1RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(213) = h1SCBeam1Right
    End Sub
    'top flange ------------------------------------------------------------------------------------------------------
    Private Sub bSCTopBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCTopBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Beam2 top left b: sets no b1 Maximum itself, but pushing the value into Beam1 runs the Beam1
    ''' handler, which does. Example: entering 180 here sets Beam1 to 180; that handler writes
    ''' BankData(140) = 180 and caps Beam1's b1 at 180, then this handler writes BankData(160) =
    ''' 180.
    ''' </summary>
    Private Sub bSCTopBeam2LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCTopBeam2LeftNumericUpDown.ValueChanged
        bSCTopBeam2Left = bSCTopBeam2LeftNumericUpDown.Value
        ' The Beam1 handler writes this control back with an equal value, which raises no further
        ' event.
        bSCTopBeam1LeftNumericUpDown.Value = bSCTopBeam2Left
        bSCTopBeam2LeftNumericUpDown.Value = bSCTopBeam2Left
        bSCTopBeam3LeftNumericUpDown.Value = bSCTopBeam2Left
        bSCTopBeam4LeftNumericUpDown.Value = bSCTopBeam2Left
        BankData(160) = bSCTopBeam2Left
    End Sub
    Private Sub t1SCTopBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles t1SCTopBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Setting the right thickness stores it at 155, and setting Beam1's left runs that handler,
    ''' which sets Beam1's right and writes 131 and 135.
    ''' </summary>
    Private Sub t1SCTopBeam2LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCTopBeam2LeftNumericUpDown.ValueChanged
        t1SCTopBeam2Left = t1SCTopBeam2LeftNumericUpDown.Value
        t1SCTopBeam2RightNumericUpDown.Value = t1SCTopBeam2Left
        t1SCTopBeam1LeftNumericUpDown.Value = t1SCTopBeam2Left
        t1SCTopBeam3LeftNumericUpDown.Value = t1SCTopBeam2Left
        t1SCTopBeam4LeftNumericUpDown.Value = t1SCTopBeam2Left
        BankData(151) = t1SCTopBeam2Left
    End Sub
    Private Sub b1SCTopBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCTopBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' BankData(161) is written here regardless of mkhControl1, whereas the Beam1 b1 handler
    ''' reached through the fan-out writes 141 only when mkhControl1 equals 2.
    ''' </summary>
    Private Sub b1SCTopBeam2LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles b1SCTopBeam2LeftNumericUpDown.ValueChanged
        b1SCTopBeam2Left = b1SCTopBeam2LeftNumericUpDown.Value
        ' Beam1's b1 control carries a Maximum taken from b, so the value pushed here has to fit
        ' within it.
        b1SCTopBeam1LeftNumericUpDown.Value = b1SCTopBeam2Left
        b1SCTopBeam2LeftNumericUpDown.Value = b1SCTopBeam2Left
        b1SCTopBeam3LeftNumericUpDown.Value = b1SCTopBeam2Left
        b1SCTopBeam4LeftNumericUpDown.Value = b1SCTopBeam2Left
        BankData(161) = b1SCTopBeam2Left
    End Sub
    Private Sub h1SCTopBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles h1SCTopBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Pushing into Beam1's h1 also runs its handler, which writes 142 under the mkhControl1 check
    ''' and re-applies Beam1's b1 cap.
    ''' </summary>
    Private Sub h1SCTopBeam2LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles h1SCTopBeam2LeftNumericUpDown.ValueChanged
        h1SCTopBeam2Left = h1SCTopBeam2LeftNumericUpDown.Value
        h1SCTopBeam1LeftNumericUpDown.Value = h1SCTopBeam2Left
        h1SCTopBeam2LeftNumericUpDown.Value = h1SCTopBeam2Left
        h1SCTopBeam3LeftNumericUpDown.Value = h1SCTopBeam2Left
        h1SCTopBeam4LeftNumericUpDown.Value = h1SCTopBeam2Left
        BankData(162) = h1SCTopBeam2Left
    End Sub
    Private Sub bSCTopBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCTopBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Right-side counterpart of the b fan-out; through the Beam1 right handler it fills
    ''' BankData(143) and caps Beam1's right b1 as well as writing 163 here.
    ''' </summary>
    Private Sub bSCTopBeam2RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCTopBeam2RightNumericUpDown.ValueChanged
        bSCTopBeam2Right = bSCTopBeam2RightNumericUpDown.Value
        bSCTopBeam1RightNumericUpDown.Value = bSCTopBeam2Right
        bSCTopBeam2RightNumericUpDown.Value = bSCTopBeam2Right
        bSCTopBeam3RightNumericUpDown.Value = bSCTopBeam2Right
        bSCTopBeam4RightNumericUpDown.Value = bSCTopBeam2Right
        BankData(163) = bSCTopBeam2Right
    End Sub
    Private Sub t1SCTopBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles t1SCTopBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Right thickness for Beam2 is stored at 155 without fan-out; it is overwritten whenever
    ''' Beam1's or Beam2's left thickness changes.
    ''' </summary>
    Private Sub t1SCTopBeam2RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCTopBeam2RightNumericUpDown.ValueChanged
        t1SCTopBeam2Right = t1SCTopBeam2RightNumericUpDown.Value
        BankData(155) = t1SCTopBeam2Right
    End Sub
    Private Sub b1SCTopBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCTopBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Stored at 164 unconditionally; the Beam1 handler reached through the fan-out writes 144 only
    ''' when mkhControl1 equals 2.
    ''' </summary>
    Private Sub b1SCTopBeam2RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles b1SCTopBeam2RightNumericUpDown.ValueChanged
        b1SCTopBeam2Right = b1SCTopBeam2RightNumericUpDown.Value
        b1SCTopBeam1RightNumericUpDown.Value = b1SCTopBeam2Right
        b1SCTopBeam2RightNumericUpDown.Value = b1SCTopBeam2Right
        b1SCTopBeam3RightNumericUpDown.Value = b1SCTopBeam2Right
        b1SCTopBeam4RightNumericUpDown.Value = b1SCTopBeam2Right
        BankData(164) = b1SCTopBeam2Right
    End Sub
    Private Sub h1SCTopBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles h1SCTopBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Stored at 165, and the Beam1 right h1 handler reached here also re-caps that h1 by Beam1's
    ''' b1 field.
    ''' </summary>
    Private Sub h1SCTopBeam2RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles h1SCTopBeam2RightNumericUpDown.ValueChanged
        h1SCTopBeam2Right = h1SCTopBeam2RightNumericUpDown.Value
        h1SCTopBeam1RightNumericUpDown.Value = h1SCTopBeam2Right
        h1SCTopBeam2RightNumericUpDown.Value = h1SCTopBeam2Right
        h1SCTopBeam3RightNumericUpDown.Value = h1SCTopBeam2Right
        h1SCTopBeam4RightNumericUpDown.Value = h1SCTopBeam2Right
        BankData(165) = h1SCTopBeam2Right
    End Sub
    Private Sub bSCBottomBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCBottomBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Bottom flange of Beam2 is kept per beam like Beam1's: b is stored at 150 and caps b1, with
    ''' no copy to other beams.
    ''' </summary>
    Private Sub bSCBottomBeam2LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCBottomBeam2LeftNumericUpDown.ValueChanged
        bSCBottomBeam2Left = bSCBottomBeam2LeftNumericUpDown.Value
        BankData(150) = bSCBottomBeam2Left
        b1SCBottomBeam2LeftNumericUpDown.Maximum = bSCBottomBeam2Left
    End Sub
    Private Sub t1SCBottomBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles t1SCBottomBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub t1SCBottomBeam2LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCBottomBeam2LeftNumericUpDown.ValueChanged
        t1SCBottomBeam2Left = t1SCBottomBeam2LeftNumericUpDown.Value
        ' The right control's handler stores the copied value at 159, so 158 and 159 match after a
        ' left edit.
        t1SCBottomBeam2RightNumericUpDown.Value = t1SCBottomBeam2LeftNumericUpDown.Value
        BankData(158) = t1SCBottomBeam2Left
    End Sub

    Private Sub b1SCBottomBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCBottomBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Stored at 152 only when mkhControl1 equals 2; a lower b1 clamps a larger h1, whose handler
    ''' writes 153 under the same condition.
    ''' </summary>
    Private Sub b1SCBottomBeam2LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles b1SCBottomBeam2LeftNumericUpDown.ValueChanged
        b1SCBottomBeam2Left = b1SCBottomBeam2LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(152) = b1SCBottomBeam2Left
        h1SCBottomBeam2LeftNumericUpDown.Maximum = b1SCBottomBeam2Left
    End Sub
    Private Sub h1SCBottomBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles h1SCBottomBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCBottomBeam2LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles h1SCBottomBeam2LeftNumericUpDown.ValueChanged
        h1SCBottomBeam2Left = h1SCBottomBeam2LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(153) = h1SCBottomBeam2Left
    End Sub

    Private Sub bSCBottomBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles bSCBottomBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Right side, stored at 154, capping the right b1.
    ''' </summary>
    Private Sub bSCBottomBeam2RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bSCBottomBeam2RightNumericUpDown.ValueChanged
        bSCBottomBeam2Right = bSCBottomBeam2RightNumericUpDown.Value
        BankData(154) = bSCBottomBeam2Right
        b1SCBottomBeam2RightNumericUpDown.Maximum = bSCBottomBeam2Right
    End Sub
    Private Sub t1SCBottomBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles t1SCBottomBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Also the target of the left-thickness copy, so a left edit overwrites what is stored at 159.
    ''' </summary>
    Private Sub t1SCBottomBeam2RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t1SCBottomBeam2RightNumericUpDown.ValueChanged
        t1SCBottomBeam2Right = t1SCBottomBeam2RightNumericUpDown.Value
        BankData(159) = t1SCBottomBeam2Right
    End Sub

    ''' <summary>
    ''' Releasing the mouse over this control runs ChangedAll, like the other spin boxes in this
    ''' form.
    ''' </summary>
    Private Sub b1SCBottomBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles b1SCBottomBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

End Class
