''' <summary>
''' Sets up the main window on load and restores the interface language from a two-line settings
''' text file, letting the user switch between Farsi and English from the menu. ProgramInformation
''' fills the shared directory paths and ProgramLanguage, which the menu handlers later use when
''' they rewrite the same file. Each language change ends by calling TextLanguage so that the shown
''' text follows ProgramLanguage.
''' </summary>
Public Class Main

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BuildNumber.Text = "Build 13900930"
        MainText(1) = "Design by : Jane Doe (designer@mail.example)"
        ' ProgramInformation must run before the menu handlers are used, because it sets
        ' MySystemDirectory, which they need to build the file path.
        ProgramIndex = 0
        ProgramInformation()
        Me.Text = My.Application.Info.Title
        MainIcon = Me.Icon
        MainStatusLabe.Text = LanguageText(100)

        TextLanguage()
        ' Hosts MainForm as an MDI child inside this window.
        MainForm.MdiParent = Me
        MainForm.Show()
    End Sub

    Public Sub ProgramInformation()
        ' The settings file name is the product name with "a" appended, and the same text is
        ' written as the file's first line.
        Dim FileInformation = My.Application.Info.ProductName + "a"
        MySystemDirectory = "C:\SteelConnections2012\System"
        MyHelpDirectory = "C:\SteelConnections2012\Help"
        Dim FilePath As String = MySystemDirectory + "\" + FileInformation + ".txt"
        ' Error 76 is Visual Basic's path-not-found error. On it, the code below creates both
        ' folders and a default English settings file, then reopens that file for reading.
        On Error GoTo Line
        FileOpen(1, FilePath, OpenMode.Input)
Line:
        If Err.Number = 76 Then
            MkDir(MySystemDirectory)
            MkDir(MyHelpDirectory)
            FileOpen(1, FilePath, OpenMode.Output)
            PrintLine(1, FileInformation)
            PrintLine(1, "English (United States)")
            FileClose(1)
            FileOpen(1, FilePath, OpenMode.Input)
            Err.Number = 0
        End If
        If Err.Number = 0 Then
            ' The first read skips the name line and the second keeps the language line. Any other
            ' value leaves the button and the checks unchanged.
            ProgramLanguage = LineInput(1)
            ProgramLanguage = LineInput(1)
            If ProgramLanguage = "Farsi" Then
                ToolStripSplitButton.Text = "FA"
                ToolStripSplitButton.ToolTipText = "Farsi"
                FarsiToolStripMenuItem.Checked = True
                EnglishToolStripMenuItem.Checked = False
            End If
            If ProgramLanguage = "English (United States)" Then
                ToolStripSplitButton.Text = "EN"
                ToolStripSplitButton.ToolTipText = "English (United States)"
                FarsiToolStripMenuItem.Checked = False
                EnglishToolStripMenuItem.Checked = True
            End If
            FileClose(1)
        End If
        TextLanguage()
    End Sub

    Private Sub FarsiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FarsiToolStripMenuItem.Click
        Dim FileInformation = My.Application.Info.ProductName + "a"
        ToolStripSplitButton.Text = "FA"
        ToolStripSplitButton.ToolTipText = "Farsi"
        FarsiToolStripMenuItem.Checked = True
        EnglishToolStripMenuItem.Checked = False
        ' Output mode replaces the whole file, keeping the two-line layout that ProgramInformation
        ' reads at the next start.
        FileOpen(2, MySystemDirectory + "\" + FileInformation + ".txt", OpenMode.Output)
        PrintLine(2, FileInformation)
        PrintLine(2, "Farsi")
        FileClose(2)
        ProgramLanguage = "Farsi"
        TextLanguage()
        Me.Refresh()
    End Sub

    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        Dim FileInformation = My.Application.Info.ProductName + "a"
        ToolStripSplitButton.Text = "EN"
        ToolStripSplitButton.ToolTipText = "English (United States)"
        FarsiToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = True
        ' Does the same as the Farsi handler, but with the English language name.
        FileOpen(2, MySystemDirectory + "\" + FileInformation + ".txt", OpenMode.Output)
        PrintLine(2, FileInformation)
        PrintLine(2, "English (United States)")
        FileClose(2)
        ProgramLanguage = "English (United States)"
        TextLanguage()
        Me.Refresh()
    End Sub
End Class
