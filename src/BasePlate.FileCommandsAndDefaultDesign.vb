Imports System.Drawing.Drawing2D

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each time the form loads it starts from the default design. It does not read a file.
    ''' </summary>
    Private Sub BasePlate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NewBasePlate()
    End Sub

    Public Sub NewBasePlate()

        mkhControl2 = 1
        ' Lifts the hole limits of the last design, so that the new one loads whole.
        Limitation23()

        ' ProgramIndex stays 1 while this form is open. BasePlate_Closing sets it back to 0.
        ProgramIndex = 1

        ' The dash styles are set on every new design, so a pen always starts a design with the
        ' pattern shown here.
        DoshDotPen04.DashStyle = DashStyle.DashDot
        DoshPen08.DashStyle = DashStyle.Dash
        DoshPen03.DashStyle = DashStyle.Dash
        DoshPen18.DashStyle = DashStyle.Dash

        FormatH.FormatFlags = StringFormatFlags.DisplayFormatControl
        FormatV.FormatFlags = StringFormatFlags.DirectionVertical
        ' FormatF writes right to left. DrawStressView uses it for the shear arrow and the anchor
        ' tension when they are drawn from the far end of the plate, so it keeps the text on that
        ' side of the arrow.
        FormatF.FormatFlags = StringFormatFlags.DirectionRightToLeft

        ' Index 1 of ImageList is the pass mark and index 0 the fail mark. Calculation assigns the
        ' same pair again before it sets the thickness mark.
        GoodImage = ImageList.Images.Item(1)
        BadImage = ImageList.Images.Item(0)

        ' The main window takes this form's icon while a base plate is open. BasePlate_Closing
        ' gives MainIcon back.
        Main.Icon = Me.Icon
        Main.MainStatusLabe.Text = LanguageText(130)

        ' "Unknown" means the design has no file yet. ToolBarSave checks it to decide whether to
        ' ask for a file name. The Closing, New and Open paths check it after a save to see
        ' whether the save dialog was cancelled.
        BasePlateName = "Unknown"

        BasePlateTextLanguage()
        Me.Text = LanguageText(130) & " - [ " & BasePlateName & " ]"

        FileName = ""

        ' NewData1 writes the defaults into BankData and NewData2 reads them back into the form.
        ' The call order is NewData1, then NewData2, then Limitation23, the same order ReadFile
        ' uses after it reads a file.
        NewData1()
        NewData2()
        Limitation23()

    End Sub

    ''' <summary>
    ''' Loads the default base plate into BankData, at the indices NewData2 reads back.
    ''' </summary>
    Public Sub NewData1()

        Dim I As Integer

        DesignCode = " AISC"
        DwgScale = "1/10"

        ' Every slot from 0 to Ndata is zeroed first. Any index that is not assigned below
        ' therefore starts at 0. Slot 0 is cleared as well, though SaveFile and ReadFile only use
        ' slots 1 to Ndata.
        For I = 0 To Ndata
            BankData(I) = 0
        Next

        'Plate
        BankData(1) = 400
        BankData(2) = 400
        BankData(3) = 30
        'Column IPB300 / IPE300, location
        BankData(4) = 12
        BankData(114) = 7
        BankData(5) = 200
        BankData(6) = 200
        'Main stiffener
        BankData(7) = 400
        BankData(8) = 200
        BankData(9) = 18
        BankData(10) = 30
        BankData(11) = 30
        BankData(12) = 30
        BankData(13) = 30
        'Secondary stiffeners
        BankData(14) = 140
        BankData(15) = 190
        BankData(16) = 100
        BankData(17) = 100
        BankData(18) = 20
        BankData(19) = 140
        BankData(20) = 190
        BankData(21) = 100
        BankData(22) = 100
        BankData(23) = 20
        BankData(190) = 140
        BankData(191) = 190
        BankData(192) = 100
        BankData(193) = 100
        BankData(194) = 20
        BankData(197) = 100
        BankData(198) = 100
        'Anchor bolts
        BankData(24) = 24
        BankData(25) = 50
        BankData(26) = 50
        BankData(27) = 50
        BankData(28) = 50
        BankData(29) = 2
        BankData(30) = 2
        'Bracings 1 to 4
        BankData(31) = 240 : BankData(32) = 270 : BankData(33) = 15 : BankData(34) = 80 : BankData(35) = 80 : BankData(36) = 60 : BankData(37) = 60
        BankData(38) = 250 : BankData(39) = 250 : BankData(40) = 15 : BankData(41) = 85 : BankData(42) = 85 : BankData(43) = 60 : BankData(44) = 60
        BankData(45) = 200 : BankData(46) = 300 : BankData(47) = 15 : BankData(48) = 100 : BankData(49) = 100 : BankData(50) = 60 : BankData(51) = 60
        BankData(52) = 200 : BankData(53) = 250 : BankData(54) = 15 : BankData(55) = 100 : BankData(56) = 100 : BankData(57) = 60 : BankData(58) = 60
        'Frames
        BankData(59) = 4400 : BankData(60) = 4000 : BankData(61) = 4000 : BankData(62) = 3300
        BankData(63) = 5000 : BankData(64) = 4000 : BankData(65) = 5000 : BankData(66) = 4000
        'Guide line, scale 1/10, grid
        BankData(85) = 1
        BankData(94) = 1
        BankData(97) = 1
        'Column type IPE
        BankData(116) = 1
        BankData(115) = 150
        BankData(117) = 130
        BankData(118) = 12
        BankData(119) = 185
        BankData(120) = 12
        BankData(121) = 300
        BankData(122) = 30
        BankData(123) = 240
        BankData(124) = 20
        BankData(127) = 20
        'Main stiffener on
        BankData(128) = 1
        'Loads
        BankData(130) = 60000
        BankData(131) = 0
        BankData(132) = 0
        BankData(133) = 1
        BankData(134) = 40000
        BankData(135) = 2400
        BankData(136) = 0
        BankData(137) = 0
        BankData(138) = 120
        BankData(139) = 3
        'Page setups
        BankData(170) = 100 : BankData(171) = 100 : BankData(172) = 100 : BankData(173) = 100
        BankData(180) = 100 : BankData(181) = 100 : BankData(182) = 100 : BankData(183) = 100
        BankData(174) = 3 : BankData(175) = 1 : BankData(176) = "A3" : BankData(177) = 8
        BankData(184) = 4 : BankData(185) = 1 : BankData(186) = "A4" : BankData(187) = 9
        'AISC
        BankData(210) = 1
        BankData(801) = ""
        BankData(802) = ""
        BankData(803) = ""
        BankData(804) = ""
        'Materials
        BankData(910) = 250
        BankData(911) = 2400
        BankData(912) = 3700
        BankData(913) = 2100000
        BankData(914) = 238752
        BankData(915) = "C25"
        BankData(916) = "S240"

    End Sub

