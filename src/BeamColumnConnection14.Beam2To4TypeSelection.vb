' Handles the choice of cross-section type for beams 2, 3 and 4 of the connection form, where each
' beam offers five types (IPB, IPE, 2IPE, Box and I) from three parallel toolstrip button sets.
' Every click handler forwards to one public per-type routine for its beam. That routine swaps the
' split button image, shows the matching group box and inputs, and syncs the checked state of all
' fifteen buttons for that beam. It then records the choice as five one-hot BankData slots:
' 509–513 for beam 2, 609–613 for beam 3 and 709–713 for beam 4. The IPB, IPE and 2IPE routines
' pass the current combo box index to a beam-specific section routine, and every type routine ends
' with ChangedAll, after BankData is written.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public routine for the IPB type on beam 2, so it can be invoked without a button click; the
    ''' other four beam 2 routines mirror its layout step for step.
    ''' </summary>
    Public Sub Beam2TypeIPB()
        ' The split button face copies the chosen button's image on both the En and Fa strips, so
        ' the collapsed drop-down shows the current type.
        LeftBeam2ToolStripSplitButtonEn.Image = IPBBeam2ToolStripButtonEn.Image
        LeftBeam2ToolStripSplitButtonFa.Image = IPBBeam2ToolStripButtonFa.Image

        ' GroupBox320 is shown for IPB, IPE and 2IPE and GroupBox321 for Box and I, so after any
        ' type routine exactly one of the pair is visible.
        GroupBox320.Visible = True
        GroupBox321.Visible = False
        ' The IPB and IPE lists are toggled as a pair: one visible and enabled, the other hidden
        ' and disabled, so only the list matching the type can take a selection.
        IPBBeam2ComboBox.Visible = True
        IPEBeam2ComboBox.Visible = False
        IPBBeam2ComboBox.Enabled = True
        IPEBeam2ComboBox.Enabled = False
        ' Only the 2IPE routine enables the Dist input; IPB and IPE turn it off, so a value left
        ' from an earlier 2IPE choice cannot be edited.
        DistBeam2NumericUpDown.Enabled = False

        ' The En, Fa and 2En sets carry the same five types, and all fifteen Checked flags are
        ' written so whichever strip is on screen agrees. Setting Checked does not raise Click, so
        ' no handler is re-entered.
        IPBBeam2ToolStripButtonEn.Checked = True
        IPEBeam2ToolStripButtonEn.Checked = False
        IPE2Beam2ToolStripButtonEn.Checked = False
        BoxBeam2ToolStripButtonEn.Checked = False
        IBeam2ToolStripButtonEn.Checked = False

        IPBBeam2ToolStripButtonFa.Checked = True
        IPEBeam2ToolStripButtonFa.Checked = False
        IPE2Beam2ToolStripButtonFa.Checked = False
        BoxBeam2ToolStripButtonFa.Checked = False
        IBeam2ToolStripButtonFa.Checked = False

        IPBBeam2ToolStripButton2En.Checked = True
        IPEBeam2ToolStripButton2En.Checked = False
        IPE2Beam2ToolStripButton2En.Checked = False
        BoxBeam2ToolStripButton2En.Checked = False
        IBeam2ToolStripButton2En.Checked = False

        ' Slots 509 to 513 hold beam 2's type as one-hot flags in the order IPB, IPE, 2IPE, Box,
        ' I. Each routine writes all five, so the previous choice is cleared; IPB gives 1,0,0,0,0.
        BankData(509) = 1
        BankData(510) = 0
        BankData(511) = 0
        BankData(512) = 0
        BankData(513) = 0

        ' The IPB list index is passed on as it stands (-1 if the list has no selection), so
        ' section data follows the list as soon as the type switches; the flags are already
        ' written when this runs.
        Call IPBBeam2(IPBBeam2ComboBox.SelectedIndex)
        ' ChangedAll runs last in every type routine, after the flags, visibility and section
        ' call, so it sees the finished state.
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' All three IPE buttons for beam 2 route to one routine, so the result does not depend on
    ''' which strip was clicked.
    ''' </summary>
    Private Sub IPEBeam2ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam2ToolStripButton2En.Click
        Call Beam2TypeIPE()
    End Sub
    Private Sub IPEBeam2ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam2ToolStripButtonEn.Click
        Call Beam2TypeIPE()
    End Sub
    Private Sub IPEBeam2ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam2ToolStripButtonFa.Click
        Call Beam2TypeIPE()
    End Sub
    ''' <summary>
    ''' Same steps as Beam2TypeIPB, with the IPE list shown instead of the IPB list and slot 510
    ''' set, giving 0,1,0,0,0.
    ''' </summary>
    Public Sub Beam2TypeIPE()
        LeftBeam2ToolStripSplitButtonEn.Image = IPEBeam2ToolStripButtonEn.Image
        LeftBeam2ToolStripSplitButtonFa.Image = IPEBeam2ToolStripButtonFa.Image

        GroupBox320.Visible = True
        GroupBox321.Visible = False
        IPBBeam2ComboBox.Visible = False
        IPEBeam2ComboBox.Visible = True
        IPBBeam2ComboBox.Enabled = False
        IPEBeam2ComboBox.Enabled = True
        ' Dist stays off here; on screen it is the only input that separates IPE from 2IPE, since
        ' both use the same list.
        DistBeam2NumericUpDown.Enabled = False

        IPBBeam2ToolStripButtonEn.Checked = False
        IPEBeam2ToolStripButtonEn.Checked = True
        IPE2Beam2ToolStripButtonEn.Checked = False
        BoxBeam2ToolStripButtonEn.Checked = False
        IBeam2ToolStripButtonEn.Checked = False

        IPBBeam2ToolStripButtonFa.Checked = False
        IPEBeam2ToolStripButtonFa.Checked = True
        IPE2Beam2ToolStripButtonFa.Checked = False
        BoxBeam2ToolStripButtonFa.Checked = False
        IBeam2ToolStripButtonFa.Checked = False

        IPBBeam2ToolStripButton2En.Checked = False
        IPEBeam2ToolStripButton2En.Checked = True
        IPE2Beam2ToolStripButton2En.Checked = False
        BoxBeam2ToolStripButton2En.Checked = False
        IBeam2ToolStripButton2En.Checked = False

        BankData(509) = 0
        BankData(510) = 1
        BankData(511) = 0
        BankData(512) = 0
        BankData(513) = 0

        ' IPE hands its list index to IPEBeam2, the same routine and argument the 2IPE type uses.
        Call IPEBeam2(IPEBeam2ComboBox.SelectedIndex)
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' The three 2IPE buttons for beam 2 share this single entry point, like the other types.
    ''' </summary>
    Private Sub IPE2Beam2ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPE2Beam2ToolStripButton2En.Click
        Call Beam2Type2IPE()
    End Sub
    Private Sub IPE2Beam2ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPE2Beam2ToolStripButtonEn.Click
        Call Beam2Type2IPE()
    End Sub
    Private Sub IPE2Beam2ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPE2Beam2ToolStripButtonFa.Click
        Call Beam2Type2IPE()
    End Sub
    ''' <summary>
    ''' Shares the IPE list and IPEBeam2 with Beam2TypeIPE. The differences are the enabled Dist
    ''' input and slot 511, giving 0,0,1,0,0.
    ''' </summary>
    Public Sub Beam2Type2IPE()
        LeftBeam2ToolStripSplitButtonEn.Image = IPE2Beam2ToolStripButtonEn.Image
        LeftBeam2ToolStripSplitButtonFa.Image = IPE2Beam2ToolStripButtonFa.Image

        GroupBox320.Visible = True
        GroupBox321.Visible = False
        IPBBeam2ComboBox.Visible = False
        IPEBeam2ComboBox.Visible = True
        IPBBeam2ComboBox.Enabled = False
        IPEBeam2ComboBox.Enabled = True
        ' Enabling Dist is the one visible difference from the IPE routine.
        DistBeam2NumericUpDown.Enabled = True

        IPBBeam2ToolStripButtonEn.Checked = False
        IPEBeam2ToolStripButtonEn.Checked = False
        IPE2Beam2ToolStripButtonEn.Checked = True
        BoxBeam2ToolStripButtonEn.Checked = False
        IBeam2ToolStripButtonEn.Checked = False

        IPBBeam2ToolStripButtonFa.Checked = False
        IPEBeam2ToolStripButtonFa.Checked = False
        IPE2Beam2ToolStripButtonFa.Checked = True
        BoxBeam2ToolStripButtonFa.Checked = False
        IBeam2ToolStripButtonFa.Checked = False

        IPBBeam2ToolStripButton2En.Checked = False
        IPEBeam2ToolStripButton2En.Checked = False
        IPE2Beam2ToolStripButton2En.Checked = True
        BoxBeam2ToolStripButton2En.Checked = False
        IBeam2ToolStripButton2En.Checked = False

        BankData(509) = 0
        BankData(510) = 0
        BankData(511) = 1
        BankData(512) = 0
        BankData(513) = 0

        ' IPEBeam2 gets the same argument as for IPE, so within this routine 2IPE and IPE differ
        ' only by the flag and the Dist input.
        Call IPEBeam2(IPEBeam2ComboBox.SelectedIndex)
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' Box buttons for beam 2 from all three strips funnel into Beam2TypeBox.
    ''' </summary>
    Private Sub BoxBeam2ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxBeam2ToolStripButtonEn.Click
        Call Beam2TypeBox()
    End Sub
    Private Sub BoxBeam2ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxBeam2ToolStripButton2En.Click
        Call Beam2TypeBox()
    End Sub
    Private Sub BoxBeam2ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxBeam2ToolStripButtonFa.Click
        Call Beam2TypeBox()
    End Sub
    ''' <summary>
    ''' Box switches beam 2 to the GroupBox321 inputs and sets slot 512 (0,0,0,1,0). It calls no
    ''' section routine.
    ''' </summary>
    Public Sub Beam2TypeBox()
        LeftBeam2ToolStripSplitButtonEn.Image = BoxBeam2ToolStripButtonEn.Image
        LeftBeam2ToolStripSplitButtonFa.Image = BoxBeam2ToolStripButtonFa.Image

        GroupBox320.Visible = False
        GroupBox321.Location = New System.Drawing.Point(3, 33)
        GroupBox321.Visible = True
        ' The tWbox input and Label36 are enabled together for Box; Beam2TypeI disables both, and
        ' that is the only on-screen difference between the two types.
        tWboxIBeam2NumericUpDown.Enabled = True
        Label36.Enabled = True

        IPBBeam2ToolStripButtonEn.Checked = False
        IPEBeam2ToolStripButtonEn.Checked = False
        IPE2Beam2ToolStripButtonEn.Checked = False
        BoxBeam2ToolStripButtonEn.Checked = True
        IBeam2ToolStripButtonEn.Checked = False

        IPBBeam2ToolStripButtonFa.Checked = False
        IPEBeam2ToolStripButtonFa.Checked = False
        IPE2Beam2ToolStripButtonFa.Checked = False
        BoxBeam2ToolStripButtonFa.Checked = True
        IBeam2ToolStripButtonFa.Checked = False

        IPBBeam2ToolStripButton2En.Checked = False
        IPEBeam2ToolStripButton2En.Checked = False
        IPE2Beam2ToolStripButton2En.Checked = False
        BoxBeam2ToolStripButton2En.Checked = True
        IBeam2ToolStripButton2En.Checked = False

        BankData(509) = 0
        BankData(510) = 0
        BankData(511) = 0
        BankData(512) = 1
        BankData(513) = 0

        ' No section routine runs for Box, and the IPB/IPE lists and Dist input keep the state the
        ' last IPB, IPE or 2IPE choice left them in.
        Call ChangedAll()
    End Sub

    Private Sub IBeam2ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IBeam2ToolStripButton2En.Click
        Call Beam2TypeI()
    End Sub
    Private Sub IBeam2ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IBeam2ToolStripButtonEn.Click
        Call Beam2TypeI()
    End Sub
    Private Sub IBeam2ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IBeam2ToolStripButtonFa.Click
        Call Beam2TypeI()
    End Sub
    Public Sub Beam2TypeI()
        LeftBeam2ToolStripSplitButtonEn.Image = IBeam2ToolStripButtonEn.Image
        LeftBeam2ToolStripSplitButtonFa.Image = IBeam2ToolStripButtonFa.Image

        GroupBox320.Visible = False
        GroupBox321.Location = New System.Drawing.Point(3, 33)
        GroupBox321.Visible = True
        tWboxIBeam2NumericUpDown.Enabled = False
        Label36.Enabled = False

        IPBBeam2ToolStripButtonEn.Checked = False
        IPEBeam2ToolStripButtonEn.Checked = False
        IPE2Beam2ToolStripButtonEn.Checked = False
        BoxBeam2ToolStripButtonEn.Checked = False
        IBeam2ToolStripButtonEn.Checked = True

        IPBBeam2ToolStripButtonFa.Checked = False
        IPEBeam2ToolStripButtonFa.Checked = False
        IPE2Beam2ToolStripButtonFa.Checked = False
        BoxBeam2ToolStripButtonFa.Checked = False
        IBeam2ToolStripButtonFa.Checked = True

        IPBBeam2ToolStripButton2En.Checked = False
        IPEBeam2ToolStripButton2En.Checked = False
        IPE2Beam2ToolStripButton2En.Checked = False
        BoxBeam2ToolStripButton2En.Checked = False
        IBeam2ToolStripButton2En.Checked = True

        BankData(509) = 0
        BankData(510) = 0
        BankData(511) = 0
        BankData(512) = 0
        BankData(513) = 1

        ' As with Box, ChangedAll is the only follow-up call; no list index is forwarded.
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' Beam 3 repeats beam 2's scheme on its own controls: the Top split button, GroupBox340/341,
    ''' Label48 and flags 609 to 613.
    ''' </summary>
    Private Sub IPBBeam3ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam3ToolStripButton2En.Click
        Call Beam3TypeIPB()
    End Sub
    Private Sub IPBBeam3ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam3ToolStripButtonEn.Click
        Call Beam3TypeIPB()
    End Sub
    Private Sub IPBBeam3ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam3ToolStripButtonFa.Click
        Call Beam3TypeIPB()
    End Sub
    ''' <summary>
    ''' IPB for beam 3: the IPB list and GroupBox340 are shown, Dist is off, and 609 to 613 become
    ''' 1,0,0,0,0.
    ''' </summary>
    Public Sub Beam3TypeIPB()
        TopBeam3ToolStripSplitButtonEn.Image = IPBBeam3ToolStripButtonEn.Image
        TopBeam3ToolStripSplitButtonFa.Image = IPBBeam3ToolStripButtonFa.Image

        GroupBox340.Visible = True
        GroupBox341.Visible = False
        IPBBeam3ComboBox.Visible = True
        IPEBeam3ComboBox.Visible = False
        IPBBeam3ComboBox.Enabled = True
        IPEBeam3ComboBox.Enabled = False
        ' Dist for beam 3 is disabled by IPB and IPE and enabled only by Beam3Type2IPE.
        DistBeam3NumericUpDown.Enabled = False

        IPBBeam3ToolStripButtonEn.Checked = True
        IPEBeam3ToolStripButtonEn.Checked = False
        IPE2Beam3ToolStripButtonEn.Checked = False
        BoxBeam3ToolStripButtonEn.Checked = False
        IBeam3ToolStripButtonEn.Checked = False

        IPBBeam3ToolStripButtonFa.Checked = True
        IPEBeam3ToolStripButtonFa.Checked = False
        IPE2Beam3ToolStripButtonFa.Checked = False
        BoxBeam3ToolStripButtonFa.Checked = False
        IBeam3ToolStripButtonFa.Checked = False

        IPBBeam3ToolStripButton2En.Checked = True
        IPEBeam3ToolStripButton2En.Checked = False
        IPE2Beam3ToolStripButton2En.Checked = False
        BoxBeam3ToolStripButton2En.Checked = False
        IBeam3ToolStripButton2En.Checked = False

        ' Beam 3's flag block sits 100 above beam 2's: beam 2's IPB slot is 509, so beam 3's is
        ' 609, and every later beam 3 slot follows the same order.
        BankData(609) = 1
        BankData(610) = 0
        BankData(611) = 0
        BankData(612) = 0
        BankData(613) = 0

        ' The beam 3 IPB list index goes to IPBBeam3, then ChangedAll runs, in the same order as
        ' for beam 2.
        Call IPBBeam3(IPBBeam3ComboBox.SelectedIndex)
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' Each IPE button for beam 3 calls Beam3TypeIPE.
    ''' </summary>
    Private Sub IPEBeam3ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam3ToolStripButton2En.Click
        Call Beam3TypeIPE()
    End Sub
    Private Sub IPEBeam3ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam3ToolStripButtonEn.Click
        Call Beam3TypeIPE()
    End Sub
    Private Sub IPEBeam3ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam3ToolStripButtonFa.Click
        Call Beam3TypeIPE()
    End Sub
    ''' <summary>
    ''' IPE for beam 3 shows the IPE list and sets slot 610: 0,1,0,0,0.
    ''' </summary>
    Public Sub Beam3TypeIPE()
        TopBeam3ToolStripSplitButtonEn.Image = IPEBeam3ToolStripButtonEn.Image
        TopBeam3ToolStripSplitButtonFa.Image = IPEBeam3ToolStripButtonFa.Image

        GroupBox340.Visible = True
        GroupBox341.Visible = False
        IPBBeam3ComboBox.Visible = False
        IPEBeam3ComboBox.Visible = True
        IPBBeam3ComboBox.Enabled = False
        IPEBeam3ComboBox.Enabled = True
        DistBeam3NumericUpDown.Enabled = False

        IPBBeam3ToolStripButtonEn.Checked = False
        IPEBeam3ToolStripButtonEn.Checked = True
        IPE2Beam3ToolStripButtonEn.Checked = False
        BoxBeam3ToolStripButtonEn.Checked = False
        IBeam3ToolStripButtonEn.Checked = False

        IPBBeam3ToolStripButtonFa.Checked = False
        IPEBeam3ToolStripButtonFa.Checked = True
        IPE2Beam3ToolStripButtonFa.Checked = False
        BoxBeam3ToolStripButtonFa.Checked = False
        IBeam3ToolStripButtonFa.Checked = False

        IPBBeam3ToolStripButton2En.Checked = False
        IPEBeam3ToolStripButton2En.Checked = True
        IPE2Beam3ToolStripButton2En.Checked = False
        BoxBeam3ToolStripButton2En.Checked = False
        IBeam3ToolStripButton2En.Checked = False

        BankData(609) = 0
        BankData(610) = 1
        BankData(611) = 0
        BankData(612) = 0
        BankData(613) = 0

        ' IPEBeam3 serves both IPE and 2IPE on beam 3 and receives the same list index from each.
        Call IPEBeam3(IPEBeam3ComboBox.SelectedIndex)
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' 2IPE buttons for beam 3 on all three strips route here.
    ''' </summary>
    Private Sub IPE2Beam3ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPE2Beam3ToolStripButton2En.Click
        Call Beam3Type2IPE()
    End Sub
    Private Sub IPE2Beam3ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPE2Beam3ToolStripButtonEn.Click
        Call Beam3Type2IPE()
    End Sub
    Private Sub IPE2Beam3ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPE2Beam3ToolStripButtonFa.Click
        Call Beam3Type2IPE()
    End Sub
    ''' <summary>
    ''' 2IPE for beam 3 matches Beam3TypeIPE except that Dist is enabled and slot 611 is set:
    ''' 0,0,1,0,0.
    ''' </summary>
    Public Sub Beam3Type2IPE()
        TopBeam3ToolStripSplitButtonEn.Image = IPE2Beam3ToolStripButtonEn.Image
        TopBeam3ToolStripSplitButtonFa.Image = IPE2Beam3ToolStripButtonFa.Image

        GroupBox340.Visible = True
        GroupBox341.Visible = False
        IPBBeam3ComboBox.Visible = False
        IPEBeam3ComboBox.Visible = True
        IPBBeam3ComboBox.Enabled = False
        IPEBeam3ComboBox.Enabled = True
        ' The Dist input is the only control this routine enables that Beam3TypeIPE leaves
        ' disabled.
        DistBeam3NumericUpDown.Enabled = True

        IPBBeam3ToolStripButtonEn.Checked = False
        IPEBeam3ToolStripButtonEn.Checked = False
        IPE2Beam3ToolStripButtonEn.Checked = True
        BoxBeam3ToolStripButtonEn.Checked = False
        IBeam3ToolStripButtonEn.Checked = False

        IPBBeam3ToolStripButtonFa.Checked = False
        IPEBeam3ToolStripButtonFa.Checked = False
        IPE2Beam3ToolStripButtonFa.Checked = True
        BoxBeam3ToolStripButtonFa.Checked = False
        IBeam3ToolStripButtonFa.Checked = False

        IPBBeam3ToolStripButton2En.Checked = False
        IPEBeam3ToolStripButton2En.Checked = False
        IPE2Beam3ToolStripButton2En.Checked = True
        BoxBeam3ToolStripButton2En.Checked = False
        IBeam3ToolStripButton2En.Checked = False

        BankData(609) = 0
        BankData(610) = 0
        BankData(611) = 1
        BankData(612) = 0
        BankData(613) = 0

        ' The section call matches the IPE routine; the 2IPE choice is carried by BankData(611)
        ' and the Dist input.
        Call IPEBeam3(IPEBeam3ComboBox.SelectedIndex)
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' Box buttons for beam 3 from every strip lead to Beam3TypeBOX.
    ''' </summary>
    Private Sub BoxBeam3ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxBeam3ToolStripButton2En.Click
        Call Beam3TypeBOX()
    End Sub
    Private Sub BoxBeam3ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxBeam3ToolStripButtonEn.Click
        Call Beam3TypeBOX()
    End Sub
    Private Sub BoxBeam3ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxBeam3ToolStripButtonFa.Click
        Call Beam3TypeBOX()
    End Sub
    ''' <summary>
    ''' Box for beam 3 hides GroupBox340, shows GroupBox341 at (3, 33) and sets slot 612: 0,0,0,1,0.
    ''' </summary>
    Public Sub Beam3TypeBOX()
        TopBeam3ToolStripSplitButtonEn.Image = BoxBeam3ToolStripButtonEn.Image
        TopBeam3ToolStripSplitButtonFa.Image = BoxBeam3ToolStripButtonFa.Image

        GroupBox340.Visible = False
        GroupBox341.Location = New System.Drawing.Point(3, 33)
        GroupBox341.Visible = True
        ' tWbox and Label48 are enabled for Box and disabled by Beam3TypeI, just as Label36 is for
        ' beam 2.
        tWboxIBeam3NumericUpDown.Enabled = True
        Label48.Enabled = True

        IPBBeam3ToolStripButtonEn.Checked = False
        IPEBeam3ToolStripButtonEn.Checked = False
        IPE2Beam3ToolStripButtonEn.Checked = False
        BoxBeam3ToolStripButtonEn.Checked = True
        IBeam3ToolStripButtonEn.Checked = False

        IPBBeam3ToolStripButtonFa.Checked = False
        IPEBeam3ToolStripButtonFa.Checked = False
        IPE2Beam3ToolStripButtonFa.Checked = False
        BoxBeam3ToolStripButtonFa.Checked = True
        IBeam3ToolStripButtonFa.Checked = False

        IPBBeam3ToolStripButton2En.Checked = False
        IPEBeam3ToolStripButton2En.Checked = False
        IPE2Beam3ToolStripButton2En.Checked = False
        BoxBeam3ToolStripButton2En.Checked = True
        IBeam3ToolStripButton2En.Checked = False

        BankData(609) = 0
        BankData(610) = 0
        BankData(611) = 0
        BankData(612) = 1
        BankData(613) = 0

        ' No list index is forwarded for Box, so the beam 3 lists keep their last state while
        ' GroupBox340 is hidden.
        Call ChangedAll()
    End Sub

    Private Sub IBeam3ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IBeam3ToolStripButton2En.Click
        Call Beam3TypeI()
    End Sub
    Private Sub IBeam3ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IBeam3ToolStripButtonEn.Click
        Call Beam3TypeI()
    End Sub
    Private Sub IBeam3ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IBeam3ToolStripButtonFa.Click
        Call Beam3TypeI()
    End Sub
    Public Sub Beam3TypeI()
        TopBeam3ToolStripSplitButtonEn.Image = IBeam3ToolStripButtonEn.Image
        TopBeam3ToolStripSplitButtonFa.Image = IBeam3ToolStripButtonFa.Image

        GroupBox340.Visible = False
        GroupBox341.Location = New System.Drawing.Point(3, 33)
        GroupBox341.Visible = True
        tWboxIBeam3NumericUpDown.Enabled = False
        Label48.Enabled = False

        IPBBeam3ToolStripButtonEn.Checked = False
        IPEBeam3ToolStripButtonEn.Checked = False
        IPE2Beam3ToolStripButtonEn.Checked = False
        BoxBeam3ToolStripButtonEn.Checked = False
        IBeam3ToolStripButtonEn.Checked = True

        IPBBeam3ToolStripButtonFa.Checked = False
        IPEBeam3ToolStripButtonFa.Checked = False
        IPE2Beam3ToolStripButtonFa.Checked = False
        BoxBeam3ToolStripButtonFa.Checked = False
        IBeam3ToolStripButtonFa.Checked = True

        IPBBeam3ToolStripButton2En.Checked = False
        IPEBeam3ToolStripButton2En.Checked = False
        IPE2Beam3ToolStripButton2En.Checked = False
        BoxBeam3ToolStripButton2En.Checked = False
        IBeam3ToolStripButton2En.Checked = True

        BankData(609) = 0
        BankData(610) = 0
        BankData(611) = 0
        BankData(612) = 0
        BankData(613) = 1

        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' Beam 4 uses the same scheme again with the Bottom split button, GroupBox360/361, Label60 and
    ''' flags 709 to 713.
    ''' </summary>
    Private Sub IPBBeam4ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam4ToolStripButton2En.Click
        Call Beam4TypeIPB()
    End Sub
    Private Sub IPBBeam4ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam4ToolStripButtonEn.Click
        Call Beam4TypeIPB()
    End Sub
    Private Sub IPBBeam4ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPBBeam4ToolStripButtonFa.Click
        Call Beam4TypeIPB()
    End Sub
    ''' <summary>
    ''' IPB for beam 4 shows the IPB list in GroupBox360, disables Dist and sets 709 to 713 to
    ''' 1,0,0,0,0.
    ''' </summary>
    Public Sub Beam4TypeIPB()
        BottomBeam4ToolStripSplitButtonEn.Image = IPBBeam4ToolStripButtonEn.Image
        BottomBeam4ToolStripSplitButtonFa.Image = IPBBeam4ToolStripButtonFa.Image

        GroupBox360.Visible = True
        GroupBox361.Visible = False
        IPBBeam4ComboBox.Visible = True
        IPEBeam4ComboBox.Visible = False
        IPBBeam4ComboBox.Enabled = True
        IPEBeam4ComboBox.Enabled = False
        ' As for the other beams, beam 4's Dist input is enabled only by the 2IPE routine.
        DistBeam4NumericUpDown.Enabled = False

        IPBBeam4ToolStripButtonEn.Checked = True
        IPEBeam4ToolStripButtonEn.Checked = False
        IPE2Beam4ToolStripButtonEn.Checked = False
        BoxBeam4ToolStripButtonEn.Checked = False
        IBeam4ToolStripButtonEn.Checked = False

        IPBBeam4ToolStripButtonFa.Checked = True
        IPEBeam4ToolStripButtonFa.Checked = False
        IPE2Beam4ToolStripButtonFa.Checked = False
        BoxBeam4ToolStripButtonFa.Checked = False
        IBeam4ToolStripButtonFa.Checked = False

        IPBBeam4ToolStripButton2En.Checked = True
        IPEBeam4ToolStripButton2En.Checked = False
        IPE2Beam4ToolStripButton2En.Checked = False
        BoxBeam4ToolStripButton2En.Checked = False
        IBeam4ToolStripButton2En.Checked = False

        BankData(709) = 1
        BankData(710) = 0
        BankData(711) = 0
        BankData(712) = 0
        BankData(713) = 0

        ' The beam 4 IPB index is handed to IPBBeam4 before ChangedAll, keeping the same order as
        ' beams 2 and 3.
        Call IPBBeam4(IPBBeam4ComboBox.SelectedIndex)
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' All three IPE buttons for beam 4 share Beam4TypeIPE.
    ''' </summary>
    Private Sub IPEBeam4ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam4ToolStripButton2En.Click
        Call Beam4TypeIPE()
    End Sub
    Private Sub IPEBeam4ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam4ToolStripButtonEn.Click
        Call Beam4TypeIPE()
    End Sub
    Private Sub IPEBeam4ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPEBeam4ToolStripButtonFa.Click
        Call Beam4TypeIPE()
    End Sub
    ''' <summary>
    ''' IPE for beam 4 shows the IPE list with Dist off and sets slot 710: 0,1,0,0,0.
    ''' </summary>
    Public Sub Beam4TypeIPE()
        BottomBeam4ToolStripSplitButtonEn.Image = IPEBeam4ToolStripButtonEn.Image
        BottomBeam4ToolStripSplitButtonFa.Image = IPEBeam4ToolStripButtonFa.Image

        GroupBox360.Visible = True
        GroupBox361.Visible = False
        IPBBeam4ComboBox.Visible = False
        IPEBeam4ComboBox.Visible = True
        IPBBeam4ComboBox.Enabled = False
        IPEBeam4ComboBox.Enabled = True
        DistBeam4NumericUpDown.Enabled = False

        IPBBeam4ToolStripButtonEn.Checked = False
        IPEBeam4ToolStripButtonEn.Checked = True
        IPE2Beam4ToolStripButtonEn.Checked = False
        BoxBeam4ToolStripButtonEn.Checked = False
        IBeam4ToolStripButtonEn.Checked = False

        IPBBeam4ToolStripButtonFa.Checked = False
        IPEBeam4ToolStripButtonFa.Checked = True
        IPE2Beam4ToolStripButtonFa.Checked = False
        BoxBeam4ToolStripButtonFa.Checked = False
        IBeam4ToolStripButtonFa.Checked = False

        IPBBeam4ToolStripButton2En.Checked = False
        IPEBeam4ToolStripButton2En.Checked = True
        IPE2Beam4ToolStripButton2En.Checked = False
        BoxBeam4ToolStripButton2En.Checked = False
        IBeam4ToolStripButton2En.Checked = False

        BankData(709) = 0
        BankData(710) = 1
        BankData(711) = 0
        BankData(712) = 0
        BankData(713) = 0

        ' IPEBeam4 is called with the IPE list index, the same call Beam4Type2IPE makes.
        Call IPEBeam4(IPEBeam4ComboBox.SelectedIndex)
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' 2IPE buttons for beam 4 from each strip converge on Beam4Type2IPE.
    ''' </summary>
    Private Sub IPE2Beam4ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPE2Beam4ToolStripButton2En.Click
        Call Beam4Type2IPE()
    End Sub
    Private Sub IPE2Beam4ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPE2Beam4ToolStripButtonEn.Click
        Call Beam4Type2IPE()
    End Sub
    Private Sub IPE2Beam4ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPE2Beam4ToolStripButtonFa.Click
        Call Beam4Type2IPE()
    End Sub
    ''' <summary>
    ''' 2IPE for beam 4 keeps the IPE list but enables Dist and sets slot 711: 0,0,1,0,0.
    ''' </summary>
    Public Sub Beam4Type2IPE()
        BottomBeam4ToolStripSplitButtonEn.Image = IPE2Beam4ToolStripButtonEn.Image
        BottomBeam4ToolStripSplitButtonFa.Image = IPE2Beam4ToolStripButtonFa.Image

        GroupBox360.Visible = True
        GroupBox361.Visible = False
        IPBBeam4ComboBox.Visible = False
        IPEBeam4ComboBox.Visible = True
        IPBBeam4ComboBox.Enabled = False
        IPEBeam4ComboBox.Enabled = True
        ' Enabling Dist is the only on-screen change from Beam4TypeIPE.
        DistBeam4NumericUpDown.Enabled = True

        IPBBeam4ToolStripButtonEn.Checked = False
        IPEBeam4ToolStripButtonEn.Checked = False
        IPE2Beam4ToolStripButtonEn.Checked = True
        BoxBeam4ToolStripButtonEn.Checked = False
        IBeam4ToolStripButtonEn.Checked = False

        IPBBeam4ToolStripButtonFa.Checked = False
        IPEBeam4ToolStripButtonFa.Checked = False
        IPE2Beam4ToolStripButtonFa.Checked = True
        BoxBeam4ToolStripButtonFa.Checked = False
        IBeam4ToolStripButtonFa.Checked = False

        IPBBeam4ToolStripButton2En.Checked = False
        IPEBeam4ToolStripButton2En.Checked = False
        IPE2Beam4ToolStripButton2En.Checked = True
        BoxBeam4ToolStripButton2En.Checked = False
        IBeam4ToolStripButton2En.Checked = False

        ' Only the third flag changes relative to the IPE routine; 710 goes back to 0 and 711
        ' becomes 1.
        BankData(709) = 0
        BankData(710) = 0
        BankData(711) = 1
        BankData(712) = 0
        BankData(713) = 0

        ' The same list index and routine as for IPE are used, so beam 4's 2IPE choice shows up in
        ' BankData(711) and the Dist input.
        Call IPEBeam4(IPEBeam4ComboBox.SelectedIndex)
        Call ChangedAll()
    End Sub

    ''' <summary>
    ''' Box buttons for beam 4 from every strip call Beam4TypeBOX.
    ''' </summary>
    Private Sub BoxBeam4ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxBeam4ToolStripButton2En.Click
        Call Beam4TypeBOX()
    End Sub
    Private Sub BoxBeam4ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxBeam4ToolStripButtonEn.Click
        Call Beam4TypeBOX()
    End Sub
    Private Sub BoxBeam4ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxBeam4ToolStripButtonFa.Click
        Call Beam4TypeBOX()
    End Sub
    ''' <summary>
    ''' Box for beam 4 swaps to GroupBox361, enables tWbox and Label60 and sets slot 712: 0,0,0,1,0.
    ''' </summary>
    Public Sub Beam4TypeBOX()
        BottomBeam4ToolStripSplitButtonEn.Image = BoxBeam4ToolStripButtonEn.Image
        BottomBeam4ToolStripSplitButtonFa.Image = BoxBeam4ToolStripButtonFa.Image

        GroupBox360.Visible = False
        ' GroupBox361 is placed at (3, 33), the same point used for GroupBox321 and GroupBox341.
        GroupBox361.Location = New System.Drawing.Point(3, 33)
        GroupBox361.Visible = True
        ' tWbox and Label60 stay usable for Box; Beam4TypeI turns both off.
        tWboxIBeam4NumericUpDown.Enabled = True
        Label60.Enabled = True

        IPBBeam4ToolStripButtonEn.Checked = False
        IPEBeam4ToolStripButtonEn.Checked = False
        IPE2Beam4ToolStripButtonEn.Checked = False
        BoxBeam4ToolStripButtonEn.Checked = True
        IBeam4ToolStripButtonEn.Checked = False

        IPBBeam4ToolStripButtonFa.Checked = False
        IPEBeam4ToolStripButtonFa.Checked = False
        IPE2Beam4ToolStripButtonFa.Checked = False
        BoxBeam4ToolStripButtonFa.Checked = True
        IBeam4ToolStripButtonFa.Checked = False

        IPBBeam4ToolStripButton2En.Checked = False
        IPEBeam4ToolStripButton2En.Checked = False
        IPE2Beam4ToolStripButton2En.Checked = False
        BoxBeam4ToolStripButton2En.Checked = True
        IBeam4ToolStripButton2En.Checked = False

        BankData(709) = 0
        BankData(710) = 0
        BankData(711) = 0
        BankData(712) = 1
        BankData(713) = 0

        ' No section routine is called for Box, so the beam 4 lists and Dist input keep their last
        ' state.
        Call ChangedAll()
    End Sub

    Private Sub IBeam4ToolStripButton2En_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IBeam4ToolStripButton2En.Click
        Call Beam4TypeI()
    End Sub
    Private Sub IBeam4ToolStripButtonEn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IBeam4ToolStripButtonEn.Click
        Call Beam4TypeI()
    End Sub
    Private Sub IBeam4ToolStripButtonfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IBeam4ToolStripButtonFa.Click
        Call Beam4TypeI()
    End Sub
    Public Sub Beam4TypeI()
        BottomBeam4ToolStripSplitButtonEn.Image = IBeam4ToolStripButtonEn.Image
        BottomBeam4ToolStripSplitButtonFa.Image = IBeam4ToolStripButtonFa.Image

        GroupBox360.Visible = False
        GroupBox361.Location = New System.Drawing.Point(3, 33)
        GroupBox361.Visible = True
        tWboxIBeam4NumericUpDown.Enabled = False
        Label60.Enabled = False

        IPBBeam4ToolStripButtonEn.Checked = False
        IPEBeam4ToolStripButtonEn.Checked = False
        IPE2Beam4ToolStripButtonEn.Checked = False
        BoxBeam4ToolStripButtonEn.Checked = False
        IBeam4ToolStripButtonEn.Checked = True

        IPBBeam4ToolStripButtonFa.Checked = False
        IPEBeam4ToolStripButtonFa.Checked = False
        IPE2Beam4ToolStripButtonFa.Checked = False
        BoxBeam4ToolStripButtonFa.Checked = False
        IBeam4ToolStripButtonFa.Checked = True

        IPBBeam4ToolStripButton2En.Checked = False
        IPEBeam4ToolStripButton2En.Checked = False
        IPE2Beam4ToolStripButton2En.Checked = False
        BoxBeam4ToolStripButton2En.Checked = False
        IBeam4ToolStripButton2En.Checked = True

        BankData(709) = 0
        BankData(710) = 0
        BankData(711) = 0
        BankData(712) = 0
        BankData(713) = 1

        Call ChangedAll()
    End Sub

End Class
