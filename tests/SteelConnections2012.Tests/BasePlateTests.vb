Imports System.Drawing
Imports SteelConnections2012.My

''' <summary>
''' The base plate screen as MainForm opens it (BasePlate parented to Main and shown), and its
''' commands through the Subs behind them.
''' </summary>
Public Class BasePlateTests
    Implements IDisposable

    ''' <summary>
    ''' Closes the screen as Exit does, after marking the design saved so that no prompt asks.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit builds a new instance of the class for each test and disposes it afterwards, so
        ' this runs after every test, whether it passed or failed.
        CloseScreen(MyProject.Forms.BasePlate)
    End Sub


    ''' <summary>
    ''' View 23 as the screen shows it once its drawing is refreshed.
    ''' </summary>
    Private Shared Function Drawing(ByVal f As BasePlate) As Bitmap
        ' Refresh repaints the picture box at once, and the copy is taken only afterwards, so that
        ' the snapshot matches the inputs the test has just set.
        f.BasePlatePictureBox.Refresh()
        ' The new Bitmap is a separate image, so a later redraw of the screen cannot change a
        ' snapshot that is kept for comparison.
        Return New Bitmap(f.Draw23.Image)
    End Function

    ''' <summary>
    ''' Only every second pixel in each direction is checked, which is a quarter of the image. b
    ''' must be at least as large as a, because GetPixel throws outside the bitmap.
    ''' </summary>
    Private Shared Function Same(ByVal a As Bitmap, ByVal b As Bitmap) As Boolean
        For x = 0 To a.Width - 1 Step 2
            For y = 0 To a.Height - 1 Step 2
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub NewDesignHoldsTheDefaultPlateColumnAndBolts()
        Dim f = NewBasePlate()
        Assert.Equal(2, CInt(f.mkhControl2))
        Assert.Contains("Unknown", f.Text)
        Assert.Equal(400D, f.bPlateNumericUpDown.Value)
        Assert.Equal(400.0F, f.bPlate)
        Assert.True(f.ColumnTypeIPEToolStripMenuItemEn.Checked)
        Assert.True(f.IPEToolStripButtonFa.Checked)
        Assert.Equal("IPE300", f.Column_IPE_ComboBox.Text)
        ' IPE 300 with a 12 mm plate on each flange.
        Assert.Equal(324.0F, hColumn)
        Assert.Equal(150.0F, bColumn)
        Assert.Equal(2D, f.nXholeNumericUpDown.Value)
        ' The comparison is exact, so the leading space in " AISC" is part of the expected value.
        Assert.Equal(" AISC", f.DesignCode)
        ' Each entry of the new design's data, from 1 to Ndata, must equal the same entry in
        ' Control.
        For i = 1 To Ndata
            Assert.Equal(BankData(i), Control(i))
        Next
    End Sub

    <Fact>
    Public Sub ColumnTypeAndSizeChangeWhatIsDrawnAndStored()
        Dim f = NewBasePlate()
        Dim before = Drawing(f)
        ' PerformClick runs the same handler that a click would. The En button also checks the Fa
        ' menu item and clears the IPE item, so both sets of controls stay in step.
        f.IPBToolStripButtonEn.PerformClick()
        Assert.True(f.ColumnTypeIPBToolStripMenuItemFa.Checked)
        Assert.False(f.ColumnTypeIPEToolStripMenuItemEn.Checked)
        ' The column type is kept as flags in the data bank: the IPB slot becomes 1 and the slot
        ' at 116 becomes 0.
        Assert.Equal(1, CInt(BankData(109)))
        Assert.Equal(0, CInt(BankData(116)))
        f.Column_IPB_ComboBox.SelectedIndex = 17
        ' The combo's index is stored as it stands, and the column's depth and width then follow
        ' from it.
        Assert.Equal(17, CInt(BankData(4)))
        ' IPB 200 with its flange plates.
        Assert.Equal(200.0F, bColumn)
        Assert.Equal(224.0F, hColumn)
        Assert.Equal("IPB 200", f.ColumnType)
        Assert.False(Same(before, Drawing(f)))

        ' For a plate girder box the IPB list is switched off, and bColumn is taken from the box
        ' flange input instead.
        f.ColumnTypePlateGirderBoxToolStripMenuItemEn.PerformClick()
        Assert.False(f.Column_IPB_ComboBox.Enabled)
        Assert.Equal(1, CInt(BankData(112)))
        Assert.Equal(f.bFboxINumericUpDown.Value, CDec(bColumn))
    End Sub

    <Fact>
    Public Sub ScaleChangesTheDrawnSize()
        Dim f = NewBasePlate()
        Dim tenth = Drawing(f)
        f.MenuItemScale5Fa.PerformClick()
        Assert.True(f.MenuItemScale5En.Checked)
        Assert.False(f.MenuItemScale10En.Checked)
        Assert.Equal(1, CInt(BankData(93)))
        Assert.Equal(0, CInt(BankData(94)))
        ' At 1/5 the scale is twice the 1/10 value: 2 × 3.9380953 / 10 ≈ 0.7876, compared to three
        ' decimals.
        Assert.Equal(2 * 3.9380953F / 10, f.DrawScale23, 3)
        Dim fifth = Drawing(f)
        Assert.False(Same(tenth, fifth))
        f.MenuItemScale10En.PerformClick()
        ' Going back to 1/10 must give the first drawing again at every sampled pixel, so the
        ' scale change leaves nothing else behind.
        Assert.True(Same(tenth, Drawing(f)))
    End Sub

    <Fact>
    Public Sub SaveNewOpenGivesTheDesignBack()
        Dim f = NewBasePlate()
        Dim path = System.IO.Path.GetTempFileName()
        f.ColumnTypeIPBToolStripMenuItemEn.PerformClick()
        f.Column_IPB_ComboBox.SelectedIndex = 14
        f.bPlateNumericUpDown.Value = 500
        f.dTorNumericUpDown.Value = 30
        f.nXholeNumericUpDown.Value = 3
        f.MenuItemBracingTopEn.PerformClick()
        f.TopAndBottomStiffnerToolStripButtonFa.PerformClick()
        f.Project.Text = "Hall A"
        ' The file name as the save dialog would give it.
        BasePlateName = path
        ' Because BasePlateName is already set, ToolBarSave writes to the temp file.
        f.ToolBarSave()

        ' New must bring back the defaults. These are checked before Open, so the values asserted
        ' afterwards can only have come from the file.
        f.ToolbarNew()
        Assert.Equal(400D, f.bPlateNumericUpDown.Value)
        Assert.True(f.ColumnTypeIPEToolStripMenuItemEn.Checked)
        Assert.False(f.TopBracingToolStripButtonEn.Checked)
        Assert.Equal("", f.Project.Text)

        Using AnswerNextDialog(DialogResult.OK, path)
            f.OpenToolStripMenuItemEn.PerformClick()
        End Using
        Assert.Equal(500D, f.bPlateNumericUpDown.Value)
        Assert.Equal(30D, f.dTorNumericUpDown.Value)
        Assert.Equal(3D, f.nXholeNumericUpDown.Value)
        Assert.True(f.ColumnTypeIPBToolStripMenuItemEn.Checked)
        Assert.Equal(14, f.Column_IPB_ComboBox.SelectedIndex)
        ' The test never sets bColumn. A value of 260 shows that opening put the section for index
        ' 14 back in place.
        Assert.Equal(260.0F, bColumn)
        ' Values set through one control are read back through its twin (En against Fa, menu
        ' against toolbar), so the loaded state reaches both.
        Assert.True(f.MenuItemBracingTopFa.Checked)
        Assert.True(f.TopAndBottomStiffnerToolStripEn.Checked)
        Assert.Equal("Hall A", f.Project.Text)
        Assert.Contains(path, f.Text)
        System.IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub AnchorButtonsShowTheirInputsWhichAreSavedAndReadBack()
        Dim f = NewBasePlate()
        Dim path = System.IO.Path.GetTempFileName()
        ' A control's Visible reads false while its tab is hidden, so the tab holding the anchor
        ' inputs is selected first.
        f.InsertBasePlateData.SelectedTab = f.TabPageE
        Dim holes = New Bitmap(f.HolePictureBox.Image)
        Assert.False(f.AncerBoltGroupBox.Visible)
        f.xAncerBoltButton.PerformClick()
        Assert.True(f.AncerBoltGroupBox.Visible)
        Assert.True(f.AncerBoltTypeGroupBox.Visible)
        Assert.False(f.xHoleGroupBox1.Visible)
        ' The hole view now shows the bolt's form.
        Assert.False(Same(holes, New Bitmap(f.HolePictureBox.Image)))
        f.dTorNumericUpDown.Value = 30
        f.ln_NumericUpDown.Value = 200
        f.AncerType2.Checked = True
        f.yAncerBoltButton.PerformClick()
        ' The hole button shows GroupBox32 and hides the other two groups, so each button shows
        ' one group at a time.
        f.xAncerBoltHoleButton.PerformClick()
        Assert.True(f.GroupBox32.Visible)
        Assert.False(f.xHoleGroupBox1.Visible)
        Assert.False(f.AncerBoltGroupBox.Visible)
        f.nYholeNumericUpDown.Value = 3
        f.dyT_NumericUpDown.Value = 60
        ' The bolt button is clicked last before saving. After opening, the test expects the
        ' bolt's groups to be visible again.
        f.xAncerBoltButton.PerformClick()
        BasePlateName = path
        f.ToolBarSave()

        f.ToolbarNew()
        ' New hides the bolt group, so seeing it visible after Open shows the state was restored.
        Assert.False(f.AncerBoltGroupBox.Visible)
        Using AnswerNextDialog(DialogResult.OK, path)
            f.OpenToolStripMenuItemEn.PerformClick()
        End Using
        Assert.True(f.AncerBoltTypeGroupBox.Visible)
        Assert.Equal(30D, f.dTorNumericUpDown.Value)
        Assert.Equal(200D, f.ln_NumericUpDown.Value)
        Assert.True(f.AncerType2.Checked)
        Assert.Equal(3D, f.nYholeNumericUpDown.Value)
        Assert.Equal(60D, f.dyT_NumericUpDown.Value)
        System.IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub WeightsFollowThePlateAndStiffenerSizes()
        Dim f = NewBasePlate()
        ' 400 x 400 x 30 of steel at 7850 kg/m3, before its holes.
        Assert.Equal("37.68 Kg", f.Weight1.Text)
        Dim Stiffeners = f.Weight(2)
        f.tPlateNumericUpDown.Value = 20
        f.ts2NumericUpDownL.Value = 9
        f.MainStiffnerToolStripButtonEn.PerformClick()
        ' At 20 mm the plate weighs 0.4 × 0.4 × 0.02 × 7850 = 25.12 kg.
        Assert.Equal("25.12 Kg", f.Weight1.Text)
        ' With the main stiffener switched off, the stiffener weight is zero and the total equals
        ' the plate weight alone.
        Assert.Equal("0.00 Kg", f.Weight2.Text)
        Assert.Equal(25.12!, f.tWeight, 2)
        ' Back on at half the thickness: half the weight.
        f.MainStiffnerToolStripButtonEn.PerformClick()
        Assert.Equal(Stiffeners / 2, f.Weight(2), 3)
    End Sub

    <Fact>
    Public Sub HoleCountBeyondThreeDiametersSpacingIsRefused()
        Dim f = NewBasePlate()
        ' 400 wide, 50 from each edge, 24 mm bolts: at most Int(300 / 72) + 1 = 5 holes.
        f.nXholeNumericUpDown.Value = 5
        Assert.Equal(5, CInt(BankData(29)))
        ' NumericUpDown throws ArgumentOutOfRangeException for a value above its Maximum. This
        ' shows the Maximum was set to 5 by the spacing rule.
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() f.nXholeNumericUpDown.Value = 6)
        Assert.Same(GoodImage, f.nXholeCheckedPicture.Image)
        ' 48 mm bolts leave room for Int(300 / 144) + 1 = 3.
        f.dTorNumericUpDown.Value = 48
        ' Lowering a NumericUpDown's Maximum below its Value pulls the Value down to the new
        ' Maximum, and the stored hole count follows.
        Assert.Equal(3D, f.nXholeNumericUpDown.Value)
        Assert.Equal(3, CInt(BankData(29)))
    End Sub
End Class
