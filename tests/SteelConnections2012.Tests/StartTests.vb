Imports SteelConnections2012.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The start and the language switch, through the program's own default form instances.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Parallel test runs are turned off for the assembly because every test class drives the same
    ''' shared default form instances.
    ''' </summary>
    <Fact>
    Public Sub MainOpensWithMainFormAsItsVisibleChild()
        Dim m = MyProject.Forms.Main
        m.Show()
        Assert.Same(m, MyProject.Forms.MainForm.MdiParent)
        Assert.True(MyProject.Forms.MainForm.Visible)
        Assert.Equal("SteelConnections2012", m.Text)
    End Sub

    <Fact>
    Public Sub LanguageSwitchChangesStripsAndIsReadBackAtTheNextStart()
        Dim m = MyProject.Forms.Main
        m.Show()
        Dim f = MyProject.Forms.MainForm
        ' The command is clicked on Main, but the strips checked are MainForm's, so the switch
        ' must reach the child screen too.
        m.FarsiToolStripMenuItem.PerformClick()
        Assert.True(f.MenuStripFa.Visible)
        Assert.False(f.MenuStripEn.Visible)
        Assert.Equal("FA", m.ToolStripSplitButton.Text)

        ' Clearing ProgramLanguage first means the value asserted next can only have been set by
        ' ProgramInformation.
        ProgramLanguage = ""
        m.ProgramInformation()
        Assert.Equal("Farsi", ProgramLanguage)

        ' Switching back checks the reverse direction and leaves the test ending in English.
        m.EnglishToolStripMenuItem.PerformClick()
        Assert.True(f.MainToolStripEn.Visible)
        Assert.False(f.MainToolStripFa.Visible)
        ProgramLanguage = ""
        m.ProgramInformation()
        Assert.Equal("English (United States)", ProgramLanguage)
        Assert.Equal("EN", m.ToolStripSplitButton.Text)
    End Sub
End Class
