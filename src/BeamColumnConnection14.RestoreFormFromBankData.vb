' Restores a saved beam-column connection design from the BankData array into the form's check
' boxes, combo boxes, numeric fields, menus, title block, print page settings and a few
' plate-length fields. Work runs column first, then each of the four beams in turn. Each beam
' keeps its values in its own hundred of slots (300s, 500s, 600s, 700s), at the same offsets.
' Section-type routines are called before the plate numbers of the same member are written, and
' toolbar and scale items are cleared before the routines matching the stored flags are called.
' Only after every value is in does the method reapply section limits, copy BankData into Control
' and call ChangedAll.
Imports System
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.FileIO

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies a loaded design from BankData into the form. Every slot number here is fixed, and a
    ''' flag slot counts as on only when it equals 1. Any other value, including 0, turns the item
    ''' off or skips its routine. mkhControl1 stays 1 for the whole restore and becomes 2 only once
    ''' every value is in, before the plate limits are set again and ChangedAll runs.
    ''' </summary>
    Sub NewData2()
        'open New data that is stored in array "BankData"

        mkhControl1 = 1

        ' mkhControl1 is already 1 when this first check box changes, so every CheckedChanged or
        ' ValueChanged event raised by the assignments below sees 1. Slots 10 to 13 hold the four
        ' beam flags: right, left, top and bottom. A value of 1 checks the box and shows both the
        ' En and Fa split buttons of that beam; anything else, e.g. 0, unchecks it and hides both.
        If BankData(10) = 1 Then
            RightBeam1CheckBox.Checked = True
            RightBeam1ToolStripSplitButtonEn.Visible = True
            RightBeam1ToolStripSplitButtonFa.Visible = True
        Else
            RightBeam1CheckBox.Checked = False
            RightBeam1ToolStripSplitButtonEn.Visible = False
            RightBeam1ToolStripSplitButtonFa.Visible = False
        End If
        If BankData(11) = 1 Then
            LeftBeam2CheckBox.Checked = True
            LeftBeam2ToolStripSplitButtonEn.Visible = True
            LeftBeam2ToolStripSplitButtonFa.Visible = True
        Else
            LeftBeam2CheckBox.Checked = False
            LeftBeam2ToolStripSplitButtonEn.Visible = False
            LeftBeam2ToolStripSplitButtonFa.Visible = False
        End If
        If BankData(12) = 1 Then
            TopBeam3CheckBox.Checked = True
            TopBeam3ToolStripSplitButtonEn.Visible = True
            TopBeam3ToolStripSplitButtonFa.Visible = True
        Else
            TopBeam3CheckBox.Checked = False
            TopBeam3ToolStripSplitButtonEn.Visible = False
            TopBeam3ToolStripSplitButtonFa.Visible = False
        End If
        If BankData(13) = 1 Then
            BottomBeam4CheckBox.Checked = True
            BottomBeam4ToolStripSplitButtonEn.Visible = True
            BottomBeam4ToolStripSplitButtonFa.Visible = True
        Else
            BottomBeam4CheckBox.Checked = False
            BottomBeam4ToolStripSplitButtonEn.Visible = False
            BottomBeam4ToolStripSplitButtonFa.Visible = False
        End If
        ' The four beam routines run unconditionally, after all four beam check boxes hold their
        ' stored states, so each of them finds every beam's check box already restored.
        RightBeam1()
        LeftBeam2()
        TopBeam3()
        BottomBeam4()
        ' Both column combo boxes are set whatever column type was stored. The slot value is used
        ' directly as SelectedIndex, where -1 clears the selection and a value at or past the item
        ' count throws ArgumentOutOfRangeException.
        ColumnIPBComboBox.SelectedIndex = BankData(14)
        ColumnIPEComboBox.SelectedIndex = BankData(15)
        ' This field's range is not widened first, so the stored distance must already fall inside
        ' the Minimum..Maximum it has at this point.
        DistColumnNumericUpDown.Value = BankData(16)
        ' Slot 17 is the column flag; only a stored 1 checks the box.
        If BankData(17) = 1 Then
            ColumnCheckBox.Checked = True
        Else
            ColumnCheckBox.Checked = False
        End If
        'Beam 1 Angle
        AngleTopBeam1ComboBox.SelectedIndex = BankData(20)
        ' Each beam's three angle choices, top, bottom and web, sit in consecutive slots starting
        ' at 15 + 5n for beam n, e.g. beam 3 uses 30, 31 and 32.
        AngleBottomBeam1ComboBox.SelectedIndex = BankData(21)
        AngleWebBeam1ComboBox.SelectedIndex = BankData(22)
        'Beam 2 Angle
        AngleTopBeam2ComboBox.SelectedIndex = BankData(25)
        AngleBottomBeam2ComboBox.SelectedIndex = BankData(26)
        AngleWebBeam2ComboBox.SelectedIndex = BankData(27)
        'Beam 3 Angle
        AngleTopBeam3ComboBox.SelectedIndex = BankData(30)
        AngleBottomBeam3ComboBox.SelectedIndex = BankData(31)
        AngleWebBeam3ComboBox.SelectedIndex = BankData(32)
        'Beam 4 Angle
        AngleTopBeam4ComboBox.SelectedIndex = BankData(35)
        AngleBottomBeam4ComboBox.SelectedIndex = BankData(36)
        AngleWebBeam4ComboBox.SelectedIndex = BankData(37)

        ' Slots 50 to 52 feed the three rotation fields, which are not widened before assignment
        ' either.
        Rotate12NumericUpDown180.Value = BankData(50)
        Rotate13NumericUpDown180.Value = BankData(51)
        Rotate23NumericUpDown180.Value = BankData(52)
        ' Beam 1's flag, IPB index, IPE index and distance sit at 56 to 59; each later beam shifts
        ' by 10, so beam 4 uses 86 to 89.
        If BankData(56) = 1 Then
            Beam1CheckBox.Checked = True
        Else
            Beam1CheckBox.Checked = False
        End If
        ' Both section combo boxes of beam 1 are restored whichever type slot is set; the one
        ' matching the stored type is read again in the limit pass at the end of the method.
        IPBBeam1ComboBox.SelectedIndex = BankData(57)
        IPEBeam1ComboBox.SelectedIndex = BankData(58)
        DistBeam1NumericUpDown.Value = BankData(59)

        If BankData(66) = 1 Then
            Beam2CheckBox.Checked = True
        Else
            Beam2CheckBox.Checked = False
        End If
        IPBBeam2ComboBox.SelectedIndex = BankData(67)
        IPEBeam2ComboBox.SelectedIndex = BankData(68)
        DistBeam2NumericUpDown.Value = BankData(69)

        If BankData(76) = 1 Then
            Beam3CheckBox.Checked = True
        Else
            Beam3CheckBox.Checked = False
        End If
        IPBBeam3ComboBox.SelectedIndex = BankData(77)
        IPEBeam3ComboBox.SelectedIndex = BankData(78)
        DistBeam3NumericUpDown.Value = BankData(79)

        If BankData(86) = 1 Then
            Beam4CheckBox.Checked = True
        Else
            Beam4CheckBox.Checked = False
        End If
        IPBBeam4ComboBox.SelectedIndex = BankData(87)
        IPEBeam4ComboBox.SelectedIndex = BankData(88)
        DistBeam4NumericUpDown.Value = BankData(89)
        ' The three design-code slots are tested in order 90, 91, 92. Each one equal to 1 checks
        ' its item in both the En and Fa menus, unchecks the other two and sets DesignCode, whose
        ' text carries a leading space. If two are 1, the later test wins, e.g. 90 and 92 both 1
        ' leaves LRFD. If none is 1, the menus and DesignCode keep whatever they held before.
        If BankData(90) = 1 Then
            AISCToolStripMenuItemEn.Checked = True
            IRANToolStripMenuItemEn.Checked = False
            LRFDToolStripMenuItemEn.Checked = False

            AISCToolStripMenuItemFa.Checked = True
            IRANToolStripMenuItemFa.Checked = False
            LRFDToolStripMenuItemFa.Checked = False
            DesignCode = " AISC"
        End If
        If BankData(91) = 1 Then
            AISCToolStripMenuItemEn.Checked = False
            IRANToolStripMenuItemEn.Checked = True
            LRFDToolStripMenuItemEn.Checked = False

            AISCToolStripMenuItemFa.Checked = False
            IRANToolStripMenuItemFa.Checked = True
            LRFDToolStripMenuItemFa.Checked = False
            DesignCode = " IRAN"
        End If
        If BankData(92) = 1 Then
            AISCToolStripMenuItemEn.Checked = False
            IRANToolStripMenuItemEn.Checked = False
            LRFDToolStripMenuItemEn.Checked = True

            AISCToolStripMenuItemFa.Checked = False
            IRANToolStripMenuItemFa.Checked = False
            LRFDToolStripMenuItemFa.Checked = True
            DesignCode = " LRFD"
        End If
        ' Slot 97 sets the grid-line item in both language menus together, so the two never
        ' disagree after a restore.
        If BankData(97) = 1 Then
            MenuItemGridLineEn.Checked = True
            MenuItemGridLineFa.Checked = True
        Else
            MenuItemGridLineEn.Checked = False
            MenuItemGridLineFa.Checked = False
        End If

        ' Every column-type slot from 109 to 114 that equals 1 calls its routine, in slot order;
        ' if none is 1, no type routine runs. These calls come before the column plate values are
        ' written below.
        If BankData(109) = 1 Then ColumnTypeIPB()
        If BankData(110) = 1 Then ColumnType2IPE()
        If BankData(111) = 1 Then ColumnType3IPE()
        If BankData(112) = 1 Then ColumnTypeBox()
        If BankData(113) = 1 Then ColumnTypeI()
        If BankData(114) = 1 Then ColumnTypePlusI()

        ' As for each beam further down, the plate flange width and web height get 0..2500 and the
        ' box flange width a ceiling of 2500, so stored widths up to 2500 fit. The thickness
        ' fields keep the ranges they already have.
        bFPlateColumnNumericUpDown.Maximum = 2500
        bFPlateColumnNumericUpDown.Minimum = 0
        hWPlateColumnNumericUpDown.Maximum = 2500
        bFboxIColumnNumericUpDown.Maximum = 2500
        bFPlateColumnNumericUpDown.Value = BankData(117)
        tFPlateColumnNumericUpDown.Value = BankData(118)
        hWPlateColumnNumericUpDown.Value = BankData(119)
        tWPlateColumnNumericUpDown.Value = BankData(120)
        bFboxIColumnNumericUpDown.Value = BankData(121)
        tFboxIColumnNumericUpDown.Value = BankData(122)
        hWboxIColumnNumericUpDown.Value = BankData(123)
        tWboxIColumnNumericUpDown.Value = BankData(124)
        tWboxImColumnNumericUpDown.Value = BankData(125)


        'Beam 1 Left SCPlate
        bSCBottomBeam1LeftNumericUpDown.Value = BankData(130)
        ' SCPlate slots for beam n start at 110 + 20n, e.g. 130 for beam 1 and 190 for beam 4, and
        ' run 19 slots. They hold left bottom (4), right bottom (4), middle t1 (2), top left (3),
        ' top right (3), one top t1 and two widths.
        t1SCTopBeam1LeftNumericUpDown.Value = BankData(131)
        b1SCBottomBeam1LeftNumericUpDown.Value = BankData(132)
        h1SCBottomBeam1LeftNumericUpDown.Value = BankData(133)
        'Beam 1 Right SCPlate
        bSCBottomBeam1RightNumericUpDown.Value = BankData(134)
        t1SCTopBeam1RightNumericUpDown.Value = BankData(135)
        b1SCBottomBeam1RightNumericUpDown.Value = BankData(136)
        h1SCBottomBeam1RightNumericUpDown.Value = BankData(137)
        't1 Middle Beam 1 SCPlate
        t1SCBottomBeam1LeftNumericUpDown.Value = BankData(138)
        t1SCBottomBeam1RightNumericUpDown.Value = BankData(139)
        'Beam 1 Top SCPlate
        bSCTopBeam1LeftNumericUpDown.Value = BankData(140)
        b1SCTopBeam1LeftNumericUpDown.Value = BankData(141)
        h1SCTopBeam1LeftNumericUpDown.Value = BankData(142)

        bSCTopBeam1RightNumericUpDown.Value = BankData(143)
        b1SCTopBeam1RightNumericUpDown.Value = BankData(144)
        h1SCTopBeam1RightNumericUpDown.Value = BankData(145)

        't1 Top Beam 1 SCPlate
        t1SCBeam1LeftNumericUpDown.Value = BankData(146)
        'Beam 1 SCPlate
        bSCBeam1LeftNumericUpDown.Value = BankData(147)
        bSCBeam1RightNumericUpDown.Value = BankData(148)
        'Beam 1 Top SCPlate 2
        b1SCBeam1LeftNumericUpDown.Value = BankData(210)
        ' The second top group for beam n sits at 200 + 10n, e.g. 210 to 213 for beam 1 and 240 to
        ' 243 for beam 4. This places it past the last 20-slot block, which ends at 208.
        b1SCBeam1RightNumericUpDown.Value = BankData(211)
        h1SCBeam1LeftNumericUpDown.Value = BankData(212)
        h1SCBeam1RightNumericUpDown.Value = BankData(213)


        'Beam 2 Left SCPlate
        bSCBottomBeam2LeftNumericUpDown.Value = BankData(150)
        t1SCTopBeam2LeftNumericUpDown.Value = BankData(151)
        b1SCBottomBeam2LeftNumericUpDown.Value = BankData(152)
        h1SCBottomBeam2LeftNumericUpDown.Value = BankData(153)
        'Beam 2 Right SCPlate
        bSCBottomBeam2RightNumericUpDown.Value = BankData(154)
        t1SCTopBeam2RightNumericUpDown.Value = BankData(155)
        b1SCBottomBeam2RightNumericUpDown.Value = BankData(156)
        h1SCBottomBeam2RightNumericUpDown.Value = BankData(157)

        't1 Middle Beam 2 SCPlate
        t1SCBottomBeam2LeftNumericUpDown.Value = BankData(158)
        t1SCBottomBeam2RightNumericUpDown.Value = BankData(159)
        'Beam 2 Top SCPlate
        bSCTopBeam2LeftNumericUpDown.Value = BankData(160)
        b1SCTopBeam2LeftNumericUpDown.Value = BankData(161)
        h1SCTopBeam2LeftNumericUpDown.Value = BankData(162)

        bSCTopBeam2RightNumericUpDown.Value = BankData(163)
        b1SCTopBeam2RightNumericUpDown.Value = BankData(164)
        h1SCTopBeam2RightNumericUpDown.Value = BankData(165)

        't1 Top Beam 2 SCPlate
        t1SCBeam2LeftNumericUpDown.Value = BankData(166)
        'Beam 2 SCPlate
        bSCBeam2LeftNumericUpDown.Value = BankData(167)
        bSCBeam2RightNumericUpDown.Value = BankData(168)
        'Beam 2 Top SCPlate 2
        b1SCBeam2LeftNumericUpDown.Value = BankData(220)
        b1SCBeam2RightNumericUpDown.Value = BankData(221)
        h1SCBeam2LeftNumericUpDown.Value = BankData(222)
        h1SCBeam2RightNumericUpDown.Value = BankData(223)


        'Beam 3 Left SCPlate
        bSCBottomBeam3LeftNumericUpDown.Value = BankData(170)
        t1SCTopBeam3LeftNumericUpDown.Value = BankData(171)
        b1SCBottomBeam3LeftNumericUpDown.Value = BankData(172)
        h1SCBottomBeam3LeftNumericUpDown.Value = BankData(173)
        'Beam 3 Right SCPlate
        bSCBottomBeam3RightNumericUpDown.Value = BankData(174)
        t1SCTopBeam3RightNumericUpDown.Value = BankData(175)
        b1SCBottomBeam3RightNumericUpDown.Value = BankData(176)
        h1SCBottomBeam3RightNumericUpDown.Value = BankData(177)

        't1 Middle Beam 3 SCPlate
        t1SCBottomBeam3LeftNumericUpDown.Value = BankData(178)
        t1SCBottomBeam3RightNumericUpDown.Value = BankData(179)
        'Beam 3 Top SCPlate
        bSCTopBeam3LeftNumericUpDown.Value = BankData(180)
        b1SCTopBeam3LeftNumericUpDown.Value = BankData(181)
        h1SCTopBeam3LeftNumericUpDown.Value = BankData(182)

        bSCTopBeam3RightNumericUpDown.Value = BankData(183)
        b1SCTopBeam3RightNumericUpDown.Value = BankData(184)
        h1SCTopBeam3RightNumericUpDown.Value = BankData(185)

        't1 Top Beam 3 SCPlate
        t1SCBeam3LeftNumericUpDown.Value = BankData(186)
        'Beam 3 SCPlate
        bSCBeam3LeftNumericUpDown.Value = BankData(187)
        bSCBeam3RightNumericUpDown.Value = BankData(188)
        'Beam 3 Top SCPlate 2
        b1SCBeam3LeftNumericUpDown.Value = BankData(230)
        b1SCBeam3RightNumericUpDown.Value = BankData(231)
        h1SCBeam3LeftNumericUpDown.Value = BankData(232)
        h1SCBeam3RightNumericUpDown.Value = BankData(233)


        'Beam 4 Left SCPlate
        bSCBottomBeam4LeftNumericUpDown.Value = BankData(190)
        t1SCTopBeam4LeftNumericUpDown.Value = BankData(191)
        b1SCBottomBeam4LeftNumericUpDown.Value = BankData(192)
        h1SCBottomBeam4LeftNumericUpDown.Value = BankData(193)
        'Beam 4 Right SCPlate
        bSCBottomBeam4RightNumericUpDown.Value = BankData(194)
        t1SCTopBeam4RightNumericUpDown.Value = BankData(195)
        b1SCBottomBeam4RightNumericUpDown.Value = BankData(196)
        h1SCBottomBeam4RightNumericUpDown.Value = BankData(197)


        't1 Middle Beam 4 SCPlate
        t1SCBottomBeam4LeftNumericUpDown.Value = BankData(198)
        t1SCBottomBeam4RightNumericUpDown.Value = BankData(199)
        'Beam 4 Top SCPlate
        bSCTopBeam4LeftNumericUpDown.Value = BankData(200)
        b1SCTopBeam4LeftNumericUpDown.Value = BankData(201)
        h1SCTopBeam4LeftNumericUpDown.Value = BankData(202)

        bSCTopBeam4RightNumericUpDown.Value = BankData(203)
        b1SCTopBeam4RightNumericUpDown.Value = BankData(204)
        h1SCTopBeam4RightNumericUpDown.Value = BankData(205)

        't1 Top Beam 4 SCPlate
        t1SCBeam4LeftNumericUpDown.Value = BankData(206)
        'Beam 4 SCPlate
        bSCBeam4LeftNumericUpDown.Value = BankData(207)
        bSCBeam4RightNumericUpDown.Value = BankData(208)
        'Beam 4 Top SCPlate 2
        b1SCBeam4LeftNumericUpDown.Value = BankData(240)
        b1SCBeam4RightNumericUpDown.Value = BankData(241)
        h1SCBeam4LeftNumericUpDown.Value = BankData(242)
        h1SCBeam4RightNumericUpDown.Value = BankData(243)


        ' Beam 1 has five type slots, 309 to 313. As with the column, every one equal to 1 calls
        ' its routine in slot order, before the range widening and plate values that follow.
        If BankData(309) = 1 Then Beam1TypeIPB()
        If BankData(310) = 1 Then Beam1TypeIPE()
        If BankData(311) = 1 Then Beam1Type2IPE()
        If BankData(312) = 1 Then Beam1TypeBox()
        If BankData(313) = 1 Then Beam1TypeI()
        bFPlateBeam1NumericUpDown.Maximum = 2500
        bFPlateBeam1NumericUpDown.Minimum = 0
        hWPlateBeam1NumericUpDown.Maximum = 2500

        bFPlateBeam1NumericUpDown.Value = BankData(317)
        tFPlateBeam1NumericUpDown.Value = BankData(318)
        hWPlateBeam1NumericUpDown.Value = BankData(319)
        tWPlateBeam1NumericUpDown.Value = BankData(320)
        bFboxIBeam1NumericUpDown.Value = BankData(321)
        tFboxIBeam1NumericUpDown.Value = BankData(322)
        hWboxIBeam1NumericUpDown.Value = BankData(323)
        tWboxIBeam1NumericUpDown.Value = BankData(324)
        tWboxImBeam1NumericUpDown.Value = BankData(325)

        ' Gap and level values sit at offsets 26 and 27 of the beam's hundred.
        GapXBeam1NumericUpDown.Value = BankData(326)
        LevelYBeam1NumericUpDown.Value = BankData(327)
        'Top Plate of Beam 1
        b1TopBeam1NumericUpDown.Value = BankData(350)
        ' Within each beam's hundred, offsets 50 to 55 hold the top plate, 60 to 65 the Sbeam
        ' fields, 70 to 72 the pBeam fields and 80 to 85 the bottom plate. Offsets 87 to 89 hold
        ' angle lengths and 90 to 99 the plate and angle check boxes.
        b2TopBeam1NumericUpDown.Value = BankData(351)
        L1TopBeam1NumericUpDown.Value = BankData(352)
        L2TopBeam1NumericUpDown.Value = BankData(353)
        L3TopBeam1NumericUpDown.Value = BankData(354)
        ' The top plate length is summed from the three stored slots, not read back from the
        ' fields, e.g. 100 + 250 + 50 gives 400.
        LTopPlate1Beam1 = BankData(352) + BankData(353) + BankData(354)
        t1TopBeam1NumericUpDown.Value = BankData(355)
        b1Sbeam1NumericUpDown.Value = BankData(360)
        h1Sbeam1NumericUpDown.Value = BankData(361)
        b2Sbeam1NumericUpDown.Value = BankData(362)
        h2Sbeam1NumericUpDown.Value = BankData(363)
        t1Sbeam1NumericUpDown.Value = BankData(364)
        n1Sbeam1NumericUpDown.Value = BankData(365)
        b1pBeam1NumericUpDown.Value = BankData(370)
        h1pBeam1NumericUpDown.Value = BankData(371)
        t1pBeam1NumericUpDown.Value = BankData(372)

        'Bottom Plate of Beam 1
        b1BottomBeam1NumericUpDown.Value = BankData(380)
        b2BottomBeam1NumericUpDown.Value = BankData(381)
        L1BottomBeam1NumericUpDown.Value = BankData(382)
        L2BottomBeam1NumericUpDown.Value = BankData(383)
        L3BottomBeam1NumericUpDown.Value = BankData(384)
        ' The same summing gives the bottom plate length, stored in LBottomPlate0Beam1, while the
        ' top length went to LTopPlate1Beam1.
        LBottomPlate0Beam1 = BankData(382) + BankData(383) + BankData(384)
        t1BottomBeam1NumericUpDown.Value = BankData(385)

        'Angle
        AngleWebLengthBeam1NumericUpDown.Value = BankData(387)
        AngleLengthTopBeam1NumericUpDown.Value = BankData(388)
        AngleLengthBottomBeam1NumericUpDown.Value = BankData(389)

        ' Slots 390 to 399 follow the check-box order Plate1, Plate0, Plate2, Plate3, Plate4,
        ' Plate5, three angles, then Plate6. Any value other than 1 unchecks.
        If BankData(390) = 1 Then Plate1Beam1CheckBox.Checked = True Else Plate1Beam1CheckBox.Checked = False
        If BankData(391) = 1 Then Plate0Beam1CheckBox.Checked = True Else Plate0Beam1CheckBox.Checked = False
        If BankData(392) = 1 Then Plate2Beam1CheckBox.Checked = True Else Plate2Beam1CheckBox.Checked = False
        If BankData(393) = 1 Then Plate3Beam1CheckBox.Checked = True Else Plate3Beam1CheckBox.Checked = False
        If BankData(394) = 1 Then Plate4Beam1CheckBox.Checked = True Else Plate4Beam1CheckBox.Checked = False
        If BankData(395) = 1 Then Plate5Beam1CheckBox.Checked = True Else Plate5Beam1CheckBox.Checked = False
        ' In a single-line If, every colon-joined statement after Then belongs to the Then branch
        ' and every one after Else to the Else branch. So the angle button's visibility always
        ' follows its check box.
        If BankData(396) = 1 Then AngleTopRightBeam1CheckBox.Checked = True : AngleTopRightBeam1Button.Visible = True Else AngleTopRightBeam1CheckBox.Checked = False : AngleTopRightBeam1Button.Visible = False
        If BankData(397) = 1 Then AngleBottomRightBeam1CheckBox.Checked = True : AngleBottomRightBeam1Button.Visible = True Else AngleBottomRightBeam1CheckBox.Checked = False : AngleBottomRightBeam1Button.Visible = False
        If BankData(398) = 1 Then AngleWebBeam1CheckBox.Checked = True : AngleWebBeam1Button.Visible = True Else AngleWebBeam1CheckBox.Checked = False : AngleWebBeam1Button.Visible = False
        If BankData(399) = 1 Then Plate6Beam1CheckBox.Checked = True Else Plate6Beam1CheckBox.Checked = False

        'Scale View
        Zoom2NumericUpDown.Value = BankData(402)
        ' Zoom field n takes slot 400 + n, e.g. Zoom13 from 413, and Zoom23 from 423 by the same
        ' rule.
        Zoom3NumericUpDown.Value = BankData(403)
        Zoom4NumericUpDown.Value = BankData(404)
        Zoom5NumericUpDown.Value = BankData(405)
        Zoom6NumericUpDown.Value = BankData(406)
        Zoom7NumericUpDown.Value = BankData(407)
        Zoom8NumericUpDown.Value = BankData(408)
        Zoom9NumericUpDown.Value = BankData(409)
        Zoom10NumericUpDown.Value = BankData(410)
        Zoom11NumericUpDown.Value = BankData(411)
        Zoom12NumericUpDown.Value = BankData(412)
        Zoom13NumericUpDown.Value = BankData(413)
        Zoom23NumericUpDown.Value = BankData(423)

        ' Beam 2's block repeats beam 1's layout 200 slots higher, starting with type slots 509 to
        ' 513.
        If BankData(509) = 1 Then Beam2TypeIPB()
        If BankData(510) = 1 Then Beam2TypeIPE()
        If BankData(511) = 1 Then Beam2Type2IPE()
        If BankData(512) = 1 Then Beam2TypeBox()
        If BankData(513) = 1 Then Beam2TypeI()

        ' Each beam widens its plate ranges, which an earlier section choice may have narrowed,
        ' before its values are set. A NumericUpDown throws ArgumentOutOfRangeException when
        ' Value falls outside Minimum..Maximum. These lines come after the type routines, so
        ' 0..2500 is the range in force when slot 517 is applied.
        bFPlateBeam2NumericUpDown.Maximum = 2500
        bFPlateBeam2NumericUpDown.Minimum = 0
        hWPlateBeam2NumericUpDown.Maximum = 2500

        bFPlateBeam2NumericUpDown.Value = BankData(517)
        tFPlateBeam2NumericUpDown.Value = BankData(518)
        hWPlateBeam2NumericUpDown.Value = BankData(519)
        tWPlateBeam2NumericUpDown.Value = BankData(520)
        bFboxIBeam2NumericUpDown.Value = BankData(521)
        tFboxIBeam2NumericUpDown.Value = BankData(522)
        hWboxIBeam2NumericUpDown.Value = BankData(523)
        tWboxIBeam2NumericUpDown.Value = BankData(524)
        tWboxImBeam2NumericUpDown.Value = BankData(525)

        GapXBeam2NumericUpDown.Value = BankData(526)
        LevelYBeam2NumericUpDown.Value = BankData(527)
        'Top Plate of Beam 2
        b1TopBeam2NumericUpDown.Value = BankData(550)
        b2TopBeam2NumericUpDown.Value = BankData(551)
        L1TopBeam2NumericUpDown.Value = BankData(552)
        L2TopBeam2NumericUpDown.Value = BankData(553)
        L3TopBeam2NumericUpDown.Value = BankData(554)
        LTopPlate1Beam2 = BankData(552) + BankData(553) + BankData(554)
        t1TopBeam2NumericUpDown.Value = BankData(555)
        b1Sbeam2NumericUpDown.Value = BankData(560)
        h1Sbeam2NumericUpDown.Value = BankData(561)
        b2Sbeam2NumericUpDown.Value = BankData(562)
        h2Sbeam2NumericUpDown.Value = BankData(563)
        t1Sbeam2NumericUpDown.Value = BankData(564)
        n1Sbeam2NumericUpDown.Value = BankData(565)
        b1pBeam2NumericUpDown.Value = BankData(570)
        h1pBeam2NumericUpDown.Value = BankData(571)
        t1pBeam2NumericUpDown.Value = BankData(572)

        'Bottom Plate of Beam 2
        b1BottomBeam2NumericUpDown.Value = BankData(580)
        b2BottomBeam2NumericUpDown.Value = BankData(581)
        L1BottomBeam2NumericUpDown.Value = BankData(582)
        L2BottomBeam2NumericUpDown.Value = BankData(583)
        L3BottomBeam2NumericUpDown.Value = BankData(584)
        LBottomPlate0Beam2 = BankData(582) + BankData(583) + BankData(584)
        t1BottomBeam2NumericUpDown.Value = BankData(585)

        'Angle
        AngleWebLengthBeam2NumericUpDown.Value = BankData(587)
        AngleLengthTopBeam2NumericUpDown.Value = BankData(588)
        AngleLengthBottomBeam2NumericUpDown.Value = BankData(589)

        If BankData(590) = 1 Then Plate1Beam2CheckBox.Checked = True Else Plate1Beam2CheckBox.Checked = False
        If BankData(591) = 1 Then Plate0Beam2CheckBox.Checked = True Else Plate0Beam2CheckBox.Checked = False
        If BankData(592) = 1 Then Plate2Beam2CheckBox.Checked = True Else Plate2Beam2CheckBox.Checked = False
        If BankData(593) = 1 Then Plate3Beam2CheckBox.Checked = True Else Plate3Beam2CheckBox.Checked = False
        If BankData(594) = 1 Then Plate4Beam2CheckBox.Checked = True Else Plate4Beam2CheckBox.Checked = False
        If BankData(595) = 1 Then Plate5Beam2CheckBox.Checked = True Else Plate5Beam2CheckBox.Checked = False
        ' Beams 2 and 4 drive the TopLeft and BottomLeft angle controls where beams 1 and 3 drive
        ' TopRight and BottomRight, at the same slot offsets.
        If BankData(596) = 1 Then AngleTopLeftBeam2CheckBox.Checked = True : AngleTopLeftBeam2Button.Visible = True Else AngleTopLeftBeam2CheckBox.Checked = False : AngleTopLeftBeam2Button.Visible = False
        If BankData(597) = 1 Then AngleBottomLeftBeam2CheckBox.Checked = True : AngleBottomLeftBeam2Button.Visible = True Else AngleBottomLeftBeam2CheckBox.Checked = False : AngleBottomLeftBeam2Button.Visible = False
        If BankData(598) = 1 Then AngleWebBeam2CheckBox.Checked = True : AngleWebBeam2Button.Visible = True Else AngleWebBeam2CheckBox.Checked = False : AngleWebBeam2Button.Visible = False
        If BankData(599) = 1 Then Plate6Beam2CheckBox.Checked = True Else Plate6Beam2CheckBox.Checked = False

        'Beam 3 

        If BankData(609) = 1 Then Beam3TypeIPB()
        ' Beam 3 repeats the layout in the 600s, starting with type slots 609 to 613.
        If BankData(610) = 1 Then Beam3TypeIPE()
        If BankData(611) = 1 Then Beam3Type2IPE()
        If BankData(612) = 1 Then Beam3TypeBOX()
        If BankData(613) = 1 Then Beam3TypeI()
        bFPlateBeam3NumericUpDown.Maximum = 2500
        bFPlateBeam3NumericUpDown.Minimum = 0
        hWPlateBeam3NumericUpDown.Maximum = 2500

        bFPlateBeam3NumericUpDown.Value = BankData(617)
        tFPlateBeam3NumericUpDown.Value = BankData(618)
        hWPlateBeam3NumericUpDown.Value = BankData(619)
        tWPlateBeam3NumericUpDown.Value = BankData(620)
        bFboxIBeam3NumericUpDown.Value = BankData(621)
        tFboxIBeam3NumericUpDown.Value = BankData(622)
        hWboxIBeam3NumericUpDown.Value = BankData(623)
        tWboxIBeam3NumericUpDown.Value = BankData(624)
        tWboxImBeam3NumericUpDown.Value = BankData(625)

        GapXBeam3NumericUpDown.Value = BankData(626)
        LevelYBeam3NumericUpDown.Value = BankData(627)
        'Top Plate of Beam 3
        b1TopBeam3NumericUpDown.Value = BankData(650)
        b2TopBeam3NumericUpDown.Value = BankData(651)
        L1TopBeam3NumericUpDown.Value = BankData(652)
        L2TopBeam3NumericUpDown.Value = BankData(653)
        L3TopBeam3NumericUpDown.Value = BankData(654)
        LTopPlate1Beam3 = BankData(652) + BankData(653) + BankData(654)
        t1TopBeam3NumericUpDown.Value = BankData(655)
        b1Sbeam3NumericUpDown.Value = BankData(660)
        h1Sbeam3NumericUpDown.Value = BankData(661)
        b2Sbeam3NumericUpDown.Value = BankData(662)
        h2Sbeam3NumericUpDown.Value = BankData(663)
        t1Sbeam3NumericUpDown.Value = BankData(664)
        n1Sbeam3NumericUpDown.Value = BankData(665)
        b1pBeam3NumericUpDown.Value = BankData(670)
        h1pBeam3NumericUpDown.Value = BankData(671)
        t1pBeam3NumericUpDown.Value = BankData(672)

        'Bottom Plate of Beam 3
        b1BottomBeam3NumericUpDown.Value = BankData(680)
        b2BottomBeam3NumericUpDown.Value = BankData(681)
        L1BottomBeam3NumericUpDown.Value = BankData(682)
        L2BottomBeam3NumericUpDown.Value = BankData(683)
        L3BottomBeam3NumericUpDown.Value = BankData(684)
        LBottomPlate0Beam3 = BankData(682) + BankData(683) + BankData(684)
        t1BottomBeam3NumericUpDown.Value = BankData(685)

        'Angle
        AngleWebLengthBeam3NumericUpDown.Value = BankData(687)
        AngleLengthTopBeam3NumericUpDown.Value = BankData(688)
        AngleLengthBottomBeam3NumericUpDown.Value = BankData(689)

        If BankData(690) = 1 Then Plate1Beam3CheckBox.Checked = True Else Plate1Beam3CheckBox.Checked = False
        If BankData(691) = 1 Then Plate0Beam3CheckBox.Checked = True Else Plate0Beam3CheckBox.Checked = False
        If BankData(692) = 1 Then Plate2Beam3CheckBox.Checked = True Else Plate2Beam3CheckBox.Checked = False
        If BankData(693) = 1 Then Plate3Beam3CheckBox.Checked = True Else Plate3Beam3CheckBox.Checked = False
        If BankData(694) = 1 Then Plate4Beam3CheckBox.Checked = True Else Plate4Beam3CheckBox.Checked = False
        If BankData(695) = 1 Then Plate5Beam3CheckBox.Checked = True Else Plate5Beam3CheckBox.Checked = False
        If BankData(696) = 1 Then AngleTopRightBeam3CheckBox.Checked = True : AngleTopRightBeam3Button.Visible = True Else AngleTopRightBeam3CheckBox.Checked = False : AngleTopRightBeam3Button.Visible = False
        If BankData(697) = 1 Then AngleBottomRightBeam3CheckBox.Checked = True : AngleBottomRightBeam3Button.Visible = True Else AngleBottomRightBeam3CheckBox.Checked = False : AngleBottomRightBeam3Button.Visible = False
        If BankData(698) = 1 Then AngleWebBeam3CheckBox.Checked = True : AngleWebBeam3Button.Visible = True Else AngleWebBeam3CheckBox.Checked = False : AngleWebBeam3Button.Visible = False
        If BankData(699) = 1 Then Plate6Beam3CheckBox.Checked = True Else Plate6Beam3CheckBox.Checked = False


        'Beam 4

        If BankData(709) = 1 Then Beam4TypeIPB()
        ' Beam 4 repeats it in the 700s, with type slots 709 to 713.
        If BankData(710) = 1 Then Beam4TypeIPE()
        If BankData(711) = 1 Then Beam4Type2IPE()
        If BankData(712) = 1 Then Beam4TypeBOX()
        If BankData(713) = 1 Then Beam4TypeI()
        bFPlateBeam4NumericUpDown.Maximum = 2500
        bFPlateBeam4NumericUpDown.Minimum = 0
        hWPlateBeam4NumericUpDown.Maximum = 2500

        bFPlateBeam4NumericUpDown.Value = BankData(717)
        tFPlateBeam4NumericUpDown.Value = BankData(718)
        hWPlateBeam4NumericUpDown.Value = BankData(719)
        tWPlateBeam4NumericUpDown.Value = BankData(720)
        bFboxIBeam4NumericUpDown.Value = BankData(721)
        tFboxIBeam4NumericUpDown.Value = BankData(722)
        hWboxIBeam4NumericUpDown.Value = BankData(723)
        tWboxIBeam4NumericUpDown.Value = BankData(724)
        tWboxImBeam4NumericUpDown.Value = BankData(725)

        GapXBeam4NumericUpDown.Value = BankData(726)
        LevelYBeam4NumericUpDown.Value = BankData(727)
        'Top Plate of Beam 4
        b1TopBeam4NumericUpDown.Value = BankData(750)
        b2TopBeam4NumericUpDown.Value = BankData(751)
        L1TopBeam4NumericUpDown.Value = BankData(752)
        L2TopBeam4NumericUpDown.Value = BankData(753)
        L3TopBeam4NumericUpDown.Value = BankData(754)
        LTopPlate1Beam4 = BankData(752) + BankData(753) + BankData(754)
        t1TopBeam4NumericUpDown.Value = BankData(755)
        b1Sbeam4NumericUpDown.Value = BankData(760)
        h1Sbeam4NumericUpDown.Value = BankData(761)
        b2Sbeam4NumericUpDown.Value = BankData(762)
        h2Sbeam4NumericUpDown.Value = BankData(763)
        t1Sbeam4NumericUpDown.Value = BankData(764)
        n1Sbeam4NumericUpDown.Value = BankData(765)
        b1pBeam4NumericUpDown.Value = BankData(770)
        h1pBeam4NumericUpDown.Value = BankData(771)
        t1pBeam4NumericUpDown.Value = BankData(772)

        'Bottom Plate of Beam 4
        b1BottomBeam4NumericUpDown.Value = BankData(780)
        b2BottomBeam4NumericUpDown.Value = BankData(781)
        L1BottomBeam4NumericUpDown.Value = BankData(782)
        L2BottomBeam4NumericUpDown.Value = BankData(783)
        L3BottomBeam4NumericUpDown.Value = BankData(784)
        LBottomPlate0Beam4 = BankData(782) + BankData(783) + BankData(784)
        t1BottomBeam4NumericUpDown.Value = BankData(785)

        'Angle
        AngleWebLengthBeam4NumericUpDown.Value = BankData(787)
        AngleLengthTopBeam4NumericUpDown.Value = BankData(788)
        AngleLengthBottomBeam4NumericUpDown.Value = BankData(789)

        If BankData(790) = 1 Then Plate1Beam4CheckBox.Checked = True Else Plate1Beam4CheckBox.Checked = False
        If BankData(791) = 1 Then Plate0Beam4CheckBox.Checked = True Else Plate0Beam4CheckBox.Checked = False
        If BankData(792) = 1 Then Plate2Beam4CheckBox.Checked = True Else Plate2Beam4CheckBox.Checked = False
        If BankData(793) = 1 Then Plate3Beam4CheckBox.Checked = True Else Plate3Beam4CheckBox.Checked = False
        If BankData(794) = 1 Then Plate4Beam4CheckBox.Checked = True Else Plate4Beam4CheckBox.Checked = False
        If BankData(795) = 1 Then Plate5Beam4CheckBox.Checked = True Else Plate5Beam4CheckBox.Checked = False
        If BankData(796) = 1 Then AngleTopLeftBeam4CheckBox.Checked = True : AngleTopLeftBeam4Button.Visible = True Else AngleTopLeftBeam4CheckBox.Checked = False : AngleTopLeftBeam4Button.Visible = False
        If BankData(797) = 1 Then AngleBottomLeftBeam4CheckBox.Checked = True : AngleBottomLeftBeam4Button.Visible = True Else AngleBottomLeftBeam4CheckBox.Checked = False : AngleBottomLeftBeam4Button.Visible = False
        If BankData(798) = 1 Then AngleWebBeam4CheckBox.Checked = True : AngleWebBeam4Button.Visible = True Else AngleWebBeam4CheckBox.Checked = False : AngleWebBeam4Button.Visible = False
        If BankData(799) = 1 Then Plate6Beam4CheckBox.Checked = True Else Plate6Beam4CheckBox.Checked = False


        ' The four title-block text fields come from slots 801 to 804.
        Project.Text = BankData(801)
        Consulting.Text = BankData(802)
        Titel.Text = BankData(803)
        nDWG.Text = BankData(804)

        ' Every plate and angle button of beam 1 is unchecked first, so none keeps a checked state
        ' from the design shown before. Then each routine whose slot in 810 to 819 equals 1 is
        ' called, in slot order.
        Plate0Beam1ToolStripButton.Checked = False
        Plate1Beam1ToolStripButton.Checked = False
        Plate2Beam1ToolStripButton.Checked = False
        Plate3Beam1ToolStripButton.Checked = False
        Plate4Beam1ToolStripButton.Checked = False
        Plate5Beam1ToolStripButton.Checked = False
        AngleTopRightBeam1Button.Checked = False
        AngleBottomRightBeam1Button.Checked = False
        AngleWebBeam1Button.Checked = False
        Plate6Beam1ToolStripButton.Checked = False

        ' These action slots follow a different order from the check-box slots 390 to 399. Here
        ' 810 is Plate0 and 811 Plate1, 814 calls StiffnerBeam1, and the angle routines sit at
        ' 815, 816 and 818 with Plate5 between them. Beam n uses 800 + 10n onward.
        If BankData(810) = 1 Then Call Plate0Beam1()
        If BankData(811) = 1 Then Call Plate1Beam1()
        If BankData(812) = 1 Then Call Plate2Beam1()
        If BankData(813) = 1 Then Call Plate3Beam1()
        If BankData(814) = 1 Then Call StiffnerBeam1()
        If BankData(815) = 1 Then Call AngleTopRightBeam1()
        If BankData(816) = 1 Then Call AngleBottomRightBeam1()
        If BankData(817) = 1 Then Call Plate5Beam1()
        If BankData(818) = 1 Then Call AngleWebBeam1()
        If BankData(819) = 1 Then Call Plate6Beam1()

        ' Beam 2 repeats the same clear-then-call pattern at slots 820 to 829, with its left-hand
        ' angle buttons.
        Plate0Beam2ToolStripButton.Checked = False
        Plate1Beam2ToolStripButton.Checked = False
        Plate2Beam2ToolStripButton.Checked = False
        Plate3Beam2ToolStripButton.Checked = False
        Plate4Beam2ToolStripButton.Checked = False
        Plate5Beam2ToolStripButton.Checked = False
        AngleTopLeftBeam2Button.Checked = False
        AngleBottomLeftBeam2Button.Checked = False
        AngleWebBeam2Button.Checked = False
        Plate6Beam2ToolStripButton.Checked = False

        If BankData(820) = 1 Then Call Plate0Beam2()
        If BankData(821) = 1 Then Call Plate1Beam2()
        If BankData(822) = 1 Then Call Plate2Beam2()
        If BankData(823) = 1 Then Call Plate3Beam2()
        If BankData(824) = 1 Then Call StiffnerBeam2()
        If BankData(825) = 1 Then Call AngleTopLeftBeam2()
        If BankData(826) = 1 Then Call AngleBottomLeftBeam2()
        If BankData(827) = 1 Then Call Plate5Beam2()
        If BankData(828) = 1 Then Call AngleWebBeam2()
        If BankData(829) = 1 Then Call Plate6Beam2()

        ' Beam 3 uses slots 830 to 839 in the same order.
        Plate0Beam3ToolStripButton.Checked = False
        Plate1Beam3ToolStripButton.Checked = False
        Plate2Beam3ToolStripButton.Checked = False
        Plate3Beam3ToolStripButton.Checked = False
        Plate4Beam3ToolStripButton.Checked = False
        Plate5Beam3ToolStripButton.Checked = False
        AngleTopRightBeam3Button.Checked = False
        AngleBottomRightBeam3Button.Checked = False
        AngleWebBeam3Button.Checked = False
        Plate6Beam3ToolStripButton.Checked = False

        If BankData(830) = 1 Then Call Plate0Beam3()
        If BankData(831) = 1 Then Call Plate1Beam3()
        If BankData(832) = 1 Then Call Plate2Beam3()
        If BankData(833) = 1 Then Call Plate3Beam3()
        If BankData(834) = 1 Then Call StiffnerBeam3()
        If BankData(835) = 1 Then Call AngleTopRightBeam3()
        If BankData(836) = 1 Then Call AngleBottomRightBeam3()
        If BankData(837) = 1 Then Call Plate5Beam3()
        If BankData(838) = 1 Then Call AngleWebBeam3()
        If BankData(839) = 1 Then Call Plate6Beam3()

        ' Beam 4 uses slots 840 to 849, again with left-hand angle buttons.
        Plate0Beam4ToolStripButton.Checked = False
        Plate1Beam4ToolStripButton.Checked = False
        Plate2Beam4ToolStripButton.Checked = False
        Plate3Beam4ToolStripButton.Checked = False
        Plate4Beam4ToolStripButton.Checked = False
        Plate5Beam4ToolStripButton.Checked = False
        AngleTopLeftBeam4Button.Checked = False
        AngleBottomLeftBeam4Button.Checked = False
        AngleWebBeam4Button.Checked = False
        Plate6Beam4ToolStripButton.Checked = False

        If BankData(840) = 1 Then Call Plate0Beam4()
        If BankData(841) = 1 Then Call Plate1Beam4()
        If BankData(842) = 1 Then Call Plate2Beam4()
        If BankData(843) = 1 Then Call Plate3Beam4()
        If BankData(844) = 1 Then Call StiffnerBeam4()
        If BankData(845) = 1 Then Call AngleTopLeftBeam4()
        If BankData(846) = 1 Then Call AngleBottomLeftBeam4()
        If BankData(847) = 1 Then Call Plate5Beam4()
        If BankData(848) = 1 Then Call AngleWebBeam4()
        If BankData(849) = 1 Then Call Plate6Beam4()

        'Scale View
        MenuItemScale1En.Checked = False
        MenuItemScale2En.Checked = False
        MenuItemScale3En.Checked = False
        MenuItemScale4En.Checked = False
        MenuItemScale5En.Checked = False
        MenuItemScale6En.Checked = False
        MenuItemScale8En.Checked = False
        MenuItemScale10En.Checked = False
        MenuItemScale15En.Checked = False
        MenuItemScale20En.Checked = False
        MenuItemScale25En.Checked = False

        If BankData(901) = 1 Then Call Scale1()
        If BankData(902) = 1 Then Call Scale2()
        If BankData(903) = 1 Then Call Scale3()
        If BankData(904) = 1 Then Call Scale4()
        If BankData(905) = 1 Then Call Scale5()
        If BankData(906) = 1 Then Call Scale6()
        If BankData(907) = 1 Then Call Scale8()
        If BankData(908) = 1 Then Call Scale10()
        If BankData(909) = 1 Then Call Scale15()
        If BankData(910) = 1 Then Call Scale20()
        If BankData(911) = 1 Then Call Scale25()

        ' PageSettings is a class, so PagesetupPrintDraw refers to the dialog's own settings
        ' object and the changes below are made on it. Margins are in hundredths of an inch.
        Dim PagesetupPrintDraw As PageSettings = DrawingPageSetupDialog.PageSettings

        PagesetupPrintDraw.Margins.Left = BankData(920)
        PagesetupPrintDraw.Margins.Right = BankData(921)
        PagesetupPrintDraw.Margins.Top = BankData(922)
        PagesetupPrintDraw.Margins.Bottom = BankData(923)
        ' The stored paper index is kept in DrawPaperIndex and picks an entry of the current
        ' printer's PaperSizes collection. It must be valid for the printer installed now, since
        ' an index outside that collection throws.
        DrawPaperIndex = BankData(924)
        PagesetupPrintDraw.PaperSize = PrintDraw.PrinterSettings.PaperSizes(CInt(DrawPaperIndex))
        ' Only 1 and 0 change the orientation; any other value leaves Landscape as it was, unlike
        ' the flags elsewhere, where anything but 1 means off.
        If BankData(925) = 1 Then PagesetupPrintDraw.Landscape = True
        If BankData(925) = 0 Then PagesetupPrintDraw.Landscape = False
        ' RawKind from slot 927 is written onto the PaperSize chosen just above, so the index
        ' lookup must come first.
        PagesetupPrintDraw.PaperSize.RawKind = BankData(927)

        ' The calculation printout repeats the drawing page setup ten slots higher, 930 to 937,
        ' with CalPaperIndex in place of DrawPaperIndex.
        Dim PagesetupPrintCalculation As PageSettings = CalculationPageSetupDialog.PageSettings
        PagesetupPrintCalculation.Margins.Left = BankData(930)
        PagesetupPrintCalculation.Margins.Right = BankData(931)
        PagesetupPrintCalculation.Margins.Top = BankData(932)
        PagesetupPrintCalculation.Margins.Bottom = BankData(933)
        CalPaperIndex = BankData(934)
        PagesetupPrintCalculation.PaperSize = PrintCalculation.PrinterSettings.PaperSizes(CInt(CalPaperIndex))
        If BankData(935) = 1 Then PagesetupPrintCalculation.Landscape = True
        If BankData(935) = 0 Then PagesetupPrintCalculation.Landscape = False
        PagesetupPrintCalculation.PaperSize.RawKind = BankData(937)

        ' K1 and K2 take slots 990 and 991.
        K1.Value = BankData(990)
        K2.Value = BankData(991)


        ' mkhControl1 goes to 2 only after every value is restored.
        mkhControl1 = 2
        ' solsalioControl1 is set to 2 at the same moment.
        solsalioControl1 = 2

        ' With the design in, the sections set the plate limits that the 2500 above lifted, and
        ' the box web caps the box flange again. A stored plate beyond its limit is clamped.
        If BankData(109) = 1 Then IPBColumn(ColumnIPBComboBox.SelectedIndex)
        If BankData(110) = 1 Or BankData(111) = 1 Then IPEColumn(ColumnIPEComboBox.SelectedIndex)
        ' Example: with the box web height at 300 and a stored flange width of 400, the flange
        ' width drops to 300.
        bFboxIColumnNumericUpDown.Maximum = hWboxIColumnNumericUpDown.Value
        ' Beams get no matching box cap. Only their IPB or IPE section routine runs, chosen by the
        ' same type slots tested earlier.
        If BankData(309) = 1 Then IPBBeam1(IPBBeam1ComboBox.SelectedIndex)
        If BankData(310) = 1 Or BankData(311) = 1 Then IPEBeam1(IPEBeam1ComboBox.SelectedIndex)
        If BankData(509) = 1 Then IPBBeam2(IPBBeam2ComboBox.SelectedIndex)
        If BankData(510) = 1 Or BankData(511) = 1 Then IPEBeam2(IPEBeam2ComboBox.SelectedIndex)
        If BankData(609) = 1 Then IPBBeam3(IPBBeam3ComboBox.SelectedIndex)
        If BankData(610) = 1 Or BankData(611) = 1 Then IPEBeam3(IPEBeam3ComboBox.SelectedIndex)
        If BankData(709) = 1 Then IPBBeam4(IPBBeam4ComboBox.SelectedIndex)
        If BankData(710) = 1 Or BankData(711) = 1 Then IPEBeam4(IPEBeam4ComboBox.SelectedIndex)

        ' This runs after every control assignment and limit, so Control ends equal to BankData
        ' over 1..Ndata no matter what was written to it earlier. Control needs at least Ndata + 1
        ' slots, and slot 0 is not copied.
        For i As Integer = 1 To Ndata
            Control(i) = BankData(i)
        Next i

        ' ChangedAll is called last, once mkhControl1 is 2 and Control mirrors BankData.
        Call ChangedAll()

    End Sub

End Class
