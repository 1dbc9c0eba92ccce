' Restores a saved base-plate design from the BankData array into the form. NewData2 reads fixed
' slot numbers and writes them into numeric and combo controls, menu and toolbar check states,
' print page settings, title-block text boxes and Single fields. Flag slots choose which scale and
' column-type procedures to call. After every slot is applied it calls SetData, AncerGroups,
' PreParation_BasePlateHole and Limitation23, then copies slots 1 to Ndata into Control.
' mkhControl2 is 1 for the whole load and becomes 2 only when it finishes, and BankData must be
' filled before the call.
Imports System.Drawing.Printing

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each slot has a fixed meaning that no header or count checks, so a shifted array loads
    ''' silently wrong values. Assigning a value outside a NumericUpDown's Minimum/Maximum throws
    ''' ArgumentOutOfRangeException and stops the load partway, leaving earlier controls changed and
    ''' later ones untouched.
    ''' </summary>
    Public Sub NewData2()
        ' Stays 1 until the final line sets it to 2, so if any assignment below throws,
        ' mkhControl2 is left at 1.
        mkhControl2 = 1

        ' The two location controls are disabled here and re-enabled only after their values are
        ' assigned, so they stay disabled while the plate sizes and combo indexes are written.
        ColumnLocation2_NumericUpDown.Enabled = False
        ColLocation2.Enabled = False
        ColumnLocation3_NumericUpDown.Enabled = True
        ColLocation3.Enabled = True
        GroupBox14.Visible = True
        Column_IPE_ComboBox.Enabled = True
        SectinNumber.Enabled = True

        ' Each plate dimension is written twice: to its control, and through CSng to a Single
        ' field. Both must be kept when slots change.
        bPlateNumericUpDown.Value = BankData(1)
        bPlate = CSng(BankData(1))
        dPlateNumericUpDown.Value = BankData(2)
        dPlate = CSng(BankData(2))
        tPlateNumericUpDown.Value = BankData(3)
        tPlate = CSng(BankData(3))

        ' SelectedIndex must be -1 or a valid item index, or it throws. The IPE combo reads slot
        ' 114, far from slot 4 used by the IPB combo.
        Column_IPB_ComboBox.SelectedIndex = BankData(4)
        Column_IPE_ComboBox.SelectedIndex = BankData(114)

        ' Slots 5 and 6 are the column position, copied into xColumn and yColumn as Singles after
        ' each control is set and re-enabled.
        ColumnLocation2_NumericUpDown.Value = BankData(5)
        ColumnLocation2_NumericUpDown.Enabled = True
        ColLocation2.Enabled = True
        xColumn = CSng(BankData(5))

        ColumnLocation3_NumericUpDown.Value = BankData(6)
        ColumnLocation3_NumericUpDown.Enabled = True
        ColLocation3.Enabled = True
        yColumn = CSng(BankData(6))

        ' Slots 7 to 23 fill the stiffener controls in order, except slot 23 (tp2s3), which is
        ' applied after the "b" group below.
        bs2_NumericUpDownL.Value = BankData(7)
        hs2_NumericUpDownL.Value = BankData(8)
        ts2NumericUpDownL.Value = BankData(9)
        b1s2_NumericUpDown.Value = BankData(10)
        h1s2_NumericUpDown.Value = BankData(11)
        b2s2_NumericUpDown.Value = BankData(12)
        h2s2_NumericUpDown.Value = BankData(13)

        bp1s3_NumericUpDown.Value = BankData(14)
        hp1s3_NumericUpDown.Value = BankData(15)
        b1s3_NumericUpDown.Value = BankData(16)
        h1s3_NumericUpDown.Value = BankData(17)
        tp1s3_NumericUpDown.Value = BankData(18)

        bp2s3_NumericUpDown.Value = BankData(19)
        hp2s3_NumericUpDown.Value = BankData(20)
        b2s3_NumericUpDown.Value = BankData(21)
        h2s3_NumericUpDown.Value = BankData(22)

        ' The "b" variant reads slots 190 to 194 and then 197 to 198, so slots 195 and 196 are not
        ' read here.
        bp1s3b_NumericUpDown.Value = BankData(190)
        hp1s3b_NumericUpDown.Value = BankData(191)
        b1s3b_NumericUpDown.Value = BankData(192)
        h1s3b_NumericUpDown.Value = BankData(193)
        tp1s3b_NumericUpDown.Value = BankData(194)
        b2s3b_NumericUpDown.Value = BankData(197)
        h2s3b_NumericUpDown.Value = BankData(198)

        tp2s3_NumericUpDown.Value = BankData(23)

        dTorNumericUpDown.Value = BankData(24)
        dxL_NumericUpDown.Value = BankData(25)
        dxR_NumericUpDown.Value = BankData(26)
        dyT_NumericUpDown.Value = BankData(27)
        dyB_NumericUpDown.Value = BankData(28)
        nXholeNumericUpDown.Value = BankData(29)
        nYholeNumericUpDown.Value = BankData(30)

        ' Bracket 1 does not read its slots in order (37, 35, 31, 32, 33, 36, 34 for h1, h2, b, h,
        ' t, b1, b2). Brackets 2 to 4 each take seven consecutive slots: 38–44, 45–51 and 52–58.
        br1h1_NumericUpDown.Value = BankData(37)
        br1h2_NumericUpDown.Value = BankData(35)
        br1b_NumericUpDown.Value = BankData(31)
        br1h_NumericUpDown.Value = BankData(32)
        br1t_NumericUpDown.Value = BankData(33)
        br1b1_NumericUpDown.Value = BankData(36)
        br1b2_NumericUpDown.Value = BankData(34)

        br2b_NumericUpDown.Value = BankData(38)
        br2h_NumericUpDown.Value = BankData(39)
        br2t_NumericUpDown.Value = BankData(40)
        br2b2_NumericUpDown.Value = BankData(41)
        br2h2_NumericUpDown.Value = BankData(42)
        br2b1_NumericUpDown.Value = BankData(43)
        br2h1_NumericUpDown.Value = BankData(44)

        br3b_NumericUpDown.Value = BankData(45)
        br3h_NumericUpDown.Value = BankData(46)
        br3t_NumericUpDown.Value = BankData(47)
        br3b2_NumericUpDown.Value = BankData(48)
        br3h2_NumericUpDown.Value = BankData(49)
        br3b1_NumericUpDown.Value = BankData(50)
        br3h1_NumericUpDown.Value = BankData(51)

        br4b_NumericUpDown.Value = BankData(52)
        br4h_NumericUpDown.Value = BankData(53)
        br4t_NumericUpDown.Value = BankData(54)
        br4b2_NumericUpDown.Value = BankData(55)
        br4h2_NumericUpDown.Value = BankData(56)
        br4b1_NumericUpDown.Value = BankData(57)
        br4h1_NumericUpDown.Value = BankData(58)

        xFrame1_NumericUpDown.Value = BankData(59)
        yFrame1_NumericUpDown.Value = BankData(60)
        xFrame2_NumericUpDown.Value = BankData(61)
        yFrame2_NumericUpDown.Value = BankData(62)
        xFrame3_NumericUpDown.Value = BankData(63)
        yFrame3_NumericUpDown.Value = BankData(64)
        xFrame4_NumericUpDown.Value = BankData(65)
        yFrame4_NumericUpDown.Value = BankData(66)

        ' Slots 67 to 80 are seven x/y pairs that only go into Single fields and have no control
        ' on the form.
        xBp23 = CSng(BankData(67))
        yBp23 = CSng(BankData(68))
        xBp13 = CSng(BankData(69))
        yBp13 = CSng(BankData(70))
        xBp12 = CSng(BankData(71))
        yBp12 = CSng(BankData(72))
        xCa = CSng(BankData(73))
        yCa = CSng(BankData(74))
        xS3 = CSng(BankData(75))
        yS3 = CSng(BankData(76))
        xS2 = CSng(BankData(77))
        yS2 = CSng(BankData(78))
        xS1 = CSng(BankData(79))
        yS1 = CSng(BankData(80))

        ' A flag counts as on only when it equals exactly 1, and any other value turns it off.
        ' Each flag sets both the En and Fa menu item and toolbar button, so both language
        ' versions of the UI agree.
        If BankData(81) = 1 Then
            MenuItemBracingLeftEn.Checked = True
            MenuItemBracingLeftFa.Checked = True
            LeftBracingToolStripButtonEn.Checked = True
            LeftBracingToolStripButtonFa.Checked = True
        Else
            MenuItemBracingLeftEn.Checked = False
            MenuItemBracingLeftFa.Checked = False
            LeftBracingToolStripButtonEn.Checked = False
            LeftBracingToolStripButtonFa.Checked = False
        End If

        If BankData(82) = 1 Then
            MenuItemBracingRightEn.Checked = True
            MenuItemBracingRightFa.Checked = True
            RightBracingToolStripButtonEn.Checked = True
            RightBracingToolStripButtonFa.Checked = True
        Else
            MenuItemBracingRightEn.Checked = False
            MenuItemBracingRightFa.Checked = False
            RightBracingToolStripButtonEn.Checked = False
            RightBracingToolStripButtonFa.Checked = False
        End If

        If BankData(83) = 1 Then
            MenuItemBracingTopEn.Checked = True
            MenuItemBracingTopFa.Checked = True
            TopBracingToolStripButtonEn.Checked = True
            TopBracingToolStripButtonFa.Checked = True
        Else
            MenuItemBracingTopEn.Checked = False
            MenuItemBracingTopFa.Checked = False
            TopBracingToolStripButtonEn.Checked = False
            TopBracingToolStripButtonFa.Checked = False
        End If

        If BankData(84) = 1 Then
            MenuItemBracingBottomEn.Checked = True
            MenuItemBracingBottomFa.Checked = True
            BottomBracingToolStripButtonEn.Checked = True
            BottomBracingToolStripButtonFa.Checked = True
        Else
            MenuItemBracingBottomEn.Checked = False
            MenuItemBracingBottomFa.Checked = False
            BottomBracingToolStripButtonEn.Checked = False
            BottomBracingToolStripButtonFa.Checked = False
        End If

        If BankData(85) = 1 Then
            MenuItemBGuideLineEn.Checked = True
            MenuItemBGuideLineFa.Checked = True
        Else
            MenuItemBGuideLineEn.Checked = False
            MenuItemBGuideLineFa.Checked = False
        End If

        ' All eleven scale items are cleared first. Each flagged slot then calls its Scale
        ' procedure, in the order 91, 92, 98, 99, 93, 162, 163, 94, 100, 95, 96. If several flags
        ' are 1, each procedure runs and the last one runs last. If none are 1, every scale item
        ' stays unchecked.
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

        If BankData(91) = 1 Then Scale1()
        If BankData(92) = 1 Then Scale2()
        If BankData(98) = 1 Then Scale3()
        If BankData(99) = 1 Then Scale4()
        If BankData(93) = 1 Then Scale5()
        If BankData(162) = 1 Then Scale6()
        If BankData(163) = 1 Then Scale8()
        If BankData(94) = 1 Then Scale10()
        If BankData(100) = 1 Then Scale15()
        If BankData(95) = 1 Then Scale20()
        If BankData(96) = 1 Then Scale25()
        ' Grid lines are on only when slot 97 equals 1.
        If BankData(97) = 1 Then
            MenuItemGridLineEn.Checked = True
            MenuItemGridLineFa.Checked = True
        Else
            MenuItemGridLineEn.Checked = False
            MenuItemGridLineFa.Checked = False
        End If

        ' Slots 101 to 108 are four bracket x/y pairs, stored only in fields.
        xBr1 = CSng(BankData(101))
        yBr1 = CSng(BankData(102))
        xBr2 = CSng(BankData(103))
        yBr2 = CSng(BankData(104))
        xBr3 = CSng(BankData(105))
        yBr3 = CSng(BankData(106))
        xBr4 = CSng(BankData(107))
        yBr4 = CSng(BankData(108))

        ' Column type works like scale: every slot equal to 1 calls its procedure in the order
        ' 109, 116, 110, 111, 112, 113, 154. Nothing resets the type when no slot is 1.
        If BankData(109) = 1 Then ColumnTypeIPB()
        If BankData(116) = 1 Then ColumnTypeIPE()
        If BankData(110) = 1 Then ColumnType2IPE()
        If BankData(111) = 1 Then ColumnType3IPE()
        If BankData(112) = 1 Then ColumnTypeBox()
        If BankData(113) = 1 Then ColumnTypeI()
        If BankData(154) = 1 Then ColumnTypePlusI()

        DistNumericUpDown.Value = BankData(115)

        bFPlate_NumericUpDown.Value = BankData(117)
        tFPlateNumericUpDown.Value = BankData(118)
        hWPlate_NumericUpDown.Value = BankData(119)
        tWPlateNumericUpDown.Value = BankData(120)

        bFboxINumericUpDown.Value = BankData(121)
        tFboxINumericUpDown.Value = BankData(122)
        hWboxI_NumericUpDown.Value = BankData(123)
        tWboxINumericUpDown.Value = BankData(124)
        tWboxImNumericUpDown.Value = BankData(127)

        ' Turning the main stiffener off also disables the secondary stiffener buttons. Slot 129
        ' below still sets their Checked state, even while they are disabled.
        If BankData(128) = 1 Then
            MainStiffnerToolStripEn.Checked = True
            MainStiffnerToolStripFa.Checked = True
            MainStiffnerToolStripButtonEn.Checked = True
            MainStiffnerToolStripButtonFa.Checked = True
            SecondaryStiffnerToolStripButtonEn.Enabled = True
            SecondaryStiffnerToolStripButtonFa.Enabled = True
        Else
            MainStiffnerToolStripEn.Checked = False
            MainStiffnerToolStripFa.Checked = False
            MainStiffnerToolStripButtonEn.Checked = False
            MainStiffnerToolStripButtonFa.Checked = False
            SecondaryStiffnerToolStripButtonEn.Enabled = False
            SecondaryStiffnerToolStripButtonFa.Enabled = False
        End If

        If BankData(129) = 1 Then
            SecondaryStiffnerToolStripEn.Checked = True
            SecondaryStiffnerToolStripFa.Checked = True
            SecondaryStiffnerToolStripButtonEn.Checked = True
            SecondaryStiffnerToolStripButtonFa.Checked = True
        Else
            SecondaryStiffnerToolStripEn.Checked = False
            SecondaryStiffnerToolStripFa.Checked = False
            SecondaryStiffnerToolStripButtonEn.Checked = False
            SecondaryStiffnerToolStripButtonFa.Checked = False
        End If

        ' The loads come from slots 130–132 and 136–137, with 133–135 in between. Like the plate
        ' sizes, each is written to a control and to a Single field.
        P_NumericUpDown.Value = BankData(130)
        P = CSng(BankData(130))
        M22_NumericUpDown.Value = BankData(131)
        M22 = CSng(BankData(131))
        M33_NumericUpDown.Value = BankData(132)
        M33 = CSng(BankData(132))
        V22_NumericUpDown.Value = BankData(136)
        V22 = CSng(BankData(136))
        V33_NumericUpDown.Value = BankData(137)
        V33 = CSng(BankData(137))

        ' Only the exact values 1.33 and 1 change the check box, and any other value leaves its
        ' current state.
        If BankData(133) = 1.33 Then SeismicEffect.Checked = True
        If BankData(133) = 1 Then SeismicEffect.Checked = False

        Area2_NumericUpDown.Value = BankData(134)
        ' FyPlate 2400 checks St37 and 3600 checks St52. Neither line unchecks anything, and any
        ' other value changes neither box.
        FyPlate = CSng(BankData(135))

        If FyPlate = 2400 Then St37CheckBox.Checked = True
        If FyPlate = 3600 Then St52CheckBox.Checked = True
        ln_NumericUpDown.Value = BankData(138)

        ' Anchor type values 1, 2 and 3 each check one option, and any other value changes none.
        If BankData(139) = 1 Then AncerType1.Checked = True
        If BankData(139) = 2 Then AncerType2.Checked = True
        If BankData(139) = 3 Then AncerType3.Checked = True

        ' These mode fields come from slots 140 to 145. StiffnerMode is overwritten again further
        ' down.
        ModeBp13 = CSng(BankData(140))
        ModeBp12 = CSng(BankData(141))
        ModeS3 = CSng(BankData(142))
        ModeS2 = CSng(BankData(143))
        AncerMode = CSng(BankData(144))
        StiffnerMode = CSng(BankData(145))

        ' Only 1 or 0 change each hole check box, and any other value leaves it as it is.
        If BankData(150) = 1 Then yHoleCheckBox.Checked = True
        If BankData(150) = 0 Then yHoleCheckBox.Checked = False
        If BankData(151) = 1 Then xHoleCheckBox.Checked = True
        If BankData(151) = 0 Then xHoleCheckBox.Checked = False

        dxLR_NumericUpDown.Value = BankData(152)
        dyTB_NumericUpDown.Value = BankData(153)

        If BankData(160) = 1 Then
            LeftAndRigthStiffnerToolStripButtonEn.Checked = True
            LeftAndRigthStiffnerToolStripButtonFa.Checked = True
            LeftAndRigthStiffnerToolStripEn.Checked = True
            LeftAndRigthStiffnerToolStripFa.Checked = True
        Else
            LeftAndRigthStiffnerToolStripButtonEn.Checked = False
            LeftAndRigthStiffnerToolStripButtonFa.Checked = False
            LeftAndRigthStiffnerToolStripEn.Checked = False
            LeftAndRigthStiffnerToolStripFa.Checked = False
        End If

        ' Slot 161 also shows or hides EndStiffnerButton along with the check states.
        If BankData(161) = 1 Then
            TopAndBottomStiffnerToolStripButtonEn.Checked = True
            TopAndBottomStiffnerToolStripButtonFa.Checked = True
            TopAndBottomStiffnerToolStripEn.Checked = True
            TopAndBottomStiffnerToolStripFa.Checked = True
            EndStiffnerButton.Visible = True
        Else
            TopAndBottomStiffnerToolStripButtonEn.Checked = False
            TopAndBottomStiffnerToolStripButtonFa.Checked = False
            TopAndBottomStiffnerToolStripEn.Checked = False
            TopAndBottomStiffnerToolStripFa.Checked = False
            EndStiffnerButton.Visible = False
        End If

        ' Margins come from slots 170 to 173 (PageSettings margins are in hundredths of an inch).
        ' The paper index from slot 174 goes through CSng and then CInt, which rounds half to
        ' even, so 2.5 selects index 2. An index outside PrinterSettings.PaperSizes throws. CBool
        ' makes any nonzero landscape slot True. RawKind from slot 177 is written onto the
        ' PaperSize just assigned, so it is applied after the paper choice.
        With DrawingPageSetupDialog
            .PageSettings.Margins.Left = BankData(170)
            .PageSettings.Margins.Right = BankData(171)
            .PageSettings.Margins.Top = BankData(172)
            .PageSettings.Margins.Bottom = BankData(173)
            DrawPaperIndex = CSng(BankData(174))
            .PageSettings.PaperSize = PrintDraw.PrinterSettings.PaperSizes(CInt(DrawPaperIndex))
            .PageSettings.Landscape = CBool(BankData(175))
            .PageSettings.PaperSize.RawKind = BankData(177)
        End With

        ' Same steps for the calculation printout, using slots 180 to 187 and PrintCalculation's
        ' paper sizes.
        With CalculationPageSetupDialog
            .PageSettings.Margins.Left = BankData(180)
            .PageSettings.Margins.Right = BankData(181)
            .PageSettings.Margins.Top = BankData(182)
            .PageSettings.Margins.Bottom = BankData(183)
            CalPaperIndex = CSng(BankData(184))
            .PageSettings.PaperSize = PrintCalculation.PrinterSettings.PaperSizes(CInt(CalPaperIndex))
            .PageSettings.Landscape = CBool(BankData(185))
            .PageSettings.PaperSize.RawKind = BankData(187)
        End With

        ' Slots 210 to 212 select AISC, IRAN or LRFD. The chosen item gets image 1 and a check,
        ' the others get image 0. If more than one slot is 1, the later block wins (212 over 211
        ' over 210). If none is 1, DesignCode and the menus keep their current state. DesignCode
        ' keeps the leading space written here.
        If BankData(210) = 1 Then
            AISCToolStripMenuItemEn.Image = ImageList.Images(1)
            IRANToolStripMenuItemEn.Image = ImageList.Images(0)
            LRFDToolStripMenuItemEn.Image = ImageList.Images(0)
            AISCToolStripMenuItemFa.Image = ImageList.Images(1)
            IRANToolStripMenuItemFa.Image = ImageList.Images(0)
            LRFDToolStripMenuItemFa.Image = ImageList.Images(0)
            AISCToolStripMenuItemEn.Checked = True
            IRANToolStripMenuItemEn.Checked = False
            LRFDToolStripMenuItemEn.Checked = False
            AISCToolStripMenuItemFa.Checked = True
            IRANToolStripMenuItemFa.Checked = False
            LRFDToolStripMenuItemFa.Checked = False
            DesignCode = " AISC"
        End If
        If BankData(211) = 1 Then
            AISCToolStripMenuItemEn.Image = ImageList.Images(0)
            IRANToolStripMenuItemEn.Image = ImageList.Images(1)
            LRFDToolStripMenuItemEn.Image = ImageList.Images(0)
            AISCToolStripMenuItemFa.Image = ImageList.Images(0)
            IRANToolStripMenuItemFa.Image = ImageList.Images(1)
            LRFDToolStripMenuItemFa.Image = ImageList.Images(0)
            AISCToolStripMenuItemEn.Checked = False
            IRANToolStripMenuItemEn.Checked = True
            LRFDToolStripMenuItemEn.Checked = False
            AISCToolStripMenuItemFa.Checked = False
            IRANToolStripMenuItemFa.Checked = True
            LRFDToolStripMenuItemFa.Checked = False
            DesignCode = " IRAN"
        End If
        If BankData(212) = 1 Then
            AISCToolStripMenuItemEn.Image = ImageList.Images(0)
            IRANToolStripMenuItemEn.Image = ImageList.Images(0)
            LRFDToolStripMenuItemEn.Image = ImageList.Images(1)
            AISCToolStripMenuItemFa.Image = ImageList.Images(0)
            IRANToolStripMenuItemFa.Image = ImageList.Images(0)
            LRFDToolStripMenuItemFa.Image = ImageList.Images(1)
            AISCToolStripMenuItemEn.Checked = False
            IRANToolStripMenuItemEn.Checked = False
            LRFDToolStripMenuItemEn.Checked = True
            AISCToolStripMenuItemFa.Checked = False
            IRANToolStripMenuItemFa.Checked = False
            LRFDToolStripMenuItemFa.Checked = True
            DesignCode = " LRFD"
        End If
        ' Slots 801 to 804 fill the title-block text boxes, converted to text by assignment to
        ' Text.
        Project.Text = BankData(801)
        Consulting.Text = BankData(802)
        Titel.Text = BankData(803)
        nDWG.Text = BankData(804)

        ' Material values come from slots 910 to 916. Str reserves a leading sign space, so an Fu
        ' of 3700 shows as " 3700" in the label.
        Fc = BankData(910)
        Ec = BankData(914)
        CClass = BankData(915)
        Fy = BankData(911)
        Fu = BankData(912)
        Es = BankData(913)
        RClass = BankData(916)
        FuLabel2.Text = Str(Fu)
        FcLabel5.Text = Str(Fc)
        ' This replaces the StiffnerMode read from slot 145 above, so every load ends with
        ' StiffnerMode = 2 whatever was saved.
        StiffnerMode = 2

        ' These helpers run only after every slot has been applied, so they see the fully restored
        ' controls and fields.
        SetData()

        AncerGroups()
        StiffnerLeftButton.Visible = True

        ' Both group boxes are moved to fixed positions, (3, -2) and (3, 158), on every load.
        Dim GroupBox47Location As New Point(3, -2)
        GroupBox47.Location = GroupBox47Location
        Dim GroupBox48Location As New Point(3, 158)
        GroupBox48.Location = GroupBox48Location
        PreParation_BasePlateHole(HolePictureBox)
        Limitation23()

        ' Copies slots 1 to Ndata only. Slot 0 and any slot above Ndata are not copied, and the
        ' copy is taken after all the steps above.
        For i As Integer = 1 To Ndata
            Control(i) = BankData(i)
        Next
        ' Reached only when nothing above has thrown, which marks the load as complete.
        mkhControl2 = 2
    End Sub
End Class