#Region "BasePlate_Closing"
    Private Sub BasePlate_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim MsgBoxAnswer As MsgBoxResult
        Dim I As Integer
        ' A slot of BankData that differs from Control, the copy SaveFile leaves behind, means
        ' there are unsaved changes. The value 1 is only a flag here, and the dialog below
        ' replaces it.
        For I = 1 To Ndata
            If BankData(I) <> Control(I) Then
                MsgBoxAnswer = 1
                Exit For
            End If
        Next I
        '-----------------------------------------------
        If MsgBoxAnswer = 1 Then
            ' If ProgramLanguage is neither of the two tested here, MsgBoxAnswer stays 1. That
            ' matches none of Yes, No or Cancel, so the form closes without saving.
            If ProgramLanguage = "Farsi" Then
                MsgBoxAnswer = MessageBox.Show(LanguageText(200), LanguageText(201), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            End If
            If ProgramLanguage = "English (United States)" Then
                MsgBoxAnswer = MessageBox.Show(LanguageText(200), LanguageText(201), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
            '-----------------------------------------------
            If MsgBoxAnswer = MsgBoxResult.Yes Then
                ' ToolBarSave leaves BasePlateName at "Unknown" when its dialog is cancelled or
                ' returns an empty name. The close is then cancelled, so the design is kept.
                Call ToolBarSave()
                If BasePlateName = "Unknown" Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
            '-----------------------------------------------
            If MsgBoxAnswer = MsgBoxResult.Cancel Then
                ' Cancel keeps the form open. No falls through and closes without saving.
                e.Cancel = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------
        Main.Text = My.Application.Info.Title
        Main.MainStatusLabe.Text = LanguageText(100)
        Main.Icon = MainIcon
        ProgramIndex = 0
        Call TextLanguage()
    End Sub
#End Region

#Region "ToolbarNew"
    Public Sub ToolbarNew()
        Dim MsgBoxAnswer As MsgBoxResult
        Dim I As Integer
        '-----------------------------------------------
        For I = 1 To Ndata
            ' This is the same unsaved-change test as in BasePlate_Closing, with the same flag
            ' value 1.
            If BankData(I) <> Control(I) Then
                MsgBoxAnswer = 1
                Exit For
            End If
        Next I
        '-----------------------------------------------
        If MsgBoxAnswer = 1 Then
            ' If the language matches neither branch, the flag 1 meets none of the three answers
            ' below, so no new design is made.
            If ProgramLanguage = "Farsi" Then
                MsgBoxAnswer = MessageBox.Show(LanguageText(200), LanguageText(201), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            End If
            If ProgramLanguage = "English (United States)" Then
                MsgBoxAnswer = MessageBox.Show(LanguageText(200), LanguageText(201), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
            '-----------------------------------------------
            If MsgBoxAnswer = MsgBoxResult.Yes Then
                ToolBarSave()
                ' A cancelled save dialog leaves the current design in place rather than replacing
                ' it with the defaults.
                If BasePlateName = "Unknown" Then Exit Sub
                NewBasePlate()
            End If
            '-----------------------------------------------
            If MsgBoxAnswer = MsgBoxResult.No Then
                NewBasePlate()
            End If
            '-----------------------------------------------
            If MsgBoxAnswer = MsgBoxResult.Cancel Then Exit Sub
        Else
            ' When nothing is unsaved, ProgressBar runs over Ndata before the defaults load. The
            ' Yes and No paths above load them without it.
            Call ProgressBar(Ndata, 1)
            NewBasePlate()
        End If
    End Sub
#End Region

#Region "ToolBarOpen"
    Public Sub ToolbarOpen()
        Dim MsgBoxAnswer As MsgBoxResult
        Dim I As Integer
        '-----------------------------------------------
        For I = 1 To Ndata
            ' This is the same unsaved-change test as in ToolbarNew. Every path that goes on ends
            ' in OpenFile instead of NewBasePlate.
            If BankData(I) <> Control(I) Then
                MsgBoxAnswer = 1
                Exit For
            End If
        Next I
        '-----------------------------------------------
        If MsgBoxAnswer = 1 Then
            If ProgramLanguage = "Farsi" Then
                MsgBoxAnswer = MessageBox.Show(LanguageText(200), LanguageText(201), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            End If
            If ProgramLanguage = "English (United States)" Then
                MsgBoxAnswer = MessageBox.Show(LanguageText(200), LanguageText(201), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
            '-----------------------------------------------
            If MsgBoxAnswer = MsgBoxResult.Yes Then
                ToolBarSave()
                ' If the save was cancelled the current design is kept and no file dialog is
                ' shown.
                If BasePlateName = "Unknown" Then Exit Sub
                OpenFile()
            End If
            '-----------------------------------------------
            If MsgBoxAnswer = MsgBoxResult.No Then
                OpenFile()
            End If
            '-----------------------------------------------
            If MsgBoxAnswer = MsgBoxResult.Cancel Then Exit Sub
        Else
            OpenFile()
        End If
    End Sub
#End Region

#Region "OpenFile"
    Public Sub OpenFile()
        Dim TmpOpenFile As System.Windows.Forms.OpenFileDialog
        '-----------------------------------------------
        TmpOpenFile = OpenFileDialog
        TmpOpenFile.Title = "Open BasePlate File"
        TmpOpenFile.Filter = "BasePlate Files(*.Bpl)|*.Bpl"
        If TmpOpenFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' An OK with an empty name leaves at once, which skips TextLanguage below.
            If Len(TmpOpenFile.FileName) = 0 Then Exit Sub
            ' BasePlateName must hold the chosen path before ReadFile runs, because ReadFile opens
            ' that path.
            BasePlateName = TmpOpenFile.FileName
            ReadFile()
        End If
        TmpOpenFile = Nothing
        '-----------------------------------------------
        Call TextLanguage()
    End Sub

    ''' <summary>
    ''' Reads the file BasePlateName into BankData, in the order SaveFile writes it, and loads it.
    ''' </summary>
    Public Sub ReadFile()
        Dim I As Integer
        Me.Text = LanguageText(130) & " - [ " & BasePlateName & " ]"
        ' The clone keeps the current values. If the file is short or holds a value Input cannot
        ' convert, BankData is restored, and the error is then passed on to the caller.
        Dim Backup As Array = BankData.Clone()
        FileOpen(2, BasePlateName, OpenMode.Input)
        Try
            ' Values are read in slot order 1 to Ndata, one Input per slot. This matches the
            ' WriteLine order in SaveFile.
            For I = 1 To Ndata
                Input(2, BankData(I))
            Next I
        Catch
            Array.Copy(Backup, BankData, Backup.Length)
            Throw
        Finally
            ' The Finally block closes file number 2 whether the read succeeds or fails.
            FileClose(2)
        End Try
        '-----------------------------------------------
        Call ProgressBar(Ndata, 1)
        ' This follows the same order as NewBasePlate. Limitation23 is called before and after
        ' NewData2 puts the read values into the form.
        mkhControl2 = 1
        Limitation23()
        NewData2()
        Limitation23()
    End Sub
#End Region

#Region "ToolBarSave"
    Public Sub ToolBarSave()
        Dim TmpSaveFile As System.Windows.Forms.SaveFileDialog
        TmpSaveFile = SaveFileDialog
        '-----------------------------------------------
        If BasePlateName = "Unknown" Then
            TmpSaveFile.Title = "Save BasePlate File"
            TmpSaveFile.Filter = "BasePlate Files(*.Bpl)|*.Bpl"
            If TmpSaveFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If Len(TmpSaveFile.FileName) = 0 Then Exit Sub
                BasePlateName = TmpSaveFile.FileName
                Me.Text = LanguageText(130) & " - [ " & BasePlateName & " ]"
                SaveFile()
            End If
        Else
            SaveFile()
        End If
        ' Only the local reference is cleared. The form's SaveFileDialog remains for the next
        ' call.
        TmpSaveFile = Nothing
        '-----------------------------------------------
    End Sub
#End Region

#Region "SaveFile"
    Public Sub SaveFile()
        Dim I As Integer
        '-----------------------------------------------
        FileOpen(1, BasePlateName, OpenMode.Output)
        Try
            For I = 1 To Ndata
                WriteLine(1, BankData(I))
                ' Copying each value into Control makes the unsaved-change tests in Closing, New
                ' and Open find no difference until a value changes again.
                Control(I) = BankData(I)
            Next I
        Finally
            FileClose(1)
        End Try
        '-----------------------------------------------
        Call TextLanguage()
        ' ProgressBar runs after the file is closed and TextLanguage has refreshed the form's
        ' texts.
        Call ProgressBar(Ndata, 1)
    End Sub
#End Region

#Region "SaveAsMenuItem"
    Public Sub SaveAsMenuItem()
        Dim TmpSaveFile As System.Windows.Forms.SaveFileDialog
        TmpSaveFile = SaveFileDialog
        '-----------------------------------------------
        TmpSaveFile.Title = "Save BasePlate File As..."
        TmpSaveFile.Filter = "BasePlate Files(*.Bpl)|*.Bpl"
        If TmpSaveFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            If Len(TmpSaveFile.FileName) = 0 Then Exit Sub
            BasePlateName = TmpSaveFile.FileName
            Me.Text = LanguageText(130) & " - [ " & BasePlateName & " ]"
            SaveFile()
        End If
        TmpSaveFile = Nothing
        '-----------------------------------------------
    End Sub
#End Region

    ''' <summary>
    ''' Each English and Farsi button or menu item is wired to the same shared method, so a change
    ''' to New, Open, Save or Save As only needs to be made once.
    ''' </summary>
    Private Sub NewToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButtonEn.Click
        ToolbarNew()
    End Sub
    Private Sub NewToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButtonFa.Click
        ToolbarNew()
    End Sub
    Private Sub NewToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItemEn.Click
        ToolbarNew()
    End Sub
    Private Sub NewToolStripMenuItemFa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItemFa1.Click
        ToolbarNew()
    End Sub
    Private Sub OpenToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButtonEn.Click
        ToolbarOpen()
    End Sub
    Private Sub OpenToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButtonFa.Click
        ToolbarOpen()
    End Sub
    Private Sub OpenToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItemEn.Click
        ToolbarOpen()
    End Sub
    Private Sub OpenToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItemFa.Click
        ToolbarOpen()
    End Sub
    Private Sub SaveToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButtonEn.Click
        ToolBarSave()
    End Sub
    Private Sub SaveToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButtonFa.Click
        ToolBarSave()
    End Sub
    Private Sub SaveToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItemEn.Click
        ToolBarSave()
    End Sub
    Private Sub SaveToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItemFa.Click
        ToolBarSave()
    End Sub
    Private Sub SaveAsToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItemEn.Click
        SaveAsMenuItem()
    End Sub
    Private Sub SaveAsToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItemFa.Click
        SaveAsMenuItem()
    End Sub
    Private Sub ExitToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItemEn.Click
        ' Me.Close raises BasePlate_Closing, so exiting from the menu or the context menu also
        ' gets the unsaved-changes prompt.
        Me.Close()
    End Sub
    Private Sub ExitToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItemFa.Click
        Me.Close()
    End Sub
    Private Sub ExitContextMenuStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitContextMenuStripEn.Click
        Me.Close()
    End Sub
    Private Sub ExitContextMenuStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitContextMenuStripFa.Click
        Me.Close()
    End Sub
    Private Sub CalcToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcToolStripButtonEn.Click
        ' Shell starts the Windows calculator with focus and returns without waiting for it.
        Shell("calc.exe", AppWinStyle.NormalFocus)
    End Sub
    Private Sub CalcToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcToolStripButtonFa.Click
        Shell("calc.exe", AppWinStyle.NormalFocus)
    End Sub
    Private Sub HelpToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButtonEn.Click
        ' Help opens whatever MyHelpDirectory points to, with this form as its parent.
        Help.ShowHelp(Me, MyHelpDirectory)
    End Sub
    Private Sub HelpToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButtonFa.Click
        Help.ShowHelp(Me, MyHelpDirectory)
    End Sub
End Class
