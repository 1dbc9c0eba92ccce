' Event handlers for the stiffener spinners copy each control's value into a same-named field and,
' for most of them, into a fixed slot of BankData. ValueChanged only stores values, and ChangedAll
' runs from MouseUp alone, so values set from code or by a Maximum clamp reach the fields without
' that call. On the bottom stiffeners and the plain beam stiffeners, each width caps the next
' value down: b sets b1's Maximum and b1 sets h1's, so shrinking b can clamp b1 and then h1 in one
' chain of events. Top-stiffener values and t1 thicknesses are mirrored across spinners, and the
' loops end because NumericUpDown raises ValueChanged only when the value actually changes. b1 and
' h1 writes on the bottom and plain stiffeners happen only when mkhControl1 is 2, while the b, t1
' and top-stiffener writes are unconditional.
Imports System.Math
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

#Region "Connections User Defined"

#Region "Connection"

#Region "Beam: Left/Right"

    ''' <summary>
    ''' Stores b1 for the right bottom stiffener of beam 2 and passes it down as h1's upper limit.
    ''' Slot 156 follows the field only when mkhControl1 is 2, so while it holds anything else the
    ''' slot keeps whatever was last written to it.
    ''' </summary>
    Private Sub b1SCBottomBeam2RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCBottomBeam2RightNumericUpDown.ValueChanged
        b1SCBottomBeam2Right = b1SCBottomBeam2RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(156) = b1SCBottomBeam2Right
        ' Lowering Maximum below h1's current value makes NumericUpDown clamp that value down, and
        ' Minimum drops too if it was higher. The clamp raises h1's ValueChanged, which rewrites
        ' slot 157 once the design is in (mkhControl1 = 2); while NewData2 restores a design,
        ' slot 157 keeps the stored value that h1 is read from. Raising Maximum moves nothing.
        ' Example: h1 at 150 and b1 set to 120 leaves h1 at 120.
        h1SCBottomBeam2RightNumericUpDown.Maximum = b1SCBottomBeam2Right
    End Sub

    ''' <summary>
    ''' ChangedAll is reached only on mouse release, never from ValueChanged, so a value pushed in
    ''' by a mirror or a Maximum clamp updates fields and slots without it.
    ''' </summary>
    Private Sub h1SCBottomBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBottomBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Last link of the b1 to h1 chain: it sets no limits on other spinners, so a clamp that
    ''' started at b1 stops here.
    ''' </summary>
    Private Sub h1SCBottomBeam2RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCBottomBeam2RightNumericUpDown.ValueChanged
        h1SCBottomBeam2Right = h1SCBottomBeam2RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(157) = h1SCBottomBeam2Right
    End Sub

    Private Sub bSCBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Writes slot 167 whatever mkhControl1 holds, then caps b1 at the new width. b1's handler in
    ''' turn caps h1, so one drop here can move three spinners. Example: b 200, b1 180, h1 150, then
    ''' b set to 140: b1 clamps to 140, h1's Maximum becomes 140 and h1 clamps to 140, with slots
    ''' 220 and 222 written only if mkhControl1 is 2.
    ''' </summary>
    Private Sub bSCBeam2LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCBeam2LeftNumericUpDown.ValueChanged
        bSCBeam2Left = bSCBeam2LeftNumericUpDown.Value
        BankData(167) = bSCBeam2Left
        b1SCBeam2LeftNumericUpDown.Maximum = bSCBeam2Left
    End Sub

    Private Sub bSCBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Right-hand copy of the left handler: slot 168 unconditionally, then the clamp chain runs
    ''' through b1 Right (slot 221) to h1 Right (slot 223).
    ''' </summary>
    Private Sub bSCBeam2RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCBeam2RightNumericUpDown.ValueChanged
        bSCBeam2Right = bSCBeam2RightNumericUpDown.Value
        BankData(168) = bSCBeam2Right
        b1SCBeam2RightNumericUpDown.Maximum = bSCBeam2Right
    End Sub

    Private Sub t1SCBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' The left thickness drives the right one. Setting the right spinner raises its ValueChanged,
    ''' which copies the value into t1SCBeam2Right, so both fields match after a left edit. Only
    ''' slot 166 is written for the pair.
    ''' </summary>
    Private Sub t1SCBeam2LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCBeam2LeftNumericUpDown.ValueChanged
        t1SCBeam2Left = t1SCBeam2LeftNumericUpDown.Value
        t1SCBeam2RightNumericUpDown.Value = t1SCBeam2LeftNumericUpDown.Value
        BankData(166) = t1SCBeam2Left
    End Sub

    ''' <summary>
    ''' Only mirrors the control into the field. Editing the right spinner directly writes no
    ''' BankData slot and does not push the value back to the left spinner, so the two can differ
    ''' until the left one changes again.
    ''' </summary>
    Private Sub t1SCBeam2RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCBeam2RightNumericUpDown.ValueChanged
        t1SCBeam2Right = t1SCBeam2RightNumericUpDown.Value
    End Sub

    Private Sub b1SCBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Middle link of the chain. It runs both on a direct edit and when bSCBeam2Left's Maximum
    ''' clamps this spinner, so a clamp still moves h1's limit even though no mouse event occurred.
    ''' </summary>
    Private Sub b1SCBeam2LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCBeam2LeftNumericUpDown.ValueChanged
        b1SCBeam2Left = b1SCBeam2LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(220) = b1SCBeam2Left
        h1SCBeam2LeftNumericUpDown.Maximum = b1SCBeam2Left
    End Sub

    Private Sub b1SCBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Same as the left b1 handler with slot 221. When h1 Right already sits below the new b1,
    ''' raising or keeping the Maximum leaves h1 untouched.
    ''' </summary>
    Private Sub b1SCBeam2RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCBeam2RightNumericUpDown.ValueChanged
        b1SCBeam2Right = b1SCBeam2RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(221) = b1SCBeam2Right
        h1SCBeam2RightNumericUpDown.Maximum = b1SCBeam2Right
    End Sub

    Private Sub h1SCBeam2LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBeam2LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Stores h1 for the left plain stiffener of beam 2. The value cannot exceed b1 Left here
    ''' because b1's handler sets this spinner's Maximum.
    ''' </summary>
    Private Sub h1SCBeam2LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCBeam2LeftNumericUpDown.ValueChanged
        h1SCBeam2Left = h1SCBeam2LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(222) = h1SCBeam2Left
    End Sub

    Private Sub h1SCBeam2RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBeam2RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Right-side h1, bounded by b1 Right. Slot 223 is gated on mkhControl1 like the other b1 and
    ''' h1 writes.
    ''' </summary>
    Private Sub h1SCBeam2RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCBeam2RightNumericUpDown.ValueChanged
        h1SCBeam2Right = h1SCBeam2RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(223) = h1SCBeam2Right
    End Sub

    ''' <summary>
    ''' Every spinner in this group calls the same ChangedAll on release, whichever beam or side it
    ''' belongs to.
    ''' </summary>
    Private Sub bSCTopBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCTopBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Copies the left top-stiffener width onto all four beams. Example: the user sets 60 here.
    ''' Beam1 and Beam2 take 60 and raise their own ValueChanged. Beam4 takes 60, and its handler
    ''' sets Beam3 to 60, which is already 60, so nothing further is raised, and it writes slot 200.
    ''' Control then returns here and slot 180 is written last. Each target spinner's Minimum and
    ''' Maximum must admit the value, since the Value setter throws ArgumentOutOfRangeException
    ''' otherwise.
    ''' </summary>
    Private Sub bSCTopBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCTopBeam3LeftNumericUpDown.ValueChanged
        bSCTopBeam3Left = bSCTopBeam3LeftNumericUpDown.Value
        bSCTopBeam1LeftNumericUpDown.Value = bSCTopBeam3Left
        bSCTopBeam2LeftNumericUpDown.Value = bSCTopBeam3Left
        ' Assigning the control its current value raises no ValueChanged, so this does not
        ' re-enter the handler.
        bSCTopBeam3LeftNumericUpDown.Value = bSCTopBeam3Left
        bSCTopBeam4LeftNumericUpDown.Value = bSCTopBeam3Left
        BankData(180) = bSCTopBeam3Left
    End Sub

    Private Sub t1SCTopBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCTopBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' One t1 edit for a top stiffener fills several slots. Setting the right spinner writes 175.
    ''' Beam1 and Beam2 are set next. Setting Beam4 runs its handler, which sets Beam4 Right (slot
    ''' 195), finds Beam3 already equal and writes 191. Only then is slot 171 written here.
    ''' </summary>
    Private Sub t1SCTopBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCTopBeam3LeftNumericUpDown.ValueChanged
        t1SCTopBeam3Left = t1SCTopBeam3LeftNumericUpDown.Value
        t1SCTopBeam3RightNumericUpDown.Value = t1SCTopBeam3Left
        t1SCTopBeam1LeftNumericUpDown.Value = t1SCTopBeam3Left
        t1SCTopBeam2LeftNumericUpDown.Value = t1SCTopBeam3Left
        t1SCTopBeam4LeftNumericUpDown.Value = t1SCTopBeam3Left
        BankData(171) = t1SCTopBeam3Left
    End Sub

    Private Sub b1SCTopBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCTopBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Unlike the bottom b1 spinners, the top b1 is not capped by a b value and its slot, 181, is
    ''' written whatever mkhControl1 holds. The fan-out to the four beams ends the same way as the b
    ''' width mirror.
    ''' </summary>
    Private Sub b1SCTopBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCTopBeam3LeftNumericUpDown.ValueChanged
        b1SCTopBeam3Left = b1SCTopBeam3LeftNumericUpDown.Value
        b1SCTopBeam1LeftNumericUpDown.Value = b1SCTopBeam3Left
        b1SCTopBeam2LeftNumericUpDown.Value = b1SCTopBeam3Left
        b1SCTopBeam3LeftNumericUpDown.Value = b1SCTopBeam3Left
        b1SCTopBeam4LeftNumericUpDown.Value = b1SCTopBeam3Left
        BankData(181) = b1SCTopBeam3Left
    End Sub

    Private Sub h1SCTopBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCTopBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Mirrors h1 onto all four beams' left top spinners and writes slot 182 unconditionally. No
    ''' Maximum links it to b1 on the top stiffeners.
    ''' </summary>
    Private Sub h1SCTopBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCTopBeam3LeftNumericUpDown.ValueChanged
        h1SCTopBeam3Left = h1SCTopBeam3LeftNumericUpDown.Value
        h1SCTopBeam1LeftNumericUpDown.Value = h1SCTopBeam3Left
        h1SCTopBeam2LeftNumericUpDown.Value = h1SCTopBeam3Left
        h1SCTopBeam3LeftNumericUpDown.Value = h1SCTopBeam3Left
        h1SCTopBeam4LeftNumericUpDown.Value = h1SCTopBeam3Left
        BankData(182) = h1SCTopBeam3Left
    End Sub

    Private Sub bSCTopBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCTopBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Right sides mirror only onto right sides. The left top widths are set by the left handlers,
    ''' so left and right can hold different values.
    ''' </summary>
    Private Sub bSCTopBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCTopBeam3RightNumericUpDown.ValueChanged
        bSCTopBeam3Right = bSCTopBeam3RightNumericUpDown.Value
        bSCTopBeam1RightNumericUpDown.Value = bSCTopBeam3Right
        bSCTopBeam2RightNumericUpDown.Value = bSCTopBeam3Right
        bSCTopBeam3RightNumericUpDown.Value = bSCTopBeam3Right
        bSCTopBeam4RightNumericUpDown.Value = bSCTopBeam3Right
        BankData(183) = bSCTopBeam3Right
    End Sub

    Private Sub t1SCTopBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCTopBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Reached both by a direct edit and from the t1 Left handler, so slot 175 always follows the
    ''' last value assigned either way.
    ''' </summary>
    Private Sub t1SCTopBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCTopBeam3RightNumericUpDown.ValueChanged
        t1SCTopBeam3Right = t1SCTopBeam3RightNumericUpDown.Value
        BankData(175) = t1SCTopBeam3Right
    End Sub

    Private Sub b1SCTopBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCTopBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Fills the right top b1 on all beams and slot 184. A Beam4 Right edit reaches back here
    ''' through its own mirror, so 184 and 204 end up equal.
    ''' </summary>
    Private Sub b1SCTopBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCTopBeam3RightNumericUpDown.ValueChanged
        b1SCTopBeam3Right = b1SCTopBeam3RightNumericUpDown.Value
        b1SCTopBeam1RightNumericUpDown.Value = b1SCTopBeam3Right
        b1SCTopBeam2RightNumericUpDown.Value = b1SCTopBeam3Right
        b1SCTopBeam3RightNumericUpDown.Value = b1SCTopBeam3Right
        b1SCTopBeam4RightNumericUpDown.Value = b1SCTopBeam3Right
        BankData(184) = b1SCTopBeam3Right
    End Sub

    Private Sub h1SCTopBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCTopBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Mirrors the right top h1 across the four beams and writes slot 185. The self-assignment and
    ''' already-equal targets stop the chain.
    ''' </summary>
    Private Sub h1SCTopBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCTopBeam3RightNumericUpDown.ValueChanged
        h1SCTopBeam3Right = h1SCTopBeam3RightNumericUpDown.Value
        h1SCTopBeam1RightNumericUpDown.Value = h1SCTopBeam3Right
        h1SCTopBeam2RightNumericUpDown.Value = h1SCTopBeam3Right
        h1SCTopBeam3RightNumericUpDown.Value = h1SCTopBeam3Right
        h1SCTopBeam4RightNumericUpDown.Value = h1SCTopBeam3Right
        BankData(185) = h1SCTopBeam3Right
    End Sub

    Private Sub bSCBottomBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBottomBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Bottom stiffener of beam 3: slot 170, then b1's Maximum. Example: b 120, b1 100, h1 90, then
    ''' b set to 80: b1 clamps to 80, h1's Maximum becomes 80 and h1 clamps to 80.
    ''' </summary>
    Private Sub bSCBottomBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCBottomBeam3LeftNumericUpDown.ValueChanged
        bSCBottomBeam3Left = bSCBottomBeam3LeftNumericUpDown.Value
        BankData(170) = bSCBottomBeam3Left
        b1SCBottomBeam3LeftNumericUpDown.Maximum = bSCBottomBeam3Left
    End Sub

    Private Sub t1SCBottomBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCBottomBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Bottom t1 pairs left and right of beam 3 only and, unlike the top t1, does not spread to
    ''' other beams. The right handler writes slot 179 after the left value is copied, then slot 178
    ''' is written here.
    ''' </summary>
    Private Sub t1SCBottomBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCBottomBeam3LeftNumericUpDown.ValueChanged
        t1SCBottomBeam3Left = t1SCBottomBeam3LeftNumericUpDown.Value
        t1SCBottomBeam3RightNumericUpDown.Value = t1SCBottomBeam3Left
        BankData(178) = t1SCBottomBeam3Left
    End Sub

    Private Sub b1SCBottomBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBottomBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Gated slot 172. Because this handler also runs on a clamp from b, the h1 limit always tracks
    ''' b1's current value.
    ''' </summary>
    Private Sub b1SCBottomBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCBottomBeam3LeftNumericUpDown.ValueChanged
        b1SCBottomBeam3Left = b1SCBottomBeam3LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(172) = b1SCBottomBeam3Left
        h1SCBottomBeam3LeftNumericUpDown.Maximum = b1SCBottomBeam3Left
    End Sub

    Private Sub h1SCBottomBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBottomBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Ends the beam 3 left bottom chain and writes slot 173 only when mkhControl1 is 2.
    ''' </summary>
    Private Sub h1SCBottomBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCBottomBeam3LeftNumericUpDown.ValueChanged
        h1SCBottomBeam3Left = h1SCBottomBeam3LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(173) = h1SCBottomBeam3Left
    End Sub

    Private Sub bSCBottomBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBottomBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Writes slot 174 unconditionally and caps b1 Right, which then caps h1 Right through its own
    ''' handler.
    ''' </summary>
    Private Sub bSCBottomBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCBottomBeam3RightNumericUpDown.ValueChanged
        bSCBottomBeam3Right = bSCBottomBeam3RightNumericUpDown.Value
        BankData(174) = bSCBottomBeam3Right
        b1SCBottomBeam3RightNumericUpDown.Maximum = bSCBottomBeam3Right
    End Sub

    Private Sub t1SCBottomBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCBottomBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Also runs from the left t1 handler's copy, so a left edit overwrites whatever was typed
    ''' here.
    ''' </summary>
    Private Sub t1SCBottomBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCBottomBeam3RightNumericUpDown.ValueChanged
        t1SCBottomBeam3Right = t1SCBottomBeam3RightNumericUpDown.Value
        BankData(179) = t1SCBottomBeam3Right
    End Sub

    Private Sub b1SCBottomBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBottomBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Gated slot 176, then h1 Right's limit. Lowering b1 below h1 clamps h1 and writes 177 under
    ''' the same gate.
    ''' </summary>
    Private Sub b1SCBottomBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCBottomBeam3RightNumericUpDown.ValueChanged
        b1SCBottomBeam3Right = b1SCBottomBeam3RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(176) = b1SCBottomBeam3Right
        h1SCBottomBeam3RightNumericUpDown.Maximum = b1SCBottomBeam3Right
    End Sub

    Private Sub h1SCBottomBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBottomBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Stores h1 for the right bottom stiffener of beam 3. Its range top is b1 Right's current
    ''' value.
    ''' </summary>
    Private Sub h1SCBottomBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCBottomBeam3RightNumericUpDown.ValueChanged
        h1SCBottomBeam3Right = h1SCBottomBeam3RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(177) = h1SCBottomBeam3Right
    End Sub

    Private Sub bSCBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Plain stiffener of beam 3: slot 187, then the cap flows to b1 Left (slot 230) and h1 Left
    ''' (slot 232).
    ''' </summary>
    Private Sub bSCBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCBeam3LeftNumericUpDown.ValueChanged
        bSCBeam3Left = bSCBeam3LeftNumericUpDown.Value
        BankData(187) = bSCBeam3Left
        b1SCBeam3LeftNumericUpDown.Maximum = bSCBeam3Left
    End Sub

    Private Sub bSCBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Right side: slot 188, with the clamp chain through slots 231 and 233.
    ''' </summary>
    Private Sub bSCBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCBeam3RightNumericUpDown.ValueChanged
        bSCBeam3Right = bSCBeam3RightNumericUpDown.Value
        BankData(188) = bSCBeam3Right
        b1SCBeam3RightNumericUpDown.Maximum = bSCBeam3Right
    End Sub

    Private Sub t1SCBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Copies t1 to the right spinner, whose handler only updates its field. Slot 186 holds the
    ''' value shared by both sides.
    ''' </summary>
    Private Sub t1SCBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCBeam3LeftNumericUpDown.ValueChanged
        t1SCBeam3Left = t1SCBeam3LeftNumericUpDown.Value
        t1SCBeam3RightNumericUpDown.Value = t1SCBeam3LeftNumericUpDown.Value
        BankData(186) = t1SCBeam3Left
    End Sub

    ''' <summary>
    ''' Updates the field only, with no slot and no copy back to the left spinner.
    ''' </summary>
    Private Sub t1SCBeam3RightNumericUpDown_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCBeam3RightNumericUpDown.ValueChanged
        t1SCBeam3Right = t1SCBeam3RightNumericUpDown.Value
    End Sub

    Private Sub b1SCBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Gated slot 230 and h1 Left's Maximum. A clamp from bSCBeam3Left reaches here too.
    ''' </summary>
    Private Sub b1SCBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCBeam3LeftNumericUpDown.ValueChanged
        b1SCBeam3Left = b1SCBeam3LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(230) = b1SCBeam3Left
        h1SCBeam3LeftNumericUpDown.Maximum = b1SCBeam3Left
    End Sub

    Private Sub b1SCBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Gated slot 231 and h1 Right's Maximum.
    ''' </summary>
    Private Sub b1SCBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCBeam3RightNumericUpDown.ValueChanged
        b1SCBeam3Right = b1SCBeam3RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(231) = b1SCBeam3Right
        h1SCBeam3RightNumericUpDown.Maximum = b1SCBeam3Right
    End Sub

    Private Sub h1SCBeam3LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBeam3LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Ends the chain for beam 3 left. The value stays at or below b1 Left through the Maximum that
    ''' b1 sets.
    ''' </summary>
    Private Sub h1SCBeam3LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCBeam3LeftNumericUpDown.ValueChanged
        h1SCBeam3Left = h1SCBeam3LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(232) = h1SCBeam3Left
    End Sub

    ''' <summary>
    ''' Mouse release alone triggers ChangedAll here, as elsewhere.
    ''' </summary>
    Private Sub h1SCBeam3RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBeam3RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Ends the chain for beam 3 right with gated slot 233.
    ''' </summary>
    Private Sub h1SCBeam3RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCBeam3RightNumericUpDown.ValueChanged
        h1SCBeam3Right = h1SCBeam3RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(233) = h1SCBeam3Right
    End Sub

    Private Sub bSCTopBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCTopBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Mirror of the beam 3 handler. Setting Beam3 to the new value runs that handler, which writes
    ''' slot 180, so a Beam4 edit leaves slots 180 and 200 equal.
    ''' </summary>
    Private Sub bSCTopBeam4LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCTopBeam4LeftNumericUpDown.ValueChanged
        bSCTopBeam4Left = bSCTopBeam4LeftNumericUpDown.Value
        bSCTopBeam1LeftNumericUpDown.Value = bSCTopBeam4Left
        bSCTopBeam2LeftNumericUpDown.Value = bSCTopBeam4Left
        bSCTopBeam3LeftNumericUpDown.Value = bSCTopBeam4Left
        bSCTopBeam4LeftNumericUpDown.Value = bSCTopBeam4Left
        BankData(200) = bSCTopBeam4Left
    End Sub

    Private Sub t1SCTopBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCTopBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Traced from beam 4: the right spinner takes the value (slot 195). Beam1 and Beam2 follow.
    ''' Beam3's handler then sets Beam3 Right (slot 175), finds Beam4 equal and writes 171. Slot 191
    ''' is written last.
    ''' </summary>
    Private Sub t1SCTopBeam4LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCTopBeam4LeftNumericUpDown.ValueChanged
        t1SCTopBeam4Left = t1SCTopBeam4LeftNumericUpDown.Value
        t1SCTopBeam4RightNumericUpDown.Value = t1SCTopBeam4Left
        t1SCTopBeam1LeftNumericUpDown.Value = t1SCTopBeam4Left
        t1SCTopBeam2LeftNumericUpDown.Value = t1SCTopBeam4Left
        t1SCTopBeam3LeftNumericUpDown.Value = t1SCTopBeam4Left
        BankData(191) = t1SCTopBeam4Left
    End Sub

    Private Sub b1SCTopBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCTopBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Writes slot 201. Setting Beam3 runs its handler, which writes 181 and finds Beam4 already
    ''' equal.
    ''' </summary>
    Private Sub b1SCTopBeam4LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCTopBeam4LeftNumericUpDown.ValueChanged
        b1SCTopBeam4Left = b1SCTopBeam4LeftNumericUpDown.Value
        b1SCTopBeam1LeftNumericUpDown.Value = b1SCTopBeam4Left
        b1SCTopBeam2LeftNumericUpDown.Value = b1SCTopBeam4Left
        b1SCTopBeam3LeftNumericUpDown.Value = b1SCTopBeam4Left
        b1SCTopBeam4LeftNumericUpDown.Value = b1SCTopBeam4Left
        BankData(201) = b1SCTopBeam4Left
    End Sub

    Private Sub h1SCTopBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCTopBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' h1 fan-out from beam 4. Slot 182 is written through Beam3's handler before slot 202 here.
    ''' </summary>
    Private Sub h1SCTopBeam4LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCTopBeam4LeftNumericUpDown.ValueChanged
        h1SCTopBeam4Left = h1SCTopBeam4LeftNumericUpDown.Value
        h1SCTopBeam1LeftNumericUpDown.Value = h1SCTopBeam4Left
        h1SCTopBeam2LeftNumericUpDown.Value = h1SCTopBeam4Left
        h1SCTopBeam3LeftNumericUpDown.Value = h1SCTopBeam4Left
        h1SCTopBeam4LeftNumericUpDown.Value = h1SCTopBeam4Left
        BankData(202) = h1SCTopBeam4Left
    End Sub

    Private Sub bSCTopBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCTopBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Right-side width mirror from beam 4. Beam3's handler writes 183 before slot 203.
    ''' </summary>
    Private Sub bSCTopBeam4RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCTopBeam4RightNumericUpDown.ValueChanged
        bSCTopBeam4Right = bSCTopBeam4RightNumericUpDown.Value
        bSCTopBeam1RightNumericUpDown.Value = bSCTopBeam4Right
        bSCTopBeam2RightNumericUpDown.Value = bSCTopBeam4Right
        bSCTopBeam3RightNumericUpDown.Value = bSCTopBeam4Right
        bSCTopBeam4RightNumericUpDown.Value = bSCTopBeam4Right
        BankData(203) = bSCTopBeam4Right
    End Sub

    Private Sub t1SCTopBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCTopBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Written directly or from the t1 Left copy on beam 4. This handler does not spread the value
    ''' to other beams.
    ''' </summary>
    Private Sub t1SCTopBeam4RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCTopBeam4RightNumericUpDown.ValueChanged
        t1SCTopBeam4Right = t1SCTopBeam4RightNumericUpDown.Value
        BankData(195) = t1SCTopBeam4Right
    End Sub

    Private Sub b1SCTopBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCTopBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Slot 204 and, through Beam3's handler, slot 184.
    ''' </summary>
    Private Sub b1SCTopBeam4RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1SCTopBeam4RightNumericUpDown.ValueChanged
        b1SCTopBeam4Right = b1SCTopBeam4RightNumericUpDown.Value
        b1SCTopBeam1RightNumericUpDown.Value = b1SCTopBeam4Right
        b1SCTopBeam2RightNumericUpDown.Value = b1SCTopBeam4Right
        b1SCTopBeam3RightNumericUpDown.Value = b1SCTopBeam4Right
        b1SCTopBeam4RightNumericUpDown.Value = b1SCTopBeam4Right
        BankData(204) = b1SCTopBeam4Right
    End Sub

    Private Sub h1SCTopBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCTopBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Slot 205 and, through Beam3's handler, slot 185. Every target spinner's range must hold the
    ''' value.
    ''' </summary>
    Private Sub h1SCTopBeam4RightNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1SCTopBeam4RightNumericUpDown.ValueChanged
        h1SCTopBeam4Right = h1SCTopBeam4RightNumericUpDown.Value
        h1SCTopBeam1RightNumericUpDown.Value = h1SCTopBeam4Right
        h1SCTopBeam2RightNumericUpDown.Value = h1SCTopBeam4Right
        h1SCTopBeam3RightNumericUpDown.Value = h1SCTopBeam4Right
        h1SCTopBeam4RightNumericUpDown.Value = h1SCTopBeam4Right
        BankData(205) = h1SCTopBeam4Right
    End Sub

    Private Sub bSCBottomBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBottomBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Bottom stiffener of beam 4: slot 190, then caps b1 Left at the new width, clamping b1 if it
    ''' was wider.
    ''' </summary>
    Private Sub bSCBottomBeam4LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSCBottomBeam4LeftNumericUpDown.ValueChanged
        bSCBottomBeam4Left = bSCBottomBeam4LeftNumericUpDown.Value
        BankData(190) = bSCBottomBeam4Left
        b1SCBottomBeam4LeftNumericUpDown.Maximum = bSCBottomBeam4Left
    End Sub

    Private Sub t1SCBottomBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCBottomBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

    ''' <summary>
    ''' Copies the left t1 to the right spinner on beam 4's bottom stiffener, then writes slot 198.
    ''' </summary>
    Private Sub t1SCBottomBeam4LeftNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1SCBottomBeam4LeftNumericUpDown.ValueChanged
        t1SCBottomBeam4Left = t1SCBottomBeam4LeftNumericUpDown.Value
        t1SCBottomBeam4RightNumericUpDown.Value = t1SCBottomBeam4Left
        BankData(198) = t1SCBottomBeam4Left
    End Sub

    ''' <summary>
    ''' Mouse release on beam 4's left bottom b1 calls ChangedAll like every other spinner.
    ''' </summary>
    Private Sub b1SCBottomBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBottomBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub

#End Region

#End Region

#End Region

End Class
