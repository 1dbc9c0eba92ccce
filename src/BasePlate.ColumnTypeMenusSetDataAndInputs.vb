Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

#Region "Column Type"
    ''' <summary>
    ''' Checks the one chosen column type in the En and Fa menus and tool buttons, hides the others,
    ''' and writes the one-hot type flags that NewData2 reads back (109, 116, 110, 111, 112, 113, 154).
    ''' </summary>
    Sub ColumnTypeChecked(ByVal ColumnTypeIndex As Object, ByVal Button As Object)
        ' The split buttons and the type menus take the chosen button's picture, so both language
        ' bars show the current type.
        Me.ColumnToolStripSplitButtonEn.Image = Button.Image
        Me.ColumnToolStripSplitButtonFa.Image = Button.Image
        Me.ColumnTypeToolStripMenuItemEn.Image = Button.Image
        Me.ColumnTypeToolStripMenuItemFa.Image = Button.Image

        ' Each comparison is True for exactly one index from 1 to 7. Any other index leaves every
        ' item unchecked.
        ColumnTypeIPBToolStripMenuItemEn.Checked = (ColumnTypeIndex = 1)
        ColumnTypeIPEToolStripMenuItemEn.Checked = (ColumnTypeIndex = 2)
        ColumnType2IPEToolStripMenuItemEn.Checked = (ColumnTypeIndex = 3)
        ColumnType3IPEToolStripMenuItemEn.Checked = (ColumnTypeIndex = 4)
        ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = (ColumnTypeIndex = 5)
        ColumnTypePlateGirderIToolStripMenuItemEn.Checked = (ColumnTypeIndex = 6)
        ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = (ColumnTypeIndex = 7)

        ColumnTypeIPBToolStripMenuItemFa.Checked = (ColumnTypeIndex = 1)
        ColumnTypeIPEToolStripMenuItemFa.Checked = (ColumnTypeIndex = 2)
        ColumnType2IPEToolStripMenuItemFa.Checked = (ColumnTypeIndex = 3)
        ColumnType3IPEToolStripMenuItemFa.Checked = (ColumnTypeIndex = 4)
        ColumnTypePlateGirderBoxToolStripMenuItemFa.Checked = (ColumnTypeIndex = 5)
        ColumnTypePlateGirderIToolStripMenuItemFa.Checked = (ColumnTypeIndex = 6)
        ColumnTypePlateGirderPlusIToolStripMenuItemFa.Checked = (ColumnTypeIndex = 7)

        IPBToolStripButtonEn.Checked = (ColumnTypeIndex = 1)
        IPEToolStripButtonEn.Checked = (ColumnTypeIndex = 2)
        IPE2ToolStripButtonEn.Checked = (ColumnTypeIndex = 3)
        IPE3ToolStripButtonEn.Checked = (ColumnTypeIndex = 4)
        BoxToolStripButtonEn.Checked = (ColumnTypeIndex = 5)
        IToolStripButtonEn.Checked = (ColumnTypeIndex = 6)
        PlusIToolStripButtonEn.Checked = (ColumnTypeIndex = 7)

        IPBToolStripButtonFa.Checked = (ColumnTypeIndex = 1)
        IPEToolStripButtonFa.Checked = (ColumnTypeIndex = 2)
        IPE2ToolStripButtonFa.Checked = (ColumnTypeIndex = 3)
        IPE3ToolStripButtonFa.Checked = (ColumnTypeIndex = 4)
        BoxToolStripButtonFa.Checked = (ColumnTypeIndex = 5)
        IToolStripButtonFa.Checked = (ColumnTypeIndex = 6)
        PlusIToolStripButtonFa.Checked = (ColumnTypeIndex = 7)

        ' GroupBox14 holds the rolled-section inputs and GroupBox13 the plate-girder inputs.
        GroupBox14.Visible = (ColumnTypeIndex <= 4)
        ' This line shows the plate-girder group for types 5 to 7 and puts it back at (3, 58) on
        ' each call.
        GroupBox13.Visible = (ColumnTypeIndex > 4)
        GroupBox13.Location = New System.Drawing.Point(3, 58)
        ' The IPB list serves type 1. The IPE list serves types 2 to 4, because 2IPE and 3IPE are
        ' built from IPE sections (their routines call IPEColumn).
        Column_IPB_ComboBox.Visible = (ColumnTypeIndex = 1)
        Column_IPE_ComboBox.Visible = (ColumnTypeIndex > 1 And ColumnTypeIndex <= 4)
        Column_IPB_ComboBox.Enabled = (ColumnTypeIndex = 1)
        Column_IPE_ComboBox.Enabled = (ColumnTypeIndex > 1 And ColumnTypeIndex <= 4)
        SectinNumber.Enabled = (ColumnTypeIndex <= 4)
        ' The spacing inputs matter only for the built-up types 3 and 4, whose width SetData
        ' widens by a11.
        DistNumericUpDown.Enabled = (ColumnTypeIndex = 3 Or ColumnTypeIndex = 4)
        AxisToAxis.Enabled = (ColumnTypeIndex = 3 Or ColumnTypeIndex = 4)
        ' The second web thickness is enabled for the box only.
        tWboxINumericUpDown.Enabled = (ColumnTypeIndex = 5)
        thicknessWeb2.Enabled = (ColumnTypeIndex = 5)

        ' Exactly one of these slots is 1 for indexes 1 to 7. For example, type 3 writes 1 to slot
        ' 110 and 0 to the six others.
        BankData(109) = IIf(ColumnTypeIndex = 1, 1, 0)
        BankData(116) = IIf(ColumnTypeIndex = 2, 1, 0)
        BankData(110) = IIf(ColumnTypeIndex = 3, 1, 0)
        BankData(111) = IIf(ColumnTypeIndex = 4, 1, 0)
        BankData(112) = IIf(ColumnTypeIndex = 5, 1, 0)
        BankData(113) = IIf(ColumnTypeIndex = 6, 1, 0)
        BankData(154) = IIf(ColumnTypeIndex = 7, 1, 0)
    End Sub

    Sub ColumnTypeIPB()
        ' The type is checked first because SetData, reached through IPBColumn and Changed, picks
        ' the column's sizes from the checked menu item.
        ColumnTypeChecked(1, IPBToolStripButtonEn)
        ' This passes the list's current section so the new type takes its sizes at once.
        IPBColumn(Column_IPB_ComboBox.SelectedIndex)
        Changed()
    End Sub
    Sub ColumnTypeIPE()
        ColumnTypeChecked(2, IPEToolStripButtonEn)
        IPEColumn(Column_IPE_ComboBox.SelectedIndex)
        Changed()
    End Sub
    Sub ColumnType2IPE()
        ColumnTypeChecked(3, IPE2ToolStripButtonEn)
        IPEColumn(Column_IPE_ComboBox.SelectedIndex)
        Changed()
    End Sub
    Sub ColumnType3IPE()
        ColumnTypeChecked(4, IPE3ToolStripButtonEn)
        IPEColumn(Column_IPE_ComboBox.SelectedIndex)
        Changed()
    End Sub
    Sub ColumnTypeBox()
        ' Plate-girder types have no section list; their sizes come from their own inputs, which
        ' SetData reads.
        ColumnTypeChecked(5, BoxToolStripButtonEn)
        Changed()
    End Sub
    Sub ColumnTypeI()
        ColumnTypeChecked(6, IToolStripButtonEn)
        Changed()
    End Sub
    Sub ColumnTypePlusI()
        ColumnTypeChecked(7, PlusIToolStripButtonEn)
        Changed()
    End Sub

    Sub IPBColumn(ByVal IPBindex As Object)
        ' The hPColumn to rPColumn fields are copied from the hIPB to rIPB fields after
        ' IPBData(IPBindex).
        IPBData(IPBindex)
        hPColumn = hIPB
        bPColumn = bIPB
        sPColumn = sIPB
        tPColumn = tIPB
        rPColumn = rIPB
        ' Recalculation, limit checks and saving the section index happen only when mkhControl2 is
        ' 2. Otherwise only the sizes and input limits change.
        If mkhControl2 = 2 Then
            SetData()
            Limitation23()
            BankData(4) = IPBindex
        End If
        ' This is the web plate's largest height: the clear web between the root radii. For
        ' example, h 200, t 15 and r 18 give 200 - 2 * 33 = 134.
        hWPlate_NumericUpDown.Maximum = hIPB - 2 * (tIPB + rIPB)
        ' The flange plate may be as wide as the flange plus a flange thickness on each side.
        bFPlate_NumericUpDown.Maximum = bIPB + 2 * tIPB
    End Sub

    Sub IPEColumn(ByVal IPEindex As Object)
        IPEData(IPEindex)
        hPColumn = hIPE
        bPColumn = bIPE
        sPColumn = sIPE
        tPColumn = tIPE
        rPColumn = rIPE
        If mkhControl2 = 2 Then
            SetData()
            Limitation23()
            ' The IPE index has its own slot, 114, apart from the IPB index in slot 4.
            BankData(114) = IPEindex
        End If
        hWPlate_NumericUpDown.Maximum = hPColumn - 2 * (tPColumn + rPColumn)
    End Sub
