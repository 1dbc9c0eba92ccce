' Keeps the per-beam section, plate, box, gap, level and top-plate fields and the shared BankData
' array in step with the form's NumericUpDown and ComboBox controls for beams 1 to 4. Each
' ValueChanged handler converts the control's Decimal value to a Single field and, except where
' gated on mkhControl1 = 2, copies it into a fixed BankData slot. Beam 1 quantities use slots 3xx,
' while beams 2, 3 and 4 use 5xx, 6xx and 7xx with the same last two digits; section indices and
' distances use slots 57 to 89. The numeric ValueChanged handlers never call ChangedAll
' themselves: it runs from each numeric control's MouseUp and after every combo selection change.
' A few handlers clamp a value or reset another control's range, and the write back to Value
' re-enters the same handler before the outer call continues.
Imports System.Math
Imports VB = Microsoft.VisualBasic

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculation for the beam-2 distance is tied to mouse release. A keyboard edit still
    ''' updates a02 and BankData(69) through ValueChanged, but nothing in that handler calls
    ''' ChangedAll.
    ''' </summary>
    Private Sub DistBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DistBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Distance a02 for beam 2. BankData(69) is written before the clamp below, so for a moment it
    ''' can hold a value under bPBeam2. Once the design is in (mkhControl1 = 2), the clamp writes
    ''' Value, which raises ValueChanged again and overwrites slot 69 with the clamped number.
    ''' </summary>
    Private Sub DistBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistBeam2NumericUpDown.ValueChanged
        a02 = Convert.ToSingle(DistBeam2NumericUpDown.Value)
        BankData(69) = a02
        ' Once the design is in (mkhControl1 = 2), the distance is kept at no less than bPBeam2, so
        ' the plate-width Minimum set below is never smaller than 2 * tPBeam2; while NewData2
        ' restores a design, the stored distance stands unclamped. When the clamp fires, the
        ' nested ValueChanged sets the same range with the same a02 before this call goes on.
        If mkhControl1 = 2 And a02 < bPBeam2 Then a02 = bPBeam2 : DistBeam2NumericUpDown.Value = a02
        ' The plate-width range is reset only while IPE2Beam2ToolStripButton2En is checked.
        ' Otherwise bFPlateBeam2NumericUpDown keeps whatever bounds it already had, even though
        ' a02 has moved.
        If IPE2Beam2ToolStripButton2En.Checked Then
            ' With bPBeam2 = 100, tPBeam2 = 10 and a02 = 150, Maximum = 100 + 150 + 20 = 270 and
            ' Minimum = 150 - 100 + 20 = 70. The band is 2 * bPBeam2 wide and centred on a02 + 2 *
            ' tPBeam2 = 170. Maximum is assigned first; if it falls below the old Minimum,
            ' NumericUpDown lowers Minimum to match before the next line sets it.
            bFPlateBeam2NumericUpDown.Maximum = bPBeam2 + a02 + 2 * tPBeam2
            ' A new bound can push the plate control's current Value into range. That raises its
            ' ValueChanged, which updates bFPlateBeam2, and also BankData(517) once mkhControl1 =
            ' 2.
            bFPlateBeam2NumericUpDown.Minimum = a02 - bPBeam2 + 2 * tPBeam2
        End If
    End Sub
    ''' <summary>
    ''' Beam 3 distance edits recalculate on mouse release in the same way as beam 2, with a03
    ''' stored in slot 79.
    ''' </summary>
    Private Sub DistBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DistBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Same rule as beam 2, using a03, bPBeam3 and tPBeam3. The raw value reaches BankData(79)
    ''' before the clamp, and once the design is in, the re-entered call replaces it. The plate
    ''' range again spans 2 * bPBeam3 and, once the design is in, never drops below 2 * tPBeam3.
    ''' </summary>
    Private Sub DistBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistBeam3NumericUpDown.ValueChanged
        a03 = Convert.ToSingle(DistBeam3NumericUpDown.Value)
        BankData(79) = a03
        ' With bPBeam3 = 80 and a typed a03 = 60, the clamp sets a03 = 80 and writes 80 to the
        ' control. The nested call stores 80 in BankData(79) and sets the plate range; this call
        ' then sets the same range again.
        If mkhControl1 = 2 And a03 < bPBeam3 Then a03 = bPBeam3 : DistBeam3NumericUpDown.Value = a03
        If IPE2Beam3ToolStripButton2En.Checked Then
            ' For bPBeam3 = 80, tPBeam3 = 12 and a03 = 100, Maximum = 80 + 100 + 24 = 204 and
            ' Minimum = 100 - 80 + 24 = 44.
            bFPlateBeam3NumericUpDown.Maximum = bPBeam3 + a03 + 2 * tPBeam3
            bFPlateBeam3NumericUpDown.Minimum = a03 - bPBeam3 + 2 * tPBeam3
        End If
    End Sub
    ''' <summary>
    ''' The beam 4 distance control triggers ChangedAll only here, on mouse release; a04 and slot 89
    ''' are already written by ValueChanged.
    ''' </summary>
    Private Sub DistBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DistBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Same rule for beam 4: once the design is in (mkhControl1 = 2), a04 is kept at no less than
    ''' bPBeam4, and BankData(89) briefly holds the unclamped value.
    ''' </summary>
    Private Sub DistBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistBeam4NumericUpDown.ValueChanged
        a04 = Convert.ToSingle(DistBeam4NumericUpDown.Value)
        BankData(89) = a04
        ' The test reads a04, which the line above has just set from the control, so it compares
        ' the newly entered distance rather than an older one.
        If mkhControl1 = 2 And a04 < bPBeam4 Then a04 = bPBeam4 : DistBeam4NumericUpDown.Value = a04
        If IPE2Beam4ToolStripButton2En.Checked Then
            bFPlateBeam4NumericUpDown.Maximum = bPBeam4 + a04 + 2 * tPBeam4
            ' Before the design is in, the clamp is skipped, so Minimum can be negative. For
            ' example, a04 = 20, bPBeam4 = 100 and tPBeam4 = 10 give 20 - 100 + 20 = -60.
            bFPlateBeam4NumericUpDown.Minimum = a04 - bPBeam4 + 2 * tPBeam4
        End If
    End Sub
    ''' <summary>
    ''' Plate-width edits for beam 1 recalculate on release. The value itself is already in
    ''' bFPlateBeam1 by then.
    ''' </summary>
    Private Sub bFPlateBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFPlateBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bFPlateBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFPlateBeam1NumericUpDown.ValueChanged
        bFPlateBeam1 = Convert.ToSingle(bFPlateBeam1NumericUpDown.Value)
        ' The field follows the control on every change, but slot 317 is written only once
        ' mkhControl1 = 2. Before that, bFPlateBeam1 can differ from what BankData holds.
        If mkhControl1 = 2 Then BankData(317) = bFPlateBeam1
    End Sub
    Private Sub bFPlateBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFPlateBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bFPlateBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFPlateBeam2NumericUpDown.ValueChanged
        bFPlateBeam2 = Convert.ToSingle(bFPlateBeam2NumericUpDown.Value)
        ' Slot 517 is gated in the same way. A range change driven by DistBeam2 before the design
        ' is in can therefore move bFPlateBeam2 without touching the slot.
        If mkhControl1 = 2 Then BankData(517) = bFPlateBeam2
    End Sub
    Private Sub bFPlateBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFPlateBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bFPlateBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFPlateBeam3NumericUpDown.ValueChanged
        bFPlateBeam3 = Convert.ToSingle(bFPlateBeam3NumericUpDown.Value)
        ' Beam 3 plate width goes to slot 617 under the same mkhControl1 = 2 gate, including when
        ' DistBeam3 narrows this control's range.
        If mkhControl1 = 2 Then BankData(617) = bFPlateBeam3
    End Sub
    Private Sub bFPlateBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFPlateBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bFPlateBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFPlateBeam4NumericUpDown.ValueChanged
        bFPlateBeam4 = Convert.ToSingle(bFPlateBeam4NumericUpDown.Value)
        ' Beam 4 plate width goes to slot 717, and only once mkhControl1 = 2.
        If mkhControl1 = 2 Then BankData(717) = bFPlateBeam4
    End Sub
    Private Sub tFPlateBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFPlateBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tFPlateBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFPlateBeam1NumericUpDown.ValueChanged
        tFPlateBeam1 = Convert.ToSingle(tFPlateBeam1NumericUpDown.Value)
        ' Unlike the plate width, the plate thickness reaches BankData(318) on every change,
        ' whatever mkhControl1 holds.
        BankData(318) = tFPlateBeam1
    End Sub
    Private Sub tFPlateBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFPlateBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tFPlateBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFPlateBeam2NumericUpDown.ValueChanged
        tFPlateBeam2 = Convert.ToSingle(tFPlateBeam2NumericUpDown.Value)
        ' Beam 2 plate thickness is stored in slot 518 with no gate.
        BankData(518) = tFPlateBeam2
    End Sub
    Private Sub tFPlateBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFPlateBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tFPlateBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFPlateBeam3NumericUpDown.ValueChanged
        tFPlateBeam3 = Convert.ToSingle(tFPlateBeam3NumericUpDown.Value)
        ' Beam 3 plate thickness is stored in slot 618 on every change.
        BankData(618) = tFPlateBeam3
    End Sub
    Private Sub tFPlateBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFPlateBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tFPlateBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFPlateBeam4NumericUpDown.ValueChanged
        tFPlateBeam4 = Convert.ToSingle(tFPlateBeam4NumericUpDown.Value)
        ' Beam 4 plate thickness is stored in slot 718 on every change.
        BankData(718) = tFPlateBeam4
    End Sub
    Private Sub hWPlateBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWPlateBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub hWPlateBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hWPlateBeam1NumericUpDown.ValueChanged
        hWPlateBeam1 = Convert.ToSingle(hWPlateBeam1NumericUpDown.Value)
        ' The web-plate height is gated like the plate width: slot 319 changes only once
        ' mkhControl1 = 2, while hWPlateBeam1 always follows the control.
        If mkhControl1 = 2 Then BankData(319) = hWPlateBeam1
    End Sub
    Private Sub hWPlateBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWPlateBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub hWPlateBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hWPlateBeam2NumericUpDown.ValueChanged
        hWPlateBeam2 = Convert.ToSingle(hWPlateBeam2NumericUpDown.Value)
        ' Beam 2 web-plate height goes to slot 519 only once the design is in.
        If mkhControl1 = 2 Then BankData(519) = hWPlateBeam2
    End Sub
    Private Sub hWPlateBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWPlateBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub hWPlateBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hWPlateBeam3NumericUpDown.ValueChanged
        hWPlateBeam3 = Convert.ToSingle(hWPlateBeam3NumericUpDown.Value)
        ' Beam 3 web-plate height goes to slot 619 under the same gate.
        If mkhControl1 = 2 Then BankData(619) = hWPlateBeam3
    End Sub
    Private Sub hWPlateBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWPlateBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub hWPlateBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hWPlateBeam4NumericUpDown.ValueChanged
        hWPlateBeam4 = Convert.ToSingle(hWPlateBeam4NumericUpDown.Value)
        ' Beam 4 web-plate height goes to slot 719 under the same gate.
        If mkhControl1 = 2 Then BankData(719) = hWPlateBeam4
    End Sub
    Private Sub tWPlateBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWPlateBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWPlateBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWPlateBeam1NumericUpDown.ValueChanged
        tWPlateBeam1 = Convert.ToSingle(tWPlateBeam1NumericUpDown.Value)
        ' Web-plate thickness is not gated; slot 320 is rewritten on every change.
        BankData(320) = tWPlateBeam1
    End Sub
    Private Sub tWPlateBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWPlateBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWPlateBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWPlateBeam2NumericUpDown.ValueChanged
        tWPlateBeam2 = Convert.ToSingle(tWPlateBeam2NumericUpDown.Value)
        ' Beam 2 web-plate thickness is stored in slot 520 on every change.
        BankData(520) = tWPlateBeam2
    End Sub
    Private Sub tWPlateBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWPlateBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWPlateBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWPlateBeam3NumericUpDown.ValueChanged
        tWPlateBeam3 = Convert.ToSingle(tWPlateBeam3NumericUpDown.Value)
        ' Beam 3 web-plate thickness is stored in slot 620 on every change.
        BankData(620) = tWPlateBeam3
    End Sub
    Private Sub tWPlateBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWPlateBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWPlateBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWPlateBeam4NumericUpDown.ValueChanged
        tWPlateBeam4 = Convert.ToSingle(tWPlateBeam4NumericUpDown.Value)
        ' Beam 4 web-plate thickness is stored in slot 720 on every change.
        BankData(720) = tWPlateBeam4
    End Sub
    Private Sub bFboxIBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFboxIBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bFboxIBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFboxIBeam1NumericUpDown.ValueChanged
        bFboxIBeam1 = Convert.ToSingle(bFboxIBeam1NumericUpDown.Value)
        ' The five box-I inputs for beam 1 (bFbox, tFbox, hWbox, tWbox, tWboxIm) occupy
        ' consecutive slots 321 to 325. Each is written unconditionally.
        BankData(321) = bFboxIBeam1
    End Sub
    Private Sub bFboxIBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFboxIBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bFboxIBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFboxIBeam2NumericUpDown.ValueChanged
        bFboxIBeam2 = Convert.ToSingle(bFboxIBeam2NumericUpDown.Value)
        ' Beam 2 box flange width is stored in slot 521, 200 above the beam 1 slot.
        BankData(521) = bFboxIBeam2
    End Sub
    Private Sub bFboxIBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFboxIBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bFboxIBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFboxIBeam3NumericUpDown.ValueChanged
        bFboxIBeam3 = Convert.ToSingle(bFboxIBeam3NumericUpDown.Value)
        ' Beam 3 box flange width is stored in slot 621.
        BankData(621) = bFboxIBeam3
    End Sub
    Private Sub bFboxIBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bFboxIBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bFboxIBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFboxIBeam4NumericUpDown.ValueChanged
        bFboxIBeam4 = Convert.ToSingle(bFboxIBeam4NumericUpDown.Value)
        ' Beam 4 box flange width is stored in slot 721.
        BankData(721) = bFboxIBeam4
    End Sub
    Private Sub tFboxIBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFboxIBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tFboxIBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFboxIBeam1NumericUpDown.ValueChanged
        tFboxIBeam1 = Convert.ToSingle(tFboxIBeam1NumericUpDown.Value)
        ' Box flange thickness for beam 1 is stored in slot 322, next to the flange width.
        BankData(322) = tFboxIBeam1
    End Sub
    Private Sub tFboxIBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFboxIBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tFboxIBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFboxIBeam2NumericUpDown.ValueChanged
        tFboxIBeam2 = Convert.ToSingle(tFboxIBeam2NumericUpDown.Value)
        ' Beam 2 box flange thickness is stored in slot 522.
        BankData(522) = tFboxIBeam2
    End Sub
    Private Sub tFboxIBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFboxIBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tFboxIBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFboxIBeam3NumericUpDown.ValueChanged
        tFboxIBeam3 = Convert.ToSingle(tFboxIBeam3NumericUpDown.Value)
        BankData(622) = tFboxIBeam3
    End Sub
    Private Sub tFboxIBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tFboxIBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tFboxIBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFboxIBeam4NumericUpDown.ValueChanged
        tFboxIBeam4 = Convert.ToSingle(tFboxIBeam4NumericUpDown.Value)
        BankData(722) = tFboxIBeam4
    End Sub
    Private Sub hWboxIBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWboxIBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub hWboxIBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hWboxIBeam1NumericUpDown.ValueChanged
        hWboxIBeam1 = Convert.ToSingle(hWboxIBeam1NumericUpDown.Value)
        ' Box web height for beam 1 is stored in slot 323.
        BankData(323) = hWboxIBeam1
    End Sub
    Private Sub hWboxIBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWboxIBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub hWboxIBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hWboxIBeam2NumericUpDown.ValueChanged
        hWboxIBeam2 = Convert.ToSingle(hWboxIBeam2NumericUpDown.Value)
        BankData(523) = hWboxIBeam2
    End Sub
    Private Sub hWboxIBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWboxIBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub hWboxIBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hWboxIBeam3NumericUpDown.ValueChanged
        hWboxIBeam3 = Convert.ToSingle(hWboxIBeam3NumericUpDown.Value)
        BankData(623) = hWboxIBeam3
    End Sub
    Private Sub hWboxIBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hWboxIBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub hWboxIBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hWboxIBeam4NumericUpDown.ValueChanged
        hWboxIBeam4 = Convert.ToSingle(hWboxIBeam4NumericUpDown.Value)
        BankData(723) = hWboxIBeam4
    End Sub
    Private Sub tWboxIBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxIBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxIBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWboxIBeam1NumericUpDown.ValueChanged
        tWboxIBeam1 = Convert.ToSingle(tWboxIBeam1NumericUpDown.Value)
        ' Box web thickness for beam 1 is stored in slot 324.
        BankData(324) = tWboxIBeam1
    End Sub
    Private Sub tWboxIBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxIBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxIBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWboxIBeam2NumericUpDown.ValueChanged
        tWboxIBeam2 = Convert.ToSingle(tWboxIBeam2NumericUpDown.Value)
        BankData(524) = tWboxIBeam2
    End Sub
    Private Sub tWboxIBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxIBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxIBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWboxIBeam3NumericUpDown.ValueChanged
        tWboxIBeam3 = Convert.ToSingle(tWboxIBeam3NumericUpDown.Value)
        BankData(624) = tWboxIBeam3
    End Sub
    Private Sub tWboxIBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxIBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxIBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWboxIBeam4NumericUpDown.ValueChanged
        tWboxIBeam4 = Convert.ToSingle(tWboxIBeam4NumericUpDown.Value)
        BankData(724) = tWboxIBeam4
    End Sub
    Private Sub tWboxImBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxImBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxImBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWboxImBeam1NumericUpDown.ValueChanged
        tWboxImBeam1 = Convert.ToSingle(tWboxImBeam1NumericUpDown.Value)
        ' tWboxImBeam1 is stored in slot 325, the last of the beam 1 box group.
        BankData(325) = tWboxImBeam1
    End Sub
    Private Sub tWboxImBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxImBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxImBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWboxImBeam2NumericUpDown.ValueChanged
        tWboxImBeam2 = Convert.ToSingle(tWboxImBeam2NumericUpDown.Value)
        ' Beam 2 tWboxIm is stored in slot 525; beams 3 and 4 follow at 625 and 725.
        BankData(525) = tWboxImBeam2
    End Sub
    Private Sub tWboxImBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxImBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxImBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWboxImBeam3NumericUpDown.ValueChanged
        tWboxImBeam3 = Convert.ToSingle(tWboxImBeam3NumericUpDown.Value)
        BankData(625) = tWboxImBeam3
    End Sub
    Private Sub tWboxImBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tWboxImBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub tWboxImBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tWboxImBeam4NumericUpDown.ValueChanged
        tWboxImBeam4 = Convert.ToSingle(tWboxImBeam4NumericUpDown.Value)
        BankData(725) = tWboxImBeam4
    End Sub
    Private Sub IPBBeam1ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam1ComboBox.SelectedIndexChanged
        ' The chosen index is passed to IPBBeam1 first and then stored in BankData(57), so
        ' ChangedAll runs after both. If the selection is cleared, SelectedIndex is -1, and that
        ' value is passed and stored as it is.
        IPBBeam1(IPBBeam1ComboBox.SelectedIndex)
        BankData(57) = IPBBeam1ComboBox.SelectedIndex
        ' A section pick recalculates immediately, unlike the numeric inputs, which wait for
        ' MouseUp.
        ChangedAll()
    End Sub
    Private Sub IPBBeam2ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam2ComboBox.SelectedIndexChanged
        IPBBeam2(IPBBeam2ComboBox.SelectedIndex)
        ' Each beam's section indices sit ten slots apart: IPB at 57, 67, 77 and 87, and IPE one
        ' higher at 58, 68, 78 and 88.
        BankData(67) = IPBBeam2ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    Private Sub IPBBeam3ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam3ComboBox.SelectedIndexChanged
        IPBBeam3(IPBBeam3ComboBox.SelectedIndex)
        BankData(77) = IPBBeam3ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    Private Sub IPBBeam4ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam4ComboBox.SelectedIndexChanged
        IPBBeam4(IPBBeam4ComboBox.SelectedIndex)
        BankData(87) = IPBBeam4ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    Private Sub IPEBeam1ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam1ComboBox.SelectedIndexChanged
        IPEBeam1(IPEBeam1ComboBox.SelectedIndex)
        ' The IPE index for beam 1 goes to slot 58, right after the IPB index in 57. The call
        ' order matches the IPB handler.
        BankData(58) = IPEBeam1ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    Private Sub IPEBeam2ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam2ComboBox.SelectedIndexChanged
        IPEBeam2(IPEBeam2ComboBox.SelectedIndex)
        BankData(68) = IPEBeam2ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    Private Sub IPEBeam3ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam3ComboBox.SelectedIndexChanged
        IPEBeam3(IPEBeam3ComboBox.SelectedIndex)
        BankData(78) = IPEBeam3ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    Private Sub IPEBeam4ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam4ComboBox.SelectedIndexChanged
        IPEBeam4(IPEBeam4ComboBox.SelectedIndex)
        BankData(88) = IPEBeam4ComboBox.SelectedIndex
        ChangedAll()
    End Sub
    Private Sub GapXBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GapXBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub GapXBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GapXBeam1NumericUpDown.ValueChanged
        ' The beam 1 gap goes to slot 326. Gap edits recalculate only on MouseUp.
        GapXBeam1 = Convert.ToSingle(GapXBeam1NumericUpDown.Value)
        BankData(326) = GapXBeam1
    End Sub
    Private Sub GapXBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GapXBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub GapXBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GapXBeam2NumericUpDown.ValueChanged
        GapXBeam2 = Convert.ToSingle(GapXBeam2NumericUpDown.Value)
        BankData(526) = GapXBeam2
    End Sub
    Private Sub GapXBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GapXBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub GapXBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GapXBeam3NumericUpDown.ValueChanged
        GapXBeam3 = Convert.ToSingle(GapXBeam3NumericUpDown.Value)
        BankData(626) = GapXBeam3
    End Sub
    Private Sub GapXBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GapXBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub GapXBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GapXBeam4NumericUpDown.ValueChanged
        GapXBeam4 = Convert.ToSingle(GapXBeam4NumericUpDown.Value)
        BankData(726) = GapXBeam4
    End Sub
    ''' <summary>
    ''' Through Handles, this method is wired to LevelYBeam1NumericUpDown; the LevelX in its name
    ''' has no effect on which control raises it.
    ''' </summary>
    Private Sub LevelXBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LevelYBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub LevelYBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LevelYBeam1NumericUpDown.ValueChanged
        ' The beam 1 level is stored in slot 327, the last of the 317 to 327 run for beam 1.
        LevelYBeam1 = Convert.ToSingle(LevelYBeam1NumericUpDown.Value)
        BankData(327) = LevelYBeam1
    End Sub
    ''' <summary>
    ''' This method handles LevelYBeam2NumericUpDown's MouseUp, whatever its name says.
    ''' </summary>
    Private Sub LevelXBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LevelYBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub LevelYBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LevelYBeam2NumericUpDown.ValueChanged
        LevelYBeam2 = Convert.ToSingle(LevelYBeam2NumericUpDown.Value)
        ' The beam 2 level is stored in slot 527.
        BankData(527) = LevelYBeam2
    End Sub
    Private Sub LevelXBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LevelYBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub LevelYBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LevelYBeam3NumericUpDown.ValueChanged
        LevelYBeam3 = Convert.ToSingle(LevelYBeam3NumericUpDown.Value)
        BankData(627) = LevelYBeam3
    End Sub
    Private Sub LevelXBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LevelYBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub LevelYBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LevelYBeam4NumericUpDown.ValueChanged
        LevelYBeam4 = Convert.ToSingle(LevelYBeam4NumericUpDown.Value)
        BankData(727) = LevelYBeam4
    End Sub
    ''' <summary>
    ''' A floor reset from ValueChanged is followed by this release-driven ChangedAll.
    ''' </summary>
    Private Sub b1TopBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1TopBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Once the design is in (mkhControl1 = 2), b1TopBeam1 is kept at no less than b2TopBeam1. The
    ''' b2 handler enforces the same pair from the other side, so either control can be edited
    ''' without breaking the order. While NewData2 restores a design, the stored widths stand.
    ''' </summary>
    Private Sub b1TopBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1TopBeam1NumericUpDown.ValueChanged
        b1TopBeam1 = Convert.ToSingle(b1TopBeam1NumericUpDown.Value)
        BankData(350) = b1TopBeam1

        ' For example, with b2TopBeam1 = 120, entering 100 sets the control back to 120. That
        ' write raises ValueChanged again, so b1TopBeam1 and BankData(350) first hold 100 and then
        ' end at 120. No such reset happens while NewData2 restores a design.
        If mkhControl1 = 2 And b1TopBeam1 < b2TopBeam1 Then b1TopBeam1NumericUpDown.Value = b2TopBeam1
    End Sub
    Private Sub b1TopBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1TopBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1TopBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1TopBeam2NumericUpDown.ValueChanged
        b1TopBeam2 = Convert.ToSingle(b1TopBeam2NumericUpDown.Value)
        BankData(550) = b1TopBeam2

        ' The test uses the field b2TopBeam2, which holds the last value the b2 handler stored,
        ' not a fresh read of that control. The same floor as beam 1 applies, with slot 550.
        If mkhControl1 = 2 And b1TopBeam2 < b2TopBeam2 Then b1TopBeam2NumericUpDown.Value = b2TopBeam2
    End Sub
    Private Sub b1TopBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1TopBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1TopBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1TopBeam3NumericUpDown.ValueChanged
        b1TopBeam3 = Convert.ToSingle(b1TopBeam3NumericUpDown.Value)
        BankData(650) = b1TopBeam3

        ' The beam 3 pair works the same way: b1TopBeam3 is raised to b2TopBeam3 after the design
        ' is in, and slot 650 ends on the raised value.
        If mkhControl1 = 2 And b1TopBeam3 < b2TopBeam3 Then b1TopBeam3NumericUpDown.Value = b2TopBeam3
    End Sub
    Private Sub b1TopBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1TopBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1TopBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1TopBeam4NumericUpDown.ValueChanged
        b1TopBeam4 = Convert.ToSingle(b1TopBeam4NumericUpDown.Value)
        BankData(750) = b1TopBeam4

        ' The beam 4 pair uses slot 750, with the same floor rule.
        If mkhControl1 = 2 And b1TopBeam4 < b2TopBeam4 Then b1TopBeam4NumericUpDown.Value = b2TopBeam4
    End Sub
    Private Sub b2TopBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2TopBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Through Handles, this method is bound to b2TopBeam1NumericUpDown despite its shorter name.
    ''' </summary>
    Private Sub b2Beam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2TopBeam1NumericUpDown.ValueChanged
        b2TopBeam1 = Convert.ToSingle(b2TopBeam1NumericUpDown.Value)
        BankData(351) = b2TopBeam1

        ' This caps b2 at b1, mirroring the b1 floor. With b1TopBeam1 = 150, entering 180 writes
        ' 150 back, so BankData(351) holds 180 and then 150. In the nested call, 150 > 150 is
        ' false, so it stops.
        If mkhControl1 = 2 And b2TopBeam1 > b1TopBeam1 Then b2TopBeam1NumericUpDown.Value = b1TopBeam1
    End Sub
    Private Sub b2TopBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2TopBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b2TopBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2TopBeam2NumericUpDown.ValueChanged
        b2TopBeam2 = Convert.ToSingle(b2TopBeam2NumericUpDown.Value)
        BankData(551) = b2TopBeam2

        ' For beam 2 the cap is b1TopBeam2, and slot 551 ends on the capped value.
        If mkhControl1 = 2 And b2TopBeam2 > b1TopBeam2 Then b2TopBeam2NumericUpDown.Value = b1TopBeam2
    End Sub
    Private Sub b2TopBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2TopBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b2TopBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2TopBeam3NumericUpDown.ValueChanged
        b2TopBeam3 = Convert.ToSingle(b2TopBeam3NumericUpDown.Value)
        BankData(651) = b2TopBeam3

        ' For beam 3 the cap is b1TopBeam3, and slot 651 ends on the capped value.
        If mkhControl1 = 2 And b2TopBeam3 > b1TopBeam3 Then b2TopBeam3NumericUpDown.Value = b1TopBeam3
    End Sub
    Private Sub b2TopBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2TopBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' This method is bound to b2TopBeam4NumericUpDown, whatever its name says.
    ''' </summary>
    Private Sub b2Beam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b2TopBeam4NumericUpDown.ValueChanged
        b2TopBeam4 = Convert.ToSingle(b2TopBeam4NumericUpDown.Value)
        BankData(751) = b2TopBeam4

        ' For beam 4 the cap is b1TopBeam4, and slot 751 ends on the capped value.
        If mkhControl1 = 2 And b2TopBeam4 > b1TopBeam4 Then b2TopBeam4NumericUpDown.Value = b1TopBeam4
    End Sub
    Private Sub L1TopBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L1TopBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L1TopBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L1TopBeam1NumericUpDown.ValueChanged
        L1TopBeam1 = Convert.ToSingle(L1TopBeam1NumericUpDown.Value)
        BankData(352) = L1TopBeam1
        ' The total is rebuilt from the three part fields on each change, so it is current
        ' whichever part moved; for example, 50 + 200 + 50 = 300. The total itself is not written
        ' to BankData here.
        LTopPlate1Beam1 = L1TopBeam1 + L2TopBeam1 + L3TopBeam1
    End Sub
    Private Sub L2TopBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L2TopBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L2TopBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L2TopBeam1NumericUpDown.ValueChanged
        L2TopBeam1 = Convert.ToSingle(L2TopBeam1NumericUpDown.Value)
        BankData(353) = L2TopBeam1
        ' The same sum is rebuilt from L2's side. Until the L1 and L3 handlers have run, their
        ' fields hold earlier values, so the total is only complete once all three controls have
        ' reported.
        LTopPlate1Beam1 = L1TopBeam1 + L2TopBeam1 + L3TopBeam1
    End Sub
    Private Sub L3TopBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L3TopBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L3TopBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L3TopBeam1NumericUpDown.ValueChanged
        L3TopBeam1 = Convert.ToSingle(L3TopBeam1NumericUpDown.Value)
        BankData(354) = L3TopBeam1
        ' The L3 handler also rebuilds the sum, so any one of the three handlers leaves
        ' LTopPlate1Beam1 consistent with the latest parts.
        LTopPlate1Beam1 = L1TopBeam1 + L2TopBeam1 + L3TopBeam1
    End Sub
    Private Sub t1TopBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1TopBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub t1TopBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1TopBeam1NumericUpDown.ValueChanged
        t1TopBeam1 = Convert.ToSingle(t1TopBeam1NumericUpDown.Value)
        ' t1TopBeam1 takes slot 355, closing the beam 1 top-plate group at 350 to 355.
        BankData(355) = t1TopBeam1
    End Sub
    Private Sub L1TopBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L1TopBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L1TopBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L1TopBeam2NumericUpDown.ValueChanged
        L1TopBeam2 = Convert.ToSingle(L1TopBeam2NumericUpDown.Value)
        BankData(552) = L1TopBeam2
        ' Beam 2 top-plate parts use slots 552 to 554, and each change rebuilds LTopPlate1Beam2 as
        ' their sum.
        LTopPlate1Beam2 = L1TopBeam2 + L2TopBeam2 + L3TopBeam2
    End Sub
    Private Sub L2TopBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L2TopBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L2TopBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L2TopBeam2NumericUpDown.ValueChanged
        L2TopBeam2 = Convert.ToSingle(L2TopBeam2NumericUpDown.Value)
        BankData(553) = L2TopBeam2
        ' L2TopBeam2 goes to slot 553, and the beam 2 total is rebuilt from all three parts.
        LTopPlate1Beam2 = L1TopBeam2 + L2TopBeam2 + L3TopBeam2
    End Sub
    Private Sub L3TopBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L3TopBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L3TopBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L3TopBeam2NumericUpDown.ValueChanged
        L3TopBeam2 = Convert.ToSingle(L3TopBeam2NumericUpDown.Value)
        BankData(554) = L3TopBeam2
        ' L3TopBeam2 goes to slot 554, and the beam 2 total is rebuilt again.
        LTopPlate1Beam2 = L1TopBeam2 + L2TopBeam2 + L3TopBeam2
    End Sub
    Private Sub t1TopBeam2NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1TopBeam2NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub t1TopBeam2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1TopBeam2NumericUpDown.ValueChanged
        t1TopBeam2 = Convert.ToSingle(t1TopBeam2NumericUpDown.Value)
        ' Beam 2 top-plate thickness is stored in slot 555 on every change.
        BankData(555) = t1TopBeam2
    End Sub
    Private Sub L1TopBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L1TopBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L1TopBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L1TopBeam3NumericUpDown.ValueChanged
        L1TopBeam3 = Convert.ToSingle(L1TopBeam3NumericUpDown.Value)
        BankData(652) = L1TopBeam3
        ' Beam 3 parts use slots 652 to 654, and each handler rebuilds LTopPlate1Beam3 from the
        ' three fields.
        LTopPlate1Beam3 = L1TopBeam3 + L2TopBeam3 + L3TopBeam3
    End Sub
    Private Sub L2TopBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L2TopBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L2TopBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L2TopBeam3NumericUpDown.ValueChanged
        L2TopBeam3 = Convert.ToSingle(L2TopBeam3NumericUpDown.Value)
        BankData(653) = L2TopBeam3
        ' L2TopBeam3 goes to slot 653; the beam 3 total uses the current L1 and L3 fields.
        LTopPlate1Beam3 = L1TopBeam3 + L2TopBeam3 + L3TopBeam3
    End Sub
    Private Sub L3TopBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L3TopBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L3TopBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L3TopBeam3NumericUpDown.ValueChanged
        L3TopBeam3 = Convert.ToSingle(L3TopBeam3NumericUpDown.Value)
        BankData(654) = L3TopBeam3
        ' L3TopBeam3 goes to slot 654; the beam 3 total is rebuilt.
        LTopPlate1Beam3 = L1TopBeam3 + L2TopBeam3 + L3TopBeam3
    End Sub
    Private Sub t1TopBeam3NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1TopBeam3NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub t1TopBeam3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1TopBeam3NumericUpDown.ValueChanged
        t1TopBeam3 = Convert.ToSingle(t1TopBeam3NumericUpDown.Value)
        ' Beam 3 top-plate thickness is stored in slot 655.
        BankData(655) = t1TopBeam3
    End Sub
    Private Sub L1TopBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L1TopBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L1TopBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L1TopBeam4NumericUpDown.ValueChanged
        L1TopBeam4 = Convert.ToSingle(L1TopBeam4NumericUpDown.Value)
        BankData(752) = L1TopBeam4
        ' Beam 4 parts use slots 752 to 754, and LTopPlate1Beam4 is rebuilt on each part change.
        LTopPlate1Beam4 = L1TopBeam4 + L2TopBeam4 + L3TopBeam4
    End Sub
    Private Sub L2TopBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L2TopBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L2TopBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L2TopBeam4NumericUpDown.ValueChanged
        L2TopBeam4 = Convert.ToSingle(L2TopBeam4NumericUpDown.Value)
        BankData(753) = L2TopBeam4
        ' L2TopBeam4 goes to slot 753; the beam 4 total uses the current L1 and L3 fields.
        LTopPlate1Beam4 = L1TopBeam4 + L2TopBeam4 + L3TopBeam4
    End Sub
    Private Sub L3TopBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L3TopBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub L3TopBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L3TopBeam4NumericUpDown.ValueChanged
        L3TopBeam4 = Convert.ToSingle(L3TopBeam4NumericUpDown.Value)
        BankData(754) = L3TopBeam4
        ' L3TopBeam4 goes to slot 754; the beam 4 total is rebuilt.
        LTopPlate1Beam4 = L1TopBeam4 + L2TopBeam4 + L3TopBeam4
    End Sub
    Private Sub t1TopBeam4NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1TopBeam4NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub t1TopBeam4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1TopBeam4NumericUpDown.ValueChanged
        t1TopBeam4 = Convert.ToSingle(t1TopBeam4NumericUpDown.Value)
        ' Beam 4 top-plate thickness is stored in slot 755, closing the 750 to 755 group.
        BankData(755) = t1TopBeam4
    End Sub
End Class
