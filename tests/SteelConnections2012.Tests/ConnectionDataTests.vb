Imports SteelConnections2012.My

''' <summary>
''' The connection screen's data: beams on and off with their sections, the file round trip.
''' </summary>
Public Class ConnectionDataTests
    Implements IDisposable

    ''' <summary>Leaves the screen through its Exit, not saving, so that the next test finds the main window.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The answer is given only for this Exit click, where it declines the save prompt.
        Using AnswerNextDialog(DialogResult.No)
            MyProject.Forms.BeamColumnConnection14.ExitToolStripMenuItemEn.PerformClick()
        End Using
    End Sub

    Private Shared Function Pages(ByVal f As BeamColumnConnection14) As IEnumerable(Of TabPage)
        ' TabPages holds only the pages on show, so Contains tells whether a beam's tab has been
        ' added or taken away.
        Return f.InsertConnectionData1.TabPages.Cast(Of TabPage)()
    End Function

    <Fact>
    Public Sub BeamSwitchedOnWithAnIpeSizeGetsThatProfile()
        Dim f = NewConnection()
        f.TopBeam3CheckBox.Checked = True
        Assert.Equal(1, CInt(BankData(12)))
        ' Switching the beam on also checks its twin box and adds TabPageD1.
        Assert.True(f.TopBeam3CheckBox1.Checked)
        Assert.Contains(f.TabPageD1, Pages(f))

        f.IPEBeam3ToolStripButtonEn.PerformClick()
        f.IPEBeam3ComboBox.SelectedIndex = 5
        ' Index 5 of the IPE list gives a 360 by 170 section.
        Assert.Equal(360.0F, hPBeam3)
        Assert.Equal(170.0F, bPBeam3)
        Assert.Equal(1, CInt(BankData(610)))
        Assert.Equal(5, CInt(BankData(78)))

        ' Clearing the twin box clears the first one too, so the two boxes are linked both ways.
        f.TopBeam3CheckBox1.Checked = False
        Assert.False(f.TopBeam3CheckBox.Checked)
        Assert.Equal(0, CInt(BankData(12)))
        Assert.DoesNotContain(f.TabPageD1, Pages(f))
    End Sub

    <Fact>
    Public Sub SaveNewOpenGivesTheDesignBack()
        Dim f = NewConnection()
        f.IPBBeam1ToolStripButtonEn.PerformClick()
        f.IPBBeam1ComboBox.SelectedIndex = 20
        f.hWPlateBeam1NumericUpDown.Value = 80
        f.LeftBeam2CheckBox.Checked = True
        f.IPEBeam2ToolStripButtonEn.PerformClick()
        f.IPEBeam2ComboBox.SelectedIndex = 10
        f.L2TopBeam2NumericUpDown.Value = 123
        f.t1BottomBeam2NumericUpDown.Value = 14
        f.Rotate23NumericUpDown180.Value = 180
        f.Project.Text = "Round trip"

        Dim file = Path.Combine(Path.GetTempPath(), "ConnectionDataTests.Sco")
        ConnectionName = file
        f.ToolBarSave()

        f.ToolbarNew()
        Assert.Equal("Unknown", ConnectionName)
        Assert.True(f.IBeam1ToolStripButtonEn.Checked)
        ' These defaults (180, unrotated, 35) differ from the saved values, so the asserts after
        ' Open can only pass if the file was read.
        Assert.Equal(180D, f.hWPlateBeam1NumericUpDown.Value)
        Assert.False(f.LeftBeam2CheckBox.Checked)
        Assert.Equal(0D, f.Rotate23NumericUpDown180.Value)
        Assert.Equal(35.0F, L2TopBeam2)

        Using AnswerNextDialog(DialogResult.OK, file)
            f.ToolbarOpen()
        End Using
        Assert.Equal(file, ConnectionName)
        Assert.True(f.IPBBeam1ToolStripButtonEn.Checked)
        Assert.Equal(80D, f.hWPlateBeam1NumericUpDown.Value)
        ' The test never sets hPBeam1. 140 is the depth that index 20 gives once the file is read.
        Assert.Equal(140.0F, hPBeam1)
        Assert.True(f.LeftBeam2CheckBox.Checked)
        Assert.Contains(f.TabPageB1, Pages(f))
        Assert.True(f.IPEBeam2ToolStripButtonEn.Checked)
        Assert.Equal(10, f.IPEBeam2ComboBox.SelectedIndex)
        Assert.Equal(220.0F, hPBeam2)
        Assert.Equal(123D, f.L2TopBeam2NumericUpDown.Value)
        Assert.Equal(123.0F, L2TopBeam2)
        Assert.Equal(14.0F, t1BottomBeam2)
        Assert.Equal(180D, f.Rotate23NumericUpDown180.Value)
        Assert.Equal("Round trip", f.Project.Text)
    End Sub

    <Fact>
    Public Sub NewAfterYesWithTheSaveCancelledKeepsTheDesign()
        Dim f = NewConnection()
        f.BottomBeam4CheckBox.Checked = True
        f.t1TopBeam4NumericUpDown.Value = 17
        ' Two answers are queued: Yes for the save prompt and Cancel for the dialog that follows.
        ' The larger Interval lets the Cancel arrive after the first dialog has closed.
        Using Yes = AnswerNextDialog(DialogResult.Yes), Cancel = AnswerNextDialog(DialogResult.Cancel)
            Cancel.Interval = 1500
            f.ToolbarNew()
        End Using
        ' A cancelled save stops New: the name stays "Unknown" and the beam and its thickness are
        ' kept.
        Assert.Equal("Unknown", ConnectionName)
        Assert.True(f.BottomBeam4CheckBox.Checked)
        Assert.Equal(17.0F, t1TopBeam4)
    End Sub

    <Fact>
    Public Sub CancelledOrFailedOpenLeavesTheDesign()
        Dim f = NewConnection()
        f.BottomBeam4CheckBox.Checked = True
        f.t1TopBeam4NumericUpDown.Value = 17
        Dim file = Path.Combine(Path.GetTempPath(), "ConnectionDataTests.Cancel.Sco")
        ConnectionName = file
        f.ToolBarSave()

        Using AnswerNextDialog(DialogResult.Cancel)
            f.ToolbarOpen()
        End Using
        Assert.Equal(file, ConnectionName)
        Assert.True(f.BottomBeam4CheckBox.Checked)
        Assert.Contains(f.TabPageE1, Pages(f))
        Assert.Equal(17.0F, t1TopBeam4)
        Assert.Equal(17, CInt(BankData(755)))

        ' A file cut short: the read fails, the design stays, and the file is closed for the next open.
        Dim Cut = Path.Combine(Path.GetTempPath(), "ConnectionDataTests.Cut.Sco")
        ' The copy keeps only the first 800 lines, so the read runs out partway through.
        IO.File.WriteAllLines(Cut, IO.File.ReadAllLines(file).Take(800))
        f.t1TopBeam4NumericUpDown.Value = 9
        ' The full file is saved again with 9, so a later successful open has a known value to
        ' give back.
        f.ToolBarSave()
        Using AnswerNextDialog(DialogResult.OK, Cut)
            ' ThrowsAny accepts whatever exception the short read raises.
            Assert.ThrowsAny(Of Exception)(Sub() f.ToolbarOpen())
        End Using
        ' The cut copy holds 17 in this slot. Finding 9 shows that nothing from the failed read
        ' was applied.
        Assert.Equal(9, CInt(BankData(755)))
        Using AnswerNextDialog(DialogResult.OK, file)
            f.ToolbarOpen()
        End Using
        Assert.Equal(file, ConnectionName)
        ' Opening the full file afterwards works and gives the 9 saved just before.
        Assert.Equal(9.0F, t1TopBeam4)
    End Sub
End Class
