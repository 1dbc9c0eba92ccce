Imports SteelConnections2012.My

''' <summary>
''' The connection screen as its designer lays it out: opened from MainForm's New connection command.
''' </summary>
Public Class ConnectionScreenTests

    <Fact>
    Public Sub NewConnectionOpensTheScreenWithTheDefaultsInItsControls()
        Dim f = NewConnection()
        Try
            Assert.True(f.Visible)
            Assert.Same(MyProject.Forms.Main, f.MdiParent)
            Assert.Equal("Unknown", ConnectionName)
            Assert.True(f.RightBeam1CheckBox.Checked)
            Assert.Equal(12, f.ColumnIPBComboBox.SelectedIndex)
            Assert.Equal(180D, f.DistColumnNumericUpDown.Value)
            Assert.Equal(360D, f.hWboxIBeam1NumericUpDown.Value)
            Assert.Equal(0.6D, f.Zoom3NumericUpDown.Value)
            Assert.Equal(14D, f.K1.Value)
            Assert.True(f.AISCToolStripMenuItemEn.Checked)
            Assert.Equal("Hartwell's Building", f.Project.Text)
            ' The beam fields and the parts of beam 1, the only beam on.
            Assert.True(f.RightBeam1CheckBox1.Checked)
            Assert.True(f.RightBeam1ToolStripMenuItemEn.Checked)
            Assert.False(f.LeftBeam2CheckBox1.Checked)
            Assert.Contains(f.TabPageC1, f.InsertConnectionData1.TabPages.Cast(Of TabPage)())
            Assert.DoesNotContain(f.TabPageB1, f.InsertConnectionData1.TabPages.Cast(Of TabPage)())
            Assert.True(f.IBeam1ToolStripButtonEn.Checked)
            Assert.Equal(360.0F, hWboxIBeam1)
            Assert.Equal(100.0F, L1TopBeam1)
            Assert.Equal(100.0F + 35.0F + 90.0F, LTopPlate1Beam1)
            Assert.Equal(20.0F, t1TopBeam1)
            Assert.Equal(230.0F, b1BottomBeam1)
            Assert.Equal(12.0F, t1pBeam1)
            ' The three views are drawn once the design is loaded.
            Assert.True(f.DrawScale12 > 0)
            Assert.True(f.DrawScale13 > 0)
            Assert.True(f.DrawScale23 > 0)
            Assert.True(f.Lxx > 0)
        Finally
            CloseScreen(f)
        End Try
    End Sub

    <Fact>
    Public Sub NewConnectionKeepsTheSectionsPlateLimits()
        Dim f = NewConnection()
        Try
            f.hWPlateColumnNumericUpDown.Text = "500"
            f.hWPlateBeam2NumericUpDown.Text = "400"
            Assert.Equal(208D, f.hWPlateColumnNumericUpDown.Value)
            Assert.Equal(248.6D, f.hWPlateBeam2NumericUpDown.Value)
        Finally
            CloseScreen(f)
        End Try
    End Sub

    <Fact>
    Public Sub LanguageSwitchShowsTheScreensOtherStrips()
        Dim f = NewConnection()
        Dim m = MyProject.Forms.Main
        Try
            m.FarsiToolStripMenuItem.PerformClick()
            Assert.True(f.MenuStripFa.Visible)
            Assert.True(f.MainToolStripFa.Visible)
            Assert.False(f.MenuStripEn.Visible)
            m.EnglishToolStripMenuItem.PerformClick()
            Assert.True(f.MainToolStripEn.Visible)
            Assert.False(f.MainToolStripFa.Visible)
        Finally
            CloseScreen(f)
        End Try
    End Sub

    ''' <summary>
    ''' In Main at its designed size every control of the screen, the angle check boxes and Add / Remove parts
    ''' included, lies within the screen's client area: none is out of reach.
    ''' </summary>
    <Fact>
    Public Sub EveryControlLiesWithinTheScreenInMainAtItsDesignedSize()
        Dim f = NewConnection()
        Dim Outside As New List(Of String)
        Dim Walk As Action(Of Control) = Nothing
        Walk = Sub(p)
                   For Each c As Control In p.Controls
                       If Not f.ClientRectangle.Contains(f.RectangleToClient(p.RectangleToScreen(c.Bounds))) Then Outside.Add(c.Name)
                       Walk(c)
                   Next
               End Sub
        Try
            Walk(f)
            Assert.Empty(Outside)
        Finally
            CloseScreen(f)
        End Try
    End Sub
End Class
