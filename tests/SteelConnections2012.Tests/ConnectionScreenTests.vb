Imports SteelConnections2012.My

''' <summary>
''' The connection screen as its designer lays it out: opened from MainForm's New connection command.
''' </summary>
Public Class ConnectionScreenTests

    ''' <summary>A fresh screen opened as MainForm's New connection opens it, with Main shown first.</summary>
    Private Shared Function NewConnectionScreen() As BeamColumnConnection14
        MyProject.Forms.Main.Show()
        MyProject.Forms.BeamColumnConnection14 = Nothing
        MyProject.Forms.MainForm.DesignSteelConnection14()
        Return MyProject.Forms.BeamColumnConnection14
    End Function

    ''' <summary>
    ''' Closes the screen through its Closing, which gives Main and MainForm back their texts and strips. The
    ''' design is marked saved first, as after the save prompt, which a test cannot answer.
    ''' </summary>
    Private Shared Sub CloseScreen(ByVal f As BeamColumnConnection14)
        For i As Integer = 1 To Ndata
            Control(i) = BankData(i)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub NewConnectionOpensTheScreenWithTheDefaultsInItsControls()
        Dim f = NewConnectionScreen()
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
        Finally
            CloseScreen(f)
        End Try
    End Sub

    <Fact>
    Public Sub NewConnectionKeepsTheSectionsPlateLimits()
        Dim f = NewConnectionScreen()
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
        Dim f = NewConnectionScreen()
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
        Dim f = NewConnectionScreen()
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