#End Region

#Region "Set Data"
    ''' <summary>
    ''' The middle web thickness of a plate-girder column, as the sheets read it.
    ''' </summary>
    Public tWboxIm As Single

    ''' <summary>
    ''' The column's outer sizes from the checked type, after BeamColumnConnection14's SetData, then
    ''' the parts' weights.
    ''' </summary>
    Public Sub SetData()
        ' The middle web thickness is refreshed on each call, whatever type is checked.
        tWboxIm = tWboxImColumn
        ' These are separate Ifs on the En menu items. If none is checked, ColumnType, bColumn and
        ' hColumn keep their previous values.
        If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
            ColumnType = "IPB" & Str(hIPB)
            bColumn = bPColumn
            ' hColumn adds one flange plate of thickness tFPlateColumn to each flange of the
            ' rolled section.
            hColumn = hPColumn + 2 * tFPlateColumn
        End If
        If ColumnTypeIPEToolStripMenuItemEn.Checked = True Then
            ColumnType = "IPE" & Str(hIPE)
            bColumn = bPColumn
            hColumn = hPColumn + 2 * tFPlateColumn
        End If
        If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
            ColumnType = "2IPE" & Str(hIPE)
            ' 2IPE is wider by one spacing a11, and 3IPE by two. For example, bIPE 100 with a11
            ' 150 gives 250 and 400.
            bColumn = bPColumn + a11
            hColumn = hPColumn + 2 * tFPlateColumn
        End If
        If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
            ColumnType = "3IPE" & Str(hIPE)
            bColumn = bPColumn + 2 * a11
            hColumn = hPColumn + 2 * tFPlateColumn
        End If
        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
            ' The label holds the girder's full depth. For example, tF 20, hW 300 and bF 250 give
            ' "Box 340* 250", with the leading space Str adds.
            ColumnType = "Box" & Str(hWboxIColumn + 2 * tFboxIColumn) & "*" & Str(bFboxIColumn)
            bColumn = bFboxIColumn
            hColumn = 2 * tFboxIColumn + hWboxIColumn
        End If
        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
            ColumnType = "I" & Str(hWboxIColumn + 2 * tFboxIColumn) & "*" & Str(bFboxIColumn)
            bColumn = bFboxIColumn
            hColumn = 2 * tFboxIColumn + hWboxIColumn
        End If
        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
            ' The DupleI is square in plan: width and depth are both the full girder depth.
            ColumnType = "DupleI" & Str(hWboxIColumn + 2 * tFboxIColumn) & "*" & Str(hWboxIColumn + 2 * tFboxIColumn)
            bColumn = (2 * tFboxIColumn + hWboxIColumn)
            hColumn = 2 * tFboxIColumn + hWboxIColumn
        End If
        ' Weights runs last because the main stiffeners' length uses the hColumn just set.
        Weights()
    End Sub

    ''' <summary>
    ''' Each part's weight in Kg from its sizes (steel 7850 kg/m3; corner cuts taken off, holes
    ''' not), counted as view 23 draws the parts: Weight(1) the plate, (2) the main stiffeners with
    ''' their pieces on the column's axis, (3) the two end stiffeners, (4) and (5) the left and right
    ''' secondary stiffeners, (6) to (9) the left, right, top and bottom bracings. Labels Weight1 to
    ''' Weight9 show them and tWeight holds their sum.
    ''' </summary>
    Sub Weights()
        ' Labels(i - 1) shows Weight(i), so the array order must follow Weight1 to Weight9.
        Dim Labels() As Label = {Weight1, Weight2, Weight3, Weight4, Weight5, Weight6, Weight7, Weight8, Weight9}
        ' ReDim clears every weight to 0 on each call, so parts that are switched off weigh
        ' nothing.
        ReDim Weight(9)
        ' This is the plate's volume in mm3, taken as a solid block.
        Weight(1) = bPlate * dPlate * tPlate
        If MainStiffnerToolStripEn.Checked Then
            ' Each main stiffener is a rectangle less two triangular corner cuts, with 4 pieces
            ' when left and right stiffeners are on and 2 otherwise. For example, 200 by 150 with
            ' two 30 by 30 cuts gives 30000 - 900 = 29100 mm2 a piece.
            Weight(2) = IIf(LeftAndRigthStiffnerToolStripButtonEn.Checked, 4, 2) * (bs2 * hs2 - (b1s2 * h1s2 + b2s2 * h2s2) / 2)
            ' Without a top bracing, a piece runs on the column's axis from the column's face to
            ' the stiffener's end. For example, dPlate 500, yColumn 250, bs2 400 and hColumn 200
            ' give Int(500 - 250 - 50 - 100) = 100 mm of height hs2, less one cut.
            If Not MenuItemBracingTopEn.Checked Then Weight(2) += Int(dPlate - yColumn - (dPlate - bs2) / 2 - hColumn / 2) * hs2 - b1s2 * h1s2 / 2
            ' This is the same piece below the column, measured from yColumn, added when there is
            ' no bottom bracing.
            If Not MenuItemBracingBottomEn.Checked Then Weight(2) += Int(yColumn - (dPlate - bs2) / 2 - hColumn / 2) * hs2 - b2s2 * h2s2 / 2
            ' The areas summed so far are turned into a volume with the one stiffener thickness
            ' ts2.
            Weight(2) *= ts2
        End If
        If SecondaryStiffnerToolStripEn.Checked Then
            ' The two end stiffeners count only with top and bottom stiffeners on. The left and
            ' right secondary pieces count whenever secondary stiffeners are on.
            If TopAndBottomStiffnerToolStripButtonEn.Checked Then Weight(3) = 2 * (bp1s3b * hp1s3b - (b1s3b * h1s3b + b2s3b * h2s3b) / 2) * tp1s3b
            Weight(4) = (bp1s3 * hp1s3 - b1s3 * h1s3 / 2) * tp1s3
            Weight(5) = (bp2s3 * hp2s3 - b2s3 * h2s3 / 2) * tp2s3
        End If
        ' Each bracing is a rectangle less two corner triangles, times its own thickness.
        If MenuItemBracingLeftEn.Checked Then Weight(6) = (br1b * br1h - (br1b1 * br1h1 + br1b2 * br1h2) / 2) * br1t
        If MenuItemBracingRightEn.Checked Then Weight(7) = (br2b * br2h - (br2b1 * br2h1 + br2b2 * br2h2) / 2) * br2t
        If MenuItemBracingTopEn.Checked Then Weight(8) = (br3b * br3h - (br3b1 * br3h1 + br3b2 * br3h2) / 2) * br3t
        If MenuItemBracingBottomEn.Checked Then Weight(9) = (br4b * br4h - (br4b1 * br4h1 + br4b2 * br4h2) / 2) * br4t
        tWeight = 0
        ' This converts each volume and adds it to tWeight. For example, a 400 by 500 by 20 plate
        ' is 4,000,000 mm3 and shows "31.40 Kg".
        For i As Integer = 1 To 9
            ' mm3 to Kg: 7850 kg/m3 is 0.00000785 Kg/mm3.
            Weight(i) = 0.00000785 * Weight(i)
            tWeight += Weight(i)
            Labels(i - 1).Text = Format(Weight(i), "0.00") & " Kg"
        Next
    End Sub

    Sub Changed()
        ' SetData always runs, so sizes and weights follow every change. The pictures are redrawn
        ' only when mkhControl2 is 2.
        SetData()
        If mkhControl2 = 2 Then
            BasePlatePictureBox.Refresh()
            PreParation_BasePlateHole(HolePictureBox)
        End If
    End Sub

    ''' <summary>
    ''' Limits of the view 23: the plate must hold the column where it stands, and each bolt row
    ''' takes no more holes than fit at three bolt diameters apart between its edge distances.
    ''' Counts beyond that are refused (the count is brought down to the limit).
    ''' </summary>
    Sub Limitation23()
        Dim nXmax, nYmax As Single
        ' xColumn is the column's centre from the plate's left edge. Both column edges must fall
        ' on the plate. For example, bPlate 400, bColumn 200 and xColumn 150 pass: 150 >= 100 and
        ' 400 >= 250.
        If bPlate >= xColumn + bColumn / 2 And xColumn >= bColumn / 2 Then
            bPlateLabel2.Visible = False
            bPlateCheckedPicture.Image = GoodImage
        Else
            bPlateLabel2.Visible = True
            bPlateCheckedPicture.Image = BadImage
        End If
        ' This is the same check across the depth, with yColumn, hColumn and dPlate.
        If dPlate >= yColumn + hColumn / 2 And yColumn >= hColumn / 2 Then
            dPlateLabel2.Visible = False
            dPlateCheckedPicture.Image = GoodImage
        Else
            dPlateLabel2.Visible = True
            dPlateCheckedPicture.Image = BadImage
        End If
        ' With a zero diameter the hole limits are skipped, which also avoids dividing by zero.
        ' The hole counts' pictures then keep their last state.
        If dTor > 0 Then
            ' The row length between edge distances is divided by three diameters, plus the first
            ' hole. For example, bPlate 400, dxL = dxR = 50 and dTor 24 give Int(300 / 72) + 1 =
            ' 5.
            nXmax = Int((bPlate - dxL - dxR) / (3 * dTor)) + 1
            nYmax = Int((dPlate - dyT - dyB) / (3 * dTor)) + 1
            If mkhControl2 = 2 Then
                ' Max keeps the Maximum from falling under the control's Minimum. A Maximum under
                ' the current value pulls the value down to it.
                nXholeNumericUpDown.Maximum = Math.Max(nXmax, nXholeNumericUpDown.Minimum)
                nYholeNumericUpDown.Maximum = Math.Max(nYmax, nYholeNumericUpDown.Minimum)
            Else
                ' When mkhControl2 is not 2, the counts get a wide limit of 150 instead of the
                ' computed one.
                nXholeNumericUpDown.Maximum = 150
                nYholeNumericUpDown.Maximum = 150
            End If
            ' The pictures compare the stored counts nXhole and nYhole with the computed limits.
            nXholeCheckedPicture.Image = IIf(nXhole <= nXmax, GoodImage, BadImage)
            nYholeCheckedPicture.Image = IIf(nYhole <= nYmax, GoodImage, BadImage)
        End If
    End Sub
#End Region

#Region "Stiffners and Bracings"
    Public Sub MainStiffner()
        ' The new state is the opposite of the En menu item's, and all four copies are set to it
        ' so the En and Fa bars agree.
        Dim Check As Boolean = Not MainStiffnerToolStripEn.Checked
        MainStiffnerToolStripEn.Checked = Check
        MainStiffnerToolStripFa.Checked = Check
        MainStiffnerToolStripButtonEn.Checked = Check
        MainStiffnerToolStripButtonFa.Checked = Check
        ' The secondary stiffener buttons are usable only while main stiffeners are on.
        SecondaryStiffnerToolStripButtonEn.Enabled = Check
        SecondaryStiffnerToolStripButtonFa.Enabled = Check
        ' Slot 128 keeps the main stiffener flag, and SecondaryStiffner uses 129.
        BankData(128) = IIf(Check, 1, 0)
        Changed()
    End Sub
    Public Sub SecondaryStiffner()
        Dim Check As Boolean = Not SecondaryStiffnerToolStripEn.Checked
        SecondaryStiffnerToolStripEn.Checked = Check
        SecondaryStiffnerToolStripFa.Checked = Check
        SecondaryStiffnerToolStripButtonEn.Checked = Check
        SecondaryStiffnerToolStripButtonFa.Checked = Check
        BankData(129) = IIf(Check, 1, 0)
        Changed()
    End Sub
    Public Sub LeftAndRigthStiffner()
        Dim Check As Boolean = Not LeftAndRigthStiffnerToolStripButtonEn.Checked
        LeftAndRigthStiffnerToolStripButtonEn.Checked = Check
        LeftAndRigthStiffnerToolStripButtonFa.Checked = Check
        LeftAndRigthStiffnerToolStripEn.Checked = Check
        LeftAndRigthStiffnerToolStripFa.Checked = Check
        ' Slot 160 keeps the left-and-right flag that Weights reads as 4 main stiffener pieces
        ' instead of 2.
        BankData(160) = IIf(Check, 1, 0)
        Changed()
    End Sub
    Public Sub TopAndBottomStiffner()
        Dim Check As Boolean = Not TopAndBottomStiffnerToolStripButtonEn.Checked
        TopAndBottomStiffnerToolStripButtonEn.Checked = Check
        TopAndBottomStiffnerToolStripButtonFa.Checked = Check
        TopAndBottomStiffnerToolStripEn.Checked = Check
        TopAndBottomStiffnerToolStripFa.Checked = Check
        ' The end stiffener button is shown only while top and bottom stiffeners are on. Their
        ' weight, Weight(3), counts only then.
        EndStiffnerButton.Visible = Check
        BankData(161) = IIf(Check, 1, 0)
        Changed()
    End Sub
    ''' <summary>
    ''' Switches one bracing on or off in its En and Fa menu item and tool button, and stores the
    ''' flag at its slot (81 left, 82 right, 83 top, 84 bottom).
    ''' </summary>
    Sub Bracing(ByVal MenuEn As Object, ByVal MenuFa As Object, ByVal ButtonEn As Object, ByVal ButtonFa As Object, ByVal FlagSlot As Object)
        ' The state toggles from the En menu item, so all four controls follow it even if one had
        ' drifted.
        Dim Check As Boolean = Not MenuEn.Checked
        MenuEn.Checked = Check
        MenuFa.Checked = Check
        ButtonEn.Checked = Check
        ButtonFa.Checked = Check
        BankData(FlagSlot) = IIf(Check, 1, 0)
        Changed()
    End Sub
    Public Sub LeftBracing()
        Bracing(MenuItemBracingLeftEn, MenuItemBracingLeftFa, LeftBracingToolStripButtonEn, LeftBracingToolStripButtonFa, 81)
    End Sub
    Public Sub RightBracing()
        Bracing(MenuItemBracingRightEn, MenuItemBracingRightFa, RightBracingToolStripButtonEn, RightBracingToolStripButtonFa, 82)
    End Sub
    Public Sub TopBracing()
        Bracing(MenuItemBracingTopEn, MenuItemBracingTopFa, TopBracingToolStripButtonEn, TopBracingToolStripButtonFa, 83)
    End Sub
    Public Sub BottomBracing()
        Bracing(MenuItemBracingBottomEn, MenuItemBracingBottomFa, BottomBracingToolStripButtonEn, BottomBracingToolStripButtonFa, 84)
    End Sub
#End Region

#Region "Scale"
    ''' <summary>
    ''' Sets the drawing scale 1/n: only its En and Fa items are checked, its flag slot is 1 and the
    ''' other scale slots 0 (91 to 100, 162, 163 as NewData2 reads them).
    ''' </summary>
    Sub DrawingScaleN(ByVal n As Object, ByVal ItemEn As Object, ByVal ItemFa As Object, ByVal FlagSlot As Object)
        ' All 22 scale items are cleared before the chosen pair is checked, so exactly one scale
        ' shows as checked in each language.
        For Each Item As ToolStripMenuItem In New ToolStripMenuItem() {MenuItemScale1En, MenuItemScale2En, MenuItemScale3En, MenuItemScale4En, MenuItemScale5En, MenuItemScale6En, MenuItemScale8En, MenuItemScale10En, MenuItemScale15En, MenuItemScale20En, MenuItemScale25En, _
                MenuItemScale1Fa, MenuItemScale2Fa, MenuItemScale3Fa, MenuItemScale4Fa, MenuItemScale5Fa, MenuItemScale6Fa, MenuItemScale8Fa, MenuItemScale10Fa, MenuItemScale15Fa, MenuItemScale20Fa, MenuItemScale25Fa}
            Item.Checked = False
        Next
        ItemEn.Checked = True
        ItemFa.Checked = True
        ' Slot 97 is left out of the cleared list: it holds the grid-line flag.
        For Each k As Integer In New Integer() {91, 92, 93, 94, 95, 96, 98, 99, 100, 162, 163}
            BankData(k) = 0
        Next
        BankData(FlagSlot) = 1
        ' For example, n 20 gives the title text "1/20" and a DrawingScale of 0.05.
        DwgScale = "1/" & n
        DrawingScale = 1 / n
        Changed()
    End Sub
    Public Sub Scale1()
        ' The slots do not follow the scale order: 3 uses 98, 4 uses 99, 6 uses 162 and 8 uses
        ' 163.
        DrawingScaleN(1, MenuItemScale1En, MenuItemScale1Fa, 91)
    End Sub
    Public Sub Scale2()
        DrawingScaleN(2, MenuItemScale2En, MenuItemScale2Fa, 92)
    End Sub
    Public Sub Scale3()
        DrawingScaleN(3, MenuItemScale3En, MenuItemScale3Fa, 98)
    End Sub
    Public Sub Scale4()
        DrawingScaleN(4, MenuItemScale4En, MenuItemScale4Fa, 99)
    End Sub
    Public Sub Scale5()
        DrawingScaleN(5, MenuItemScale5En, MenuItemScale5Fa, 93)
    End Sub
    Public Sub Scale6()
        DrawingScaleN(6, MenuItemScale6En, MenuItemScale6Fa, 162)
    End Sub
    Public Sub Scale8()
        DrawingScaleN(8, MenuItemScale8En, MenuItemScale8Fa, 163)
    End Sub
    Public Sub Scale10()
        DrawingScaleN(10, MenuItemScale10En, MenuItemScale10Fa, 94)
    End Sub
    Public Sub Scale15()
        DrawingScaleN(15, MenuItemScale15En, MenuItemScale15Fa, 100)
    End Sub
    Public Sub Scale20()
        DrawingScaleN(20, MenuItemScale20En, MenuItemScale20Fa, 95)
    End Sub
    Public Sub Scale25()
        DrawingScaleN(25, MenuItemScale25En, MenuItemScale25Fa, 96)
    End Sub
#End Region

#Region "Handlers"
    ''' <summary>
    ''' Each column type has four entries, the En and Fa menu items and tool buttons, which all run
    ''' the same routine.
    ''' </summary>
    Private Sub ColumnTypeIPBToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypeIPBToolStripMenuItemEn.Click
        ColumnTypeIPB()
    End Sub
    Private Sub ColumnTypeIPBToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypeIPBToolStripMenuItemFa.Click
        ColumnTypeIPB()
    End Sub
    Private Sub IPBToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPBToolStripButtonEn.Click
        ColumnTypeIPB()
    End Sub
    Private Sub IPBToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPBToolStripButtonFa.Click
        ColumnTypeIPB()
    End Sub
    Private Sub ColumnTypeIPEToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypeIPEToolStripMenuItemEn.Click
        ColumnTypeIPE()
    End Sub
    Private Sub ColumnTypeIPEToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypeIPEToolStripMenuItemFa.Click
        ColumnTypeIPE()
    End Sub
    Private Sub IPEToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPEToolStripButtonEn.Click
        ColumnTypeIPE()
    End Sub
    Private Sub IPEToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPEToolStripButtonFa.Click
        ColumnTypeIPE()
    End Sub
    Private Sub ColumnType2IPEToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnType2IPEToolStripMenuItemEn.Click
        ColumnType2IPE()
    End Sub
    Private Sub ColumnType2IPEToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnType2IPEToolStripMenuItemFa.Click
        ColumnType2IPE()
    End Sub
    Private Sub IPE2ToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPE2ToolStripButtonEn.Click
        ColumnType2IPE()
    End Sub
    Private Sub IPE2ToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPE2ToolStripButtonFa.Click
        ColumnType2IPE()
    End Sub
    Private Sub ColumnType3IPEToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnType3IPEToolStripMenuItemEn.Click
        ColumnType3IPE()
    End Sub
    Private Sub ColumnType3IPEToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnType3IPEToolStripMenuItemFa.Click
        ColumnType3IPE()
    End Sub
    Private Sub IPE3ToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPE3ToolStripButtonEn.Click
        ColumnType3IPE()
    End Sub
    Private Sub IPE3ToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPE3ToolStripButtonFa.Click
        ColumnType3IPE()
    End Sub
    Private Sub ColumnTypePlateGirderBoxToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypePlateGirderBoxToolStripMenuItemEn.Click
        ColumnTypeBox()
    End Sub
    Private Sub ColumnTypePlateGirderBoxToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypePlateGirderBoxToolStripMenuItemFa.Click
        ColumnTypeBox()
    End Sub
    Private Sub BoxToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxToolStripButtonEn.Click
        ColumnTypeBox()
    End Sub
    Private Sub BoxToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxToolStripButtonFa.Click
        ColumnTypeBox()
    End Sub
    Private Sub ColumnTypePlateGirderIToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypePlateGirderIToolStripMenuItemEn.Click
        ColumnTypeI()
    End Sub
    Private Sub ColumnTypePlateGirderIToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypePlateGirderIToolStripMenuItemFa.Click
        ColumnTypeI()
    End Sub
    Private Sub IToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IToolStripButtonEn.Click
        ColumnTypeI()
    End Sub
    Private Sub IToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IToolStripButtonFa.Click
        ColumnTypeI()
    End Sub
    Private Sub ColumnTypePlateGirderPlusIToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypePlateGirderPlusIToolStripMenuItemEn.Click
        ColumnTypePlusI()
    End Sub
    Private Sub ColumnTypePlateGirderPlusIToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnTypePlateGirderPlusIToolStripMenuItemFa.Click
        ColumnTypePlusI()
    End Sub
    Private Sub PlusIToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusIToolStripButtonEn.Click
        ColumnTypePlusI()
    End Sub
    Private Sub PlusIToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusIToolStripButtonFa.Click
        ColumnTypePlusI()
    End Sub

    ''' <summary>
    ''' Each bracing side is likewise reached from four controls.
    ''' </summary>
    Private Sub MenuItemBracingLeftEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBracingLeftEn.Click
        LeftBracing()
    End Sub
    Private Sub MenuItemBracingLeftFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBracingLeftFa.Click
        LeftBracing()
    End Sub
    Private Sub LeftBracingToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftBracingToolStripButtonEn.Click
        LeftBracing()
    End Sub
    Private Sub LeftBracingToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftBracingToolStripButtonFa.Click
        LeftBracing()
    End Sub
    Private Sub MenuItemBracingRightEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBracingRightEn.Click
        RightBracing()
    End Sub
    Private Sub MenuItemBracingRightFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBracingRightFa.Click
        RightBracing()
    End Sub
    Private Sub RightBracingToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightBracingToolStripButtonEn.Click
        RightBracing()
    End Sub
    Private Sub RightBracingToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightBracingToolStripButtonFa.Click
        RightBracing()
    End Sub
    Private Sub MenuItemBracingTopEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBracingTopEn.Click
        TopBracing()
    End Sub
    Private Sub MenuItemBracingTopFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBracingTopFa.Click
        TopBracing()
    End Sub
    Private Sub TopBracingToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopBracingToolStripButtonEn.Click
        TopBracing()
    End Sub
    Private Sub TopBracingToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopBracingToolStripButtonFa.Click
        TopBracing()
    End Sub
    Private Sub MenuItemBracingBottomEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBracingBottomEn.Click
        BottomBracing()
    End Sub
    Private Sub MenuItemBracingBottomFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBracingBottomFa.Click
        BottomBracing()
    End Sub
    Private Sub BottomBracingToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BottomBracingToolStripButtonEn.Click
        BottomBracing()
    End Sub
    Private Sub BottomBracingToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BottomBracingToolStripButtonFa.Click
        BottomBracing()
    End Sub

    Private Sub MenuItemGridLineEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGridLineEn.Click
        GridLine()
    End Sub
    Private Sub MenuItemGridLineFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGridLineFa.Click
        GridLine()
    End Sub
    Sub GridLine()
        ' The Fa item copies the En item's new state, and slot 97 stores it.
        MenuItemGridLineEn.Checked = Not MenuItemGridLineEn.Checked
        MenuItemGridLineFa.Checked = MenuItemGridLineEn.Checked
        BankData(97) = IIf(MenuItemGridLineEn.Checked, 1, 0)
        Changed()
    End Sub
    Private Sub MenuItemBGuideLineEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBGuideLineEn.Click
        GuideLine()
    End Sub
    Private Sub MenuItemBGuideLineFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBGuideLineFa.Click
        GuideLine()
    End Sub
    Sub GuideLine()
        MenuItemBGuideLineEn.Checked = Not MenuItemBGuideLineEn.Checked
        MenuItemBGuideLineFa.Checked = MenuItemBGuideLineEn.Checked
        ' The guide-line flag is kept in slot 85.
        BankData(85) = IIf(MenuItemBGuideLineEn.Checked, 1, 0)
        Changed()
    End Sub

    Private Sub MenuItemScale1En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale1En.Click
        Scale1()
    End Sub
    Private Sub MenuItemScale1Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale1Fa.Click
        Scale1()
    End Sub
    Private Sub MenuItemScale2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale2En.Click
        Scale2()
    End Sub
    Private Sub MenuItemScale2Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale2Fa.Click
        Scale2()
    End Sub
    Private Sub MenuItemScale3En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale3En.Click
        Scale3()
    End Sub
    Private Sub MenuItemScale3Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale3Fa.Click
        Scale3()
    End Sub
    Private Sub MenuItemScale4En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale4En.Click
        Scale4()
    End Sub
    Private Sub MenuItemScale4Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale4Fa.Click
        Scale4()
    End Sub
    Private Sub MenuItemScale5En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale5En.Click
        Scale5()
    End Sub
    Private Sub MenuItemScale5Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale5Fa.Click
        Scale5()
    End Sub
    Private Sub MenuItemScale6En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale6En.Click
        Scale6()
    End Sub
    Private Sub MenuItemScale6Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale6Fa.Click
        Scale6()
    End Sub
    Private Sub MenuItemScale8En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale8En.Click
        Scale8()
    End Sub
    Private Sub MenuItemScale8Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale8Fa.Click
        Scale8()
    End Sub
    Private Sub MenuItemScale10En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale10En.Click
        Scale10()
    End Sub
    Private Sub MenuItemScale10Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale10Fa.Click
        Scale10()
    End Sub
    Private Sub MenuItemScale15En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale15En.Click
        Scale15()
    End Sub
    Private Sub MenuItemScale15Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale15Fa.Click
        Scale15()
    End Sub
    Private Sub MenuItemScale20En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale20En.Click
        Scale20()
    End Sub
    Private Sub MenuItemScale20Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale20Fa.Click
        Scale20()
    End Sub
    Private Sub MenuItemScale25En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale25En.Click
        Scale25()
    End Sub
    Private Sub MenuItemScale25Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale25Fa.Click
        Scale25()
    End Sub

    ''' <summary>
    ''' This recomputes sizes and weights and redraws from the values already stored.
    ''' </summary>
    Private Sub InsertBasePlateData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertBasePlateData.Click
        Changed()
    End Sub

    Private Sub bPlateNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPlateNumericUpDown.ValueChanged
        ' The width is stored and the limits checked on every value change. The heavier redraw
        ' waits for the mouse-up.
        bPlate = bPlateNumericUpDown.Value
        Call Limitation23()
        BankData(1) = bPlate
    End Sub
    Private Sub bPlateNumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bPlateNumericUpDown.MouseUp
        ' This redraws the hole picture, then recomputes and redraws the plan.
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
    End Sub
    Private Sub dPlateNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dPlateNumericUpDown.ValueChanged
        dPlate = dPlateNumericUpDown.Value
        Call Limitation23()
        BankData(2) = dPlate
    End Sub
    Private Sub dPlateNumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dPlateNumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
    End Sub
    Private Sub tPlateNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tPlateNumericUpDown.ValueChanged
        ' The thickness takes no limit check, because Limitation23 does not use it.
        tPlate = tPlateNumericUpDown.Value
        BankData(3) = tPlate
    End Sub
    Private Sub tPlateNumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tPlateNumericUpDown.MouseUp
        Call Changed()
    End Sub
    Private Sub dTorNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dTorNumericUpDown.ValueChanged
        dTor = dTorNumericUpDown.Value
        Call Limitation23()
        BankData(24) = dTor
        ' The hole picture follows each diameter change when mkhControl2 is 2, besides the redraw
        ' on mouse-up.
        If mkhControl2 = 2 Then PreParation_BasePlateHole(HolePictureBox)
    End Sub
    Private Sub dTorNumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dTorNumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
        Call Changed()
    End Sub
    Private Sub ln_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ln_NumericUpDown.ValueChanged
        ' The value ln reaches only the hole picture here. Its mouse-up does not call Changed.
        ln = ln_NumericUpDown.Value
        BankData(138) = ln
        If mkhControl2 = 2 Then PreParation_BasePlateHole(HolePictureBox)
    End Sub
    Private Sub ln_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ln_NumericUpDown.MouseUp
        Call PreParation_BasePlateHole(HolePictureBox)
    End Sub

    Private Sub bs2_NumericUpDownL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bs2_NumericUpDownL.ValueChanged
        ' Main stiffener sizes are only stored as they change. Changed on mouse-up recomputes
        ' weights and redraws.
        bs2 = bs2_NumericUpDownL.Value
        BankData(7) = bs2
    End Sub
    Private Sub bs2_NumericUpDownL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bs2_NumericUpDownL.MouseUp
        Call Changed()
    End Sub
    Private Sub hs2_NumericUpDownL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hs2_NumericUpDownL.ValueChanged
        hs2 = hs2_NumericUpDownL.Value
        BankData(8) = hs2
    End Sub
    Private Sub hs2_NumericUpDownL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hs2_NumericUpDownL.MouseUp
        Call Changed()
    End Sub
    Private Sub ts2NumericUpDownL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts2NumericUpDownL.ValueChanged
        ts2 = ts2NumericUpDownL.Value
        BankData(9) = ts2
    End Sub
    Private Sub ts2NumericUpDownL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ts2NumericUpDownL.MouseUp
        Call Changed()
    End Sub
    Private Sub b1s2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1s2_NumericUpDown.ValueChanged
        b1s2 = b1s2_NumericUpDown.Value
        BankData(10) = b1s2
    End Sub
    Private Sub b1s2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1s2_NumericUpDown.MouseUp
        Call Changed()
    End Sub
    Private Sub h1s2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1s2_NumericUpDown.ValueChanged
        h1s2 = h1s2_NumericUpDown.Value
        BankData(11) = h1s2
    End Sub
    Private Sub h1s2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1s2_NumericUpDown.MouseUp
        Call Changed()
    End Sub
    Private Sub b2s2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2s2_NumericUpDown.ValueChanged
        b2s2 = b2s2_NumericUpDown.Value
        BankData(12) = b2s2
    End Sub
    Private Sub b2s2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b2s2_NumericUpDown.MouseUp
        Call Changed()
    End Sub
    Private Sub h2s2_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h2s2_NumericUpDown.ValueChanged
        h2s2 = h2s2_NumericUpDown.Value
        BankData(13) = h2s2
    End Sub
    Private Sub h2s2_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h2s2_NumericUpDown.MouseUp
        Call Changed()
    End Sub

    Private Sub bp1s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bp1s3_NumericUpDown.ValueChanged
        bp1s3 = bp1s3_NumericUpDown.Value
        Call Limitation23()
        BankData(14) = bp1s3
    End Sub
    Private Sub bp1s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bp1s3_NumericUpDown.MouseUp
        Call Changed()
    End Sub
    Private Sub hp1s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hp1s3_NumericUpDown.ValueChanged
        hp1s3 = hp1s3_NumericUpDown.Value
        Call Limitation23()
        BankData(15) = hp1s3
    End Sub
    Private Sub hp1s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hp1s3_NumericUpDown.MouseUp
        ' The other secondary stiffener height and the end stiffener height are set to this height
        ' on mouse-up.
        hp2s3_NumericUpDown.Value = hp1s3
        hp1s3b_NumericUpDown.Value = hp1s3
        Call Changed()
    End Sub
    Private Sub b1s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1s3_NumericUpDown.ValueChanged
        b1s3 = b1s3_NumericUpDown.Value
        Call Limitation23()
        BankData(16) = b1s3
    End Sub
    Private Sub b1s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1s3_NumericUpDown.MouseUp
        Call Changed()
    End Sub
    Private Sub h1s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1s3_NumericUpDown.ValueChanged
        h1s3 = h1s3_NumericUpDown.Value
        Call Limitation23()
        BankData(17) = h1s3
    End Sub
    Private Sub h1s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles h1s3_NumericUpDown.MouseUp
        Call Changed()
    End Sub
    Private Sub tp1s3_NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tp1s3_NumericUpDown.ValueChanged
        tp1s3 = tp1s3_NumericUpDown.Value
        Call Limitation23()
        BankData(18) = tp1s3
    End Sub
    Private Sub tp1s3_NumericUpDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tp1s3_NumericUpDown.MouseUp
        ' The first secondary stiffener thickness is copied the same way to the second and to the
        ' end stiffeners.
        tp2s3_NumericUpDown.Value = tp1s3
        tp1s3b_NumericUpDown.Value = tp1s3
        Call SetData()
        Call Changed()
    End Sub

    Private Sub AncerType1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AncerType1.CheckedChanged
        ' CheckedChanged fires for the button losing its check too. Testing Checked lets only the
        ' newly chosen type run.
        If AncerType1.Checked Then AncerTypeN(1)
    End Sub
    Private Sub AncerType2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AncerType2.CheckedChanged
        If AncerType2.Checked Then AncerTypeN(2)
    End Sub
    Private Sub AncerType3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AncerType3.CheckedChanged
        If AncerType3.Checked Then AncerTypeN(3)
    End Sub
    Sub AncerTypeN(ByVal n As Object)
        AncerType = n
        ' The anchor type is kept in slot 139.
        BankData(139) = AncerType
        If mkhControl2 = 2 Then PreParation_BasePlateHole(HolePictureBox)
    End Sub

    ''' <summary>
    ''' Shows the anchor tab's group boxes of the mode and hides the others: with AncerMode 2 the
    ''' bolt's diameter and length, its type and GroupBox28 (moved from beside the hole picture to
    ''' its left); otherwise the vertical rows (AncerMode1 0) or the horizontal rows (AncerMode1 1).
    ''' Of each pair of x and y buttons the one that switches to the other mode is shown.
    ''' </summary>
    Sub AncerGroups()
        Dim Bolt As Boolean = (AncerMode = 2)
        ' The three boxes are put back at fixed places on each call, whichever of them are shown.
        AncerBoltGroupBox.Location = New System.Drawing.Point(3, -2)
        AncerBoltTypeGroupBox.Location = New System.Drawing.Point(3, 62)
        GroupBox28.Location = New System.Drawing.Point(3, 141)
        AncerBoltGroupBox.Visible = Bolt
        AncerBoltTypeGroupBox.Visible = Bolt
        GroupBox28.Visible = Bolt
        xHoleGroupBox1.Visible = Not Bolt And AncerMode1 = 0
        GroupBox32.Visible = Not Bolt And AncerMode1 = 1
        xAncerBoltHoleButton.Visible = Not Bolt And AncerMode1 = 0
        yAncerBoltHoleButton.Visible = Not Bolt And AncerMode1 = 1
        xAncerBoltButton.Visible = Not Bolt
        yAncerBoltButton.Visible = Bolt
    End Sub
    Private Sub xAncerBoltButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xAncerBoltButton.Click
        ' Mode 2 shows the bolt's own inputs, and the mode is kept in slot 144.
        AncerMode = 2
        BankData(144) = AncerMode
        AncerGroups()
        PreParation_BasePlateHole(HolePictureBox)
    End Sub
    Private Sub yAncerBoltButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yAncerBoltButton.Click
        ' Mode 1 returns to the hole rows, and the row direction is taken from AncerMode1.
        AncerMode = 1
        BankData(144) = AncerMode
        AncerGroups()
        PreParation_BasePlateHole(HolePictureBox)
    End Sub
    Private Sub xAncerBoltHoleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xAncerBoltHoleButton.Click
        ' AncerMode1 switches between the two row groups. It is not written to BankData; only the
        ' shown groups and dimensions change.
        AncerMode1 = 1
        AncerGroups()
        DrawHoleDimension23(HolePictureBox)
    End Sub
    Private Sub yAncerBoltHoleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yAncerBoltHoleButton.Click
        AncerMode1 = 0
        AncerGroups()
        DrawHoleDimension23(HolePictureBox)
    End Sub

    Private Sub nXholeNumericUpDown_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles nXholeNumericUpDown.GotFocus
        ' The hole dimensions are redrawn when the count box gains or loses focus.
        Call DrawHoleDimension23(HolePictureBox)
    End Sub
    Private Sub nXholeNumericUpDown_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles nXholeNumericUpDown.LostFocus
        Call DrawHoleDimension23(HolePictureBox)
    End Sub
    Private Sub xNholeLabel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles xNholeLabel.MouseHover
        ' Hover and leave make the same drawing call. Invalidate then repaints the picture box so
        ' the drawing shows.
        Call DrawAnchorBoltHole23(HolePictureBoxGrp23, Pen03, Pen08, Pen03, Pen08, HoleStartPointX, HoleStartPointY, 1)
        HolePictureBox.Invalidate()
    End Sub
    Private Sub xNholeLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles xNholeLabel.MouseLeave
        Call DrawAnchorBoltHole23(HolePictureBoxGrp23, Pen03, Pen08, Pen03, Pen08, HoleStartPointX, HoleStartPointY, 1)
        HolePictureBox.Invalidate()
    End Sub
#End Region
End Class
