' Keeps a beam-connection form's dimension inputs, Beam1 profile-type choice and rolled-section
' data in step with the shared BankData array. Each ValueChanged handler copies a control's value
' into a form field and usually into a fixed BankData slot. Some handlers also lower another
' control's Maximum, so limits cascade from width to inner width to height. The three Beam1 type
' toolbars (En, Fa, 2En) all route to one Beam1Type routine per profile, which sets the panels,
' the check marks and a one-hot flag in BankData(309) to BankData(313). For rolled profiles it
' then calls IPBBeam1 or IPEBeam1, which read the section fields straight after IPBData or
' IPEData, so that call must come first.
Imports SteelConnections2012.ModuleConnections


Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

''' <summary>
''' Decimal Value is converted to Single for the field. The BankData write is gated on mkhControl1,
''' but the limit on the h1 control below is updated on every change, whatever the mode.
''' </summary>
Private Sub b1SCBottomBeam4LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1SCBottomBeam4LeftNumericUpDown.ValueChanged

        b1SCBottomBeam4Left = Convert.ToSingle(b1SCBottomBeam4LeftNumericUpDown.Value)
        If mkhControl1 = 2 Then BankData(192) = b1SCBottomBeam4Left
        ' Lowering this Maximum clamps the h1 value when it is larger, which raises h1's
        ' ValueChanged and, once the design is in (mkhControl1 = 2), also rewrites BankData(193).
        ' This keeps h1 no greater than b1.
        h1SCBottomBeam4LeftNumericUpDown.Maximum = b1SCBottomBeam4Left
    End Sub

    ''' <summary>
    ''' MouseUp runs ChangedAll on every mouse release over the control, whether or not the value
    ''' moved. Typed edits and values set from code reach only ValueChanged, and no ValueChanged
    ''' handler here calls ChangedAll.
    ''' </summary>
    Private Sub h1SCBottomBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBottomBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCBottomBeam4LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1SCBottomBeam4LeftNumericUpDown.ValueChanged

        h1SCBottomBeam4Left = Convert.ToSingle(h1SCBottomBeam4LeftNumericUpDown.Value)
        If mkhControl1 = 2 Then BankData(193) = h1SCBottomBeam4Left

    End Sub
    Private Sub bSCBottomBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBottomBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' Unlike the b1 and h1 handlers, this one stores its value in BankData(194) whatever
    ''' mkhControl1 holds.
    ''' </summary>
    Private Sub bSCBottomBeam4RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bSCBottomBeam4RightNumericUpDown.ValueChanged

        bSCBottomBeam4Right = Convert.ToSingle(bSCBottomBeam4RightNumericUpDown.Value)
        BankData(194) = bSCBottomBeam4Right
        ' Lowering b1's Maximum below its value clamps b1, and b1's handler then lowers h1's
        ' Maximum, so one edit can cascade. With b1 = 180 and h1 = 170, setting b to 150 makes b1
        ' 150, then h1 150.
        b1SCBottomBeam4RightNumericUpDown.Maximum = bSCBottomBeam4Right

    End Sub

    Private Sub t1SCBottomBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCBottomBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub t1SCBottomBeam4RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1SCBottomBeam4RightNumericUpDown.ValueChanged

        t1SCBottomBeam4Right = Convert.ToSingle(t1SCBottomBeam4RightNumericUpDown.Value)
        ' BankData(199) is written unconditionally, like the b value of this beam.
        BankData(199) = t1SCBottomBeam4Right

    End Sub
    Private Sub b1SCBottomBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBottomBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1SCBottomBeam4RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1SCBottomBeam4RightNumericUpDown.ValueChanged

        b1SCBottomBeam4Right = Convert.ToSingle(b1SCBottomBeam4RightNumericUpDown.Value)
        If mkhControl1 = 2 Then BankData(196) = b1SCBottomBeam4Right
        h1SCBottomBeam4RightNumericUpDown.Maximum = b1SCBottomBeam4Right

    End Sub

    Private Sub h1SCBottomBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBottomBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCBottomBeam4RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1SCBottomBeam4RightNumericUpDown.ValueChanged

        h1SCBottomBeam4Right = Convert.ToSingle(h1SCBottomBeam4RightNumericUpDown.Value)
        If mkhControl1 = 2 Then BankData(197) = h1SCBottomBeam4Right

    End Sub
    Private Sub bSCBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bSCBeam4LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bSCBeam4LeftNumericUpDown.ValueChanged
        ' The Decimal Value is assigned without Convert.ToSingle, so the field's declared type
        ' decides any conversion.
        bSCBeam4Left = bSCBeam4LeftNumericUpDown.Value
        BankData(207) = bSCBeam4Left
        ' Same cascade as the bottom beam: b caps b1 and b1 caps h1, so narrowing b can also
        ' shrink h1.
        b1SCBeam4LeftNumericUpDown.Maximum = bSCBeam4Left

    End Sub
    Private Sub bSCBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bSCBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub bSCBeam4RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bSCBeam4RightNumericUpDown.ValueChanged

        bSCBeam4Right = bSCBeam4RightNumericUpDown.Value
        BankData(208) = bSCBeam4Right
        b1SCBeam4RightNumericUpDown.Maximum = bSCBeam4Right

    End Sub

    Private Sub t1SCBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t1SCBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub t1SCBeam4LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1SCBeam4LeftNumericUpDown.ValueChanged

        t1SCBeam4Left = t1SCBeam4LeftNumericUpDown.Value
        ' Writing the left thickness into the right control raises that control's ValueChanged, so
        ' t1SCBeam4Right follows the left value. The value must lie within the right control's
        ' Minimum and Maximum.
        t1SCBeam4RightNumericUpDown.Value = t1SCBeam4LeftNumericUpDown.Value
        ' This runs after the mirror step. Only the left thickness is stored, because the right
        ' handler writes no BankData slot.
        BankData(206) = t1SCBeam4Left

    End Sub
    ''' <summary>
    ''' Stores only the field. A direct edit of the right thickness lasts until the left control
    ''' next changes and overwrites it.
    ''' </summary>
    Private Sub t1SCBeam4RightNumericUpDown_ValueChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles t1SCBeam4RightNumericUpDown.ValueChanged

        t1SCBeam4Right = t1SCBeam4RightNumericUpDown.Value

    End Sub

    Private Sub b1SCBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1SCBeam4LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1SCBeam4LeftNumericUpDown.ValueChanged
        b1SCBeam4Left = b1SCBeam4LeftNumericUpDown.Value
        ' Slots 240 to 243 hold the inner width and height of both sides, and only when
        ' mkhControl1 is 2.
        If mkhControl1 = 2 Then BankData(240) = b1SCBeam4Left
        h1SCBeam4LeftNumericUpDown.Maximum = b1SCBeam4Left

    End Sub
    Private Sub b1SCBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1SCBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub b1SCBeam4RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1SCBeam4RightNumericUpDown.ValueChanged

        b1SCBeam4Right = b1SCBeam4RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(241) = b1SCBeam4Right
        h1SCBeam4RightNumericUpDown.Maximum = b1SCBeam4Right

    End Sub

    Private Sub h1SCBeam4LeftNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBeam4LeftNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCBeam4LeftNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1SCBeam4LeftNumericUpDown.ValueChanged

        h1SCBeam4Left = h1SCBeam4LeftNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(242) = h1SCBeam4Left

    End Sub

    Private Sub h1SCBeam4RightNumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1SCBeam4RightNumericUpDown.MouseUp
        ChangedAll()
    End Sub
    Private Sub h1SCBeam4RightNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h1SCBeam4RightNumericUpDown.ValueChanged

        h1SCBeam4Right = h1SCBeam4RightNumericUpDown.Value
        If mkhControl1 = 2 Then BankData(243) = h1SCBeam4Right

    End Sub

   ''' <summary>
   ''' IPBindex has no declared type, so it arrives as Object and goes to IPBData unchanged.
   ''' </summary>
   Sub IPBBeam1(ByVal IPBindex)
        IPBData(IPBindex)
        hPBeam1 = hIPB
        bPBeam1 = bIPB
        sPBeam1 = sIPB
        tPBeam1 = tIPB
        rPBeam1 = rIPB
        ' ChangedAll runs before BankData(57) receives the index, so during that call the slot
        ' still holds the previous index.
        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(57) = IPBindex
        End If
        ' The web plate may not exceed the clear depth between the fillets, h − 2(t + r). With h =
        ' 200, t = 15 and r = 18 the Maximum is 200 − 66 = 134.
        hWPlateBeam1NumericUpDown.Maximum = hIPB - 2 * (tIPB + rIPB)
        bFPlateBeam1NumericUpDown.Maximum = bIPB + 2 * tIPB
        ' The flange plate width is allowed from 2t up to b + 2t. With b = 200 and t = 15 that is
        ' 30 to 230.
        bFPlateBeam1NumericUpDown.Minimum = 2 * tIPB
    End Sub
    ''' <summary>
    ''' This matches IPBBeam1, but the flange plate limits depend on which single or double IPE
    ''' button is checked on the 2En toolbar. If neither is checked, only the web limit changes.
    ''' </summary>
    Sub IPEBeam1(ByVal IPEindex)
        IPEData(IPEindex)
        hPBeam1 = hIPE
        bPBeam1 = bIPE
        sPBeam1 = sIPE
        tPBeam1 = tIPE
        rPBeam1 = rIPE
        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(58) = IPEindex
        End If
        hWPlateBeam1NumericUpDown.Maximum = hPBeam1 - 2 * (tPBeam1 + rPBeam1)
        If IPEBeam1ToolStripButton2En.Checked = True Then
            bFPlateBeam1NumericUpDown.Maximum = bPBeam1 + 2 * tPBeam1
            bFPlateBeam1NumericUpDown.Minimum = 2 * tPBeam1
        End If
        ' For two IPE sections at spacing a01, the range runs from a01 − b + 2t to a01 + b + 2t.
        ' Maximum is set before Minimum, and the Minimum stays below the Maximum whenever b is
        ' positive.
        If IPE2Beam1ToolStripButton2En.Checked = True Then
            bFPlateBeam1NumericUpDown.Maximum = bPBeam1 + a01 + 2 * tPBeam1
            bFPlateBeam1NumericUpDown.Minimum = a01 - bPBeam1 + 2 * tPBeam1
        End If
    End Sub
    ''' <summary>
    ''' Beam2 to Beam4 repeat the Beam1 pattern with their own fields. They store indices in
    ''' BankData 67/68, 77/78 and 87/88 and use the spacings a02, a03 and a04.
    ''' </summary>
    Sub IPBBeam2(ByVal IPBindex)
        IPBData(IPBindex)
        hPBeam2 = hIPB
        bPBeam2 = bIPB
        sPBeam2 = sIPB
        tPBeam2 = tIPB
        rPBeam2 = rIPB
        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(67) = IPBindex
        End If
        hWPlateBeam2NumericUpDown.Maximum = hIPB - 2 * (tIPB + rIPB)
        bFPlateBeam2NumericUpDown.Maximum = bIPB + 2 * tIPB
        bFPlateBeam2NumericUpDown.Minimum = 2 * tIPB
    End Sub
    Sub IPEBeam2(ByVal IPEindex)
        IPEData(IPEindex)
        hPBeam2 = hIPE
        bPBeam2 = bIPE
        sPBeam2 = sIPE
        tPBeam2 = tIPE
        rPBeam2 = rIPE
        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(68) = IPEindex
        End If
        hWPlateBeam2NumericUpDown.Maximum = hPBeam2 - 2 * (tPBeam2 + rPBeam2)
        If IPEBeam2ToolStripButton2En.Checked = True Then
            bFPlateBeam2NumericUpDown.Maximum = bPBeam2 + 2 * tPBeam2
            bFPlateBeam2NumericUpDown.Minimum = 2 * tPBeam2
        End If
        ' This uses a02, so the Beam2 double-IPE limits follow whatever that spacing field held
        ' when the routine ran.
        If IPE2Beam2ToolStripButton2En.Checked = True Then
            bFPlateBeam2NumericUpDown.Maximum = bPBeam2 + a02 + 2 * tPBeam2
            bFPlateBeam2NumericUpDown.Minimum = a02 - bPBeam2 + 2 * tPBeam2
        End If
    End Sub
    Sub IPBBeam3(ByVal IPBindex)
        IPBData(IPBindex)
        hPBeam3 = hIPB
        bPBeam3 = bIPB
        sPBeam3 = sIPB
        tPBeam3 = tIPB
        rPBeam3 = rIPB
        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(77) = IPBindex
        End If
        hWPlateBeam3NumericUpDown.Maximum = hIPB - 2 * (tIPB + rIPB)
        bFPlateBeam3NumericUpDown.Maximum = bIPB + 2 * tIPB
        bFPlateBeam3NumericUpDown.Minimum = 2 * tIPB
    End Sub
    Sub IPEBeam3(ByVal IPEindex)
        IPEData(IPEindex)
        hPBeam3 = hIPE
        bPBeam3 = bIPE
        sPBeam3 = sIPE
        tPBeam3 = tIPE
        rPBeam3 = rIPE
        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(78) = IPEindex
        End If
        hWPlateBeam3NumericUpDown.Maximum = hPBeam3 - 2 * (tPBeam3 + rPBeam3)
        If IPEBeam3ToolStripButton2En.Checked = True Then
            bFPlateBeam3NumericUpDown.Maximum = bPBeam3 + 2 * tPBeam3
            bFPlateBeam3NumericUpDown.Minimum = 2 * tPBeam3
        End If
        ' As for the other beams, the checked 2En button picks which flange limit pair applies to
        ' Beam3.
        If IPE2Beam3ToolStripButton2En.Checked = True Then
            bFPlateBeam3NumericUpDown.Maximum = bPBeam3 + a03 + 2 * tPBeam3
            bFPlateBeam3NumericUpDown.Minimum = a03 - bPBeam3 + 2 * tPBeam3
        End If
    End Sub
    Sub IPBBeam4(ByVal IPBindex)
        IPBData(IPBindex)
        hPBeam4 = hIPB
        bPBeam4 = bIPB
        sPBeam4 = sIPB
        tPBeam4 = tIPB
        rPBeam4 = rIPB
        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(87) = IPBindex
        End If
        hWPlateBeam4NumericUpDown.Maximum = hIPB - 2 * (tIPB + rIPB)
        bFPlateBeam4NumericUpDown.Maximum = bIPB + 2 * tIPB
        bFPlateBeam4NumericUpDown.Minimum = 2 * tIPB
    End Sub
    Sub IPEBeam4(ByVal IPEindex)
        IPEData(IPEindex)
        hPBeam4 = hIPE
        bPBeam4 = bIPE
        sPBeam4 = sIPE
        tPBeam4 = tIPE
        rPBeam4 = rIPE
        If mkhControl2 = 2 Then
            ChangedAll()
            BankData(88) = IPEindex
        End If
        hWPlateBeam4NumericUpDown.Maximum = hPBeam4 - 2 * (tPBeam4 + rPBeam4)
        If IPEBeam4ToolStripButton2En.Checked = True Then
            bFPlateBeam4NumericUpDown.Maximum = bPBeam4 + 2 * tPBeam4
            bFPlateBeam4NumericUpDown.Minimum = 2 * tPBeam4
        End If
        ' Beam4's double-IPE limits depend on a04 alongside the section's b and t.
        If IPE2Beam4ToolStripButton2En.Checked = True Then
            bFPlateBeam4NumericUpDown.Maximum = bPBeam4 + a04 + 2 * tPBeam4
            bFPlateBeam4NumericUpDown.Minimum = a04 - bPBeam4 + 2 * tPBeam4
        End If
    End Sub
    ''' <summary>
    ''' The English, Farsi and second English toolbar buttons all call the same routine, so the
    ''' three toolbars show the same type.
    ''' </summary>
    Private Sub IPBBeamRightToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPBBeam1ToolStripButtonEn.Click
        Beam1TypeIPB()
    End Sub

    Private Sub IPBBeamRightToolStripButtonfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPBBeam1ToolStripButtonFa.Click
        Beam1TypeIPB()
    End Sub
    Private Sub IPBBeamRightToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPBBeam1ToolStripButton2En.Click
        Beam1TypeIPB()
    End Sub

    ''' <summary>
    ''' Each Beam1Type routine shows its own image on both split buttons and checks exactly one of
    ''' five buttons on each of the three toolbars.
    ''' </summary>
    Sub Beam1TypeIPB()
        RightBeam1ToolStripSplitButtonEn.Image = IPBBeam1ToolStripButtonEn.Image
        RightBeam1ToolStripSplitButtonFa.Image = IPBBeam1ToolStripButtonFa.Image
        GroupBox300.Visible = True
        GroupBox301.Visible = False
        IPBBeam1ComboBox.Visible = True
        IPEBeam1ComboBox.Visible = False

        IPBBeam1ComboBox.Enabled = True
        IPEBeam1ComboBox.Enabled = False
        ' The spacing and axis controls stay disabled for single profiles and are enabled only in
        ' Beam1Type2IPE.
        DistBeam1NumericUpDown.Enabled = False
        AxisToAxisBeam.Enabled = False
        SectinNumberBeam.Enabled = True

        IPBBeam1ToolStripButtonEn.Checked = True
        IPEBeam1ToolStripButtonEn.Checked = False
        IPE2Beam1ToolStripButtonEn.Checked = False
        BoxBeam1ToolStripButtonEn.Checked = False
        IBeam1ToolStripButtonEn.Checked = False

        IPBBeam1ToolStripButtonFa.Checked = True
        IPEBeam1ToolStripButtonFa.Checked = False
        IPE2Beam1ToolStripButtonFa.Checked = False
        BoxBeam1ToolStripButtonFa.Checked = False
        IBeam1ToolStripButtonFa.Checked = False

        IPBBeam1ToolStripButton2En.Checked = True
        IPEBeam1ToolStripButton2En.Checked = False
        IPE2Beam1ToolStripButton2En.Checked = False
        BoxBeam1ToolStripButton2En.Checked = False
        IBeam1ToolStripButton2En.Checked = False

        ' The five slots form a one-hot record of the Beam1 type: 309 IPB, 310 IPE, 311 double
        ' IPE, 312 box, 313 I.
        BankData(309) = 1
        BankData(310) = 0
        BankData(311) = 0
        BankData(312) = 0
        BankData(313) = 0
        IPBBeam1(IPBBeam1ComboBox.SelectedIndex)
        ' IPBBeam1 may already have called ChangedAll when mkhControl2 is 2, so ChangedAll can run
        ' twice per type change.
        ChangedAll()
    End Sub
    Private Sub IPEBeamRightToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPEBeam1ToolStripButtonEn.Click
        Beam1TypeIPE()
    End Sub
    Private Sub IPEBeamRightToolStripButtonfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPEBeam1ToolStripButtonFa.Click
        Beam1TypeIPE()
    End Sub
    Private Sub IPEBeamRightToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPEBeam1ToolStripButton2En.Click
        Beam1TypeIPE()
    End Sub
    Sub Beam1TypeIPE()
        RightBeam1ToolStripSplitButtonEn.Image = IPEBeam1ToolStripButtonEn.Image
        RightBeam1ToolStripSplitButtonFa.Image = IPEBeam1ToolStripButtonFa.Image
        GroupBox300.Visible = True
        GroupBox301.Visible = False
        IPBBeam1ComboBox.Visible = False
        IPEBeam1ComboBox.Visible = True

        IPBBeam1ComboBox.Enabled = False
        IPEBeam1ComboBox.Enabled = True
        DistBeam1NumericUpDown.Enabled = False
        AxisToAxisBeam.Enabled = False
        SectinNumberBeam.Enabled = True

        IPBBeam1ToolStripButtonEn.Checked = False
        IPEBeam1ToolStripButtonEn.Checked = True
        IPE2Beam1ToolStripButtonEn.Checked = False
        BoxBeam1ToolStripButtonEn.Checked = False
        IBeam1ToolStripButtonEn.Checked = False

        IPBBeam1ToolStripButtonFa.Checked = False
        IPEBeam1ToolStripButtonFa.Checked = True
        IPE2Beam1ToolStripButtonFa.Checked = False
        BoxBeam1ToolStripButtonFa.Checked = False
        IBeam1ToolStripButtonFa.Checked = False

        IPBBeam1ToolStripButton2En.Checked = False
        IPEBeam1ToolStripButton2En.Checked = True
        IPE2Beam1ToolStripButton2En.Checked = False
        BoxBeam1ToolStripButton2En.Checked = False
        IBeam1ToolStripButton2En.Checked = False

        BankData(309) = 0
        BankData(310) = 1
        BankData(311) = 0
        BankData(312) = 0
        BankData(313) = 0
        ' IPEBeam1 reads the check states on the 2En toolbar to pick its flange limits, so the
        ' check marks must be set before this call.
        IPEBeam1(IPEBeam1ComboBox.SelectedIndex)
        ChangedAll()
    End Sub
    Private Sub IPE2BeamRightToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPE2Beam1ToolStripButtonEn.Click
        Beam1Type2IPE()
    End Sub
    Private Sub IPE2BeamRightToolStripButtonfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPE2Beam1ToolStripButtonFa.Click
        Beam1Type2IPE()
    End Sub
    Private Sub IPE2BeamRightToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPE2Beam1ToolStripButton2En.Click
        Beam1Type2IPE()
    End Sub
    Sub Beam1Type2IPE()
        RightBeam1ToolStripSplitButtonEn.Image = IPE2Beam1ToolStripButtonEn.Image
        RightBeam1ToolStripSplitButtonFa.Image = IPE2Beam1ToolStripButtonFa.Image
        GroupBox300.Visible = True
        GroupBox301.Visible = False
        IPBBeam1ComboBox.Visible = False
        IPEBeam1ComboBox.Visible = True

        IPBBeam1ComboBox.Enabled = False
        IPEBeam1ComboBox.Enabled = True
        ' Only the double-IPE type enables the spacing control, whose handler feeds a01 into the
        ' flange plate limits.
        DistBeam1NumericUpDown.Enabled = True
        AxisToAxisBeam.Enabled = True
        SectinNumberBeam.Enabled = True

        IPBBeam1ToolStripButtonEn.Checked = False
        IPEBeam1ToolStripButtonEn.Checked = False
        IPE2Beam1ToolStripButtonEn.Checked = True
        BoxBeam1ToolStripButtonEn.Checked = False
        IBeam1ToolStripButtonEn.Checked = False

        IPBBeam1ToolStripButtonFa.Checked = False
        IPEBeam1ToolStripButtonFa.Checked = False
        IPE2Beam1ToolStripButtonFa.Checked = True
        BoxBeam1ToolStripButtonFa.Checked = False
        IBeam1ToolStripButtonFa.Checked = False

        IPBBeam1ToolStripButton2En.Checked = False
        IPEBeam1ToolStripButton2En.Checked = False
        IPE2Beam1ToolStripButton2En.Checked = True
        BoxBeam1ToolStripButton2En.Checked = False
        IBeam1ToolStripButton2En.Checked = False

        BankData(309) = 0
        BankData(310) = 0
        BankData(311) = 1
        BankData(312) = 0
        BankData(313) = 0
        ' This is the same IPE lookup as the single type, but the IPE2 button is now checked, so
        ' IPEBeam1 applies the spacing-based flange limits.
        IPEBeam1(IPEBeam1ComboBox.SelectedIndex)
        ChangedAll()
    End Sub
    Private Sub BoxBeamRightToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxBeam1ToolStripButtonEn.Click
        Beam1TypeBox()
    End Sub
    Private Sub BoxBeamRightToolStripButtonfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxBeam1ToolStripButtonFa.Click
        Beam1TypeBox()
    End Sub
    Private Sub BoxBeamRightToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxBeam1ToolStripButton2En.Click
        Beam1TypeBox()
    End Sub
    Sub Beam1TypeBox()
        RightBeam1ToolStripSplitButtonEn.Image = BoxBeam1ToolStripButtonEn.Image
        RightBeam1ToolStripSplitButtonFa.Image = BoxBeam1ToolStripButtonFa.Image
        GroupBox300.Visible = False
        GroupBox301.Location = New System.Drawing.Point(3, 33)
        GroupBox301.Visible = True
        tWboxIBeam1NumericUpDown.Enabled = True
        Label4.Enabled = True


        IPBBeam1ToolStripButtonEn.Checked = False
        IPEBeam1ToolStripButtonEn.Checked = False
        IPE2Beam1ToolStripButtonEn.Checked = False
        BoxBeam1ToolStripButtonEn.Checked = True
        IBeam1ToolStripButtonEn.Checked = False

        IPBBeam1ToolStripButtonFa.Checked = False
        IPEBeam1ToolStripButtonFa.Checked = False
        IPE2Beam1ToolStripButtonFa.Checked = False
        BoxBeam1ToolStripButtonFa.Checked = True
        IBeam1ToolStripButtonFa.Checked = False

        IPBBeam1ToolStripButton2En.Checked = False
        IPEBeam1ToolStripButton2En.Checked = False
        IPE2Beam1ToolStripButton2En.Checked = False
        BoxBeam1ToolStripButton2En.Checked = True
        IBeam1ToolStripButton2En.Checked = False

        BankData(309) = 0
        BankData(310) = 0
        BankData(311) = 0
        BankData(312) = 1
        BankData(313) = 0
        ChangedAll()
    End Sub
    Private Sub IBeamRightToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IBeam1ToolStripButtonEn.Click
        Beam1TypeI()
    End Sub
    Private Sub IBeamRightToolStripButtonfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IBeam1ToolStripButtonFa.Click
        Beam1TypeI()
    End Sub
    Private Sub IBeamRightToolStripButton2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IBeam1ToolStripButton2En.Click
        Beam1TypeI()
    End Sub

    Sub Beam1TypeI()
        RightBeam1ToolStripSplitButtonEn.Image = IBeam1ToolStripButtonEn.Image
        RightBeam1ToolStripSplitButtonFa.Image = IBeam1ToolStripButtonFa.Image
        GroupBox300.Visible = False
        GroupBox301.Location = New System.Drawing.Point(3, 33)
        GroupBox301.Visible = True
        tWboxIBeam1NumericUpDown.Enabled = False
        Label4.Enabled = False


        IPBBeam1ToolStripButtonEn.Checked = False
        IPEBeam1ToolStripButtonEn.Checked = False
        IPE2Beam1ToolStripButtonEn.Checked = False
        BoxBeam1ToolStripButtonEn.Checked = False
        IBeam1ToolStripButtonEn.Checked = True

        IPBBeam1ToolStripButtonFa.Checked = False
        IPEBeam1ToolStripButtonFa.Checked = False
        IPE2Beam1ToolStripButtonFa.Checked = False
        BoxBeam1ToolStripButtonFa.Checked = False
        IBeam1ToolStripButtonFa.Checked = True

        IPBBeam1ToolStripButton2En.Checked = False
        IPEBeam1ToolStripButton2En.Checked = False
        IPE2Beam1ToolStripButton2En.Checked = False
        BoxBeam1ToolStripButton2En.Checked = False
        IBeam1ToolStripButton2En.Checked = True

        BankData(309) = 0
        BankData(310) = 0
        BankData(311) = 0
        BankData(312) = 0
        BankData(313) = 1
        ChangedAll()

    End Sub
    Private Sub DistBeam1NumericUpDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DistBeam1NumericUpDown.MouseUp
        ChangedAll()
    End Sub
    ''' <summary>
    ''' This handler runs for every spacing change, including values set from code, but only MouseUp
    ''' calls ChangedAll.
    ''' </summary>
    Private Sub DistBeam1NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistBeam1NumericUpDown.ValueChanged

        a01 = Convert.ToSingle(DistBeam1NumericUpDown.Value)
        BankData(59) = a01
        ' Once the design is in (mkhControl1 = 2), clamping the spacing up to the flange width
        ' keeps the double-IPE minimum below (a01 - bPBeam1 + 2 * tPBeam1) at 2 * tPBeam1 or more;
        ' while NewData2 restores a design, the stored spacing stands unclamped. BankData(59) above
        ' gets the raw value, but writing the clamped value back into the control raises this
        ' handler again, which then stores bPBeam1. bPBeam1 must lie within the control's Minimum
        ' and Maximum, or setting Value throws.
        If mkhControl1 = 2 And a01 < bPBeam1 Then
            a01 = bPBeam1
            DistBeam1NumericUpDown.Value = a01
        End If
        ' For single profiles the spacing is stored but leaves the limits alone. With a01 = 120,
        ' bPBeam1 = 100 and tPBeam1 = 8, the range becomes 36 to 236.
        If IPE2Beam1ToolStripButton2En.Checked = True Then
            bFPlateBeam1NumericUpDown.Maximum = bPBeam1 + a01 + 2 * tPBeam1
            bFPlateBeam1NumericUpDown.Minimum = a01 - bPBeam1 + 2 * tPBeam1
        End If


    End Sub

End Class
