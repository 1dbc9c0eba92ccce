Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

#Region "LocalCoordinationAxis4"
    ''' <summary>
    ''' Draws a small axis symbol at (x, y) on ev: a 10 by 10 brown square centred on the point, a
    ''' black arrow pointing right labelled t2, and a black arrow pointing down (screen y grows
    ''' downward) labelled t1. Every parameter is Object, so the calls are late bound, and ev may be
    ''' any object with matching DrawRectangle, DrawLine and DrawString members. With Code = 1 the
    ''' method makes its own Graphics from DrawPlatForm and disposes it at the end; with any other
    ''' Code it draws on the caller's ev.
    ''' </summary>
    Public Sub LocalCoordinationAxis4(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal x As Object, ByVal y As Object, ByVal t1 As Object, ByVal t2 As Object, ByVal Code As Object)
        ' Both pens are created on each call and disposed before returning; oFont1 and Brush03 are
        ' shared members, used here but not disposed.
        Dim BrownPen As New Pen(Color.Brown, 1)
        Dim BlackPen As New Pen(Color.Black, 1)
        '-----------------------------------------------
        If Code = 1 Then ev = DrawPlatForm.CreateGraphics
        '-----------------------------------------------
        ev.DrawRectangle(BrownPen, x - 5, y - 5, 10, 10)
        ' Each shaft starts 5 from the centre, at the square's edge, and ends at 35, where its
        ' arrowhead begins; e.g. x = 100, y = 50 gives a horizontal shaft from (105, 50) to (135,
        ' 50).
        ev.DrawLine(BlackPen, x + 5, y, x + 35, y)
        ev.DrawLine(BlackPen, x, y + 35, x, y + 5)
        '-----------------------------------------------
        ev.DrawLine(BlackPen, x + 45, y, x + 35, y - 3)
        ' The right arrowhead is a triangle of three lines, with its tip at x + 45 and a 6-pixel
        ' base at x + 35.
        ev.DrawLine(BlackPen, x + 45, y, x + 35, y + 3)
        ev.DrawLine(BlackPen, x + 35, y - 3, x + 35, y + 3)
        '-----------------------------------------------
        ev.DrawLine(BlackPen, x, y + 45, x + 3, y + 35)
        ' The down arrowhead mirrors it, with its tip at y + 45 and its base from x - 3 to x + 3
        ' at y + 35.
        ev.DrawLine(BlackPen, x, y + 45, x - 3, y + 35)
        ev.DrawLine(BlackPen, x + 3, y + 35, x - 3, y + 35)
        '-----------------------------------------------
        ev.DrawString(t1, oFont1, Brush03, x - 5, y + 45)
        ' t1 sits just under the down arrow's tip; t2 sits just right of the right arrow's tip, 8
        ' pixels above the shaft.
        ev.DrawString(t2, oFont1, Brush03, x + 45, y - 8)
        BrownPen.Dispose()
        BlackPen.Dispose()
        ' Only the Graphics made here from DrawPlatForm is disposed, so an ev passed in by the
        ' caller stays usable.
        If Code = 1 Then ev.Dispose()
    End Sub
#End Region

#Region "ZoomNumericUpDown"
    ''' <summary>
    ''' Zoom13, Zoom12 and Zoom23 form one linked group. Say the user sets 13: its handler sets 12,
    ''' the 12 handler sets 23, and every later assignment finds the same value and raises nothing.
    ''' So each of the three handlers runs once, and Changed13, Changed12 and Changed23 each run
    ''' once, without the mkhControl1 test that the other zoom handlers use.
    ''' </summary>
    Private Sub Zoom13NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom13NumericUpDown.ValueChanged
        ' The control's Decimal value is narrowed to Single for the shared Zoom13 field.
        Zoom13 = CSng(Zoom13NumericUpDown.Value)
        ' BankData is what SaveFile writes and what the unsaved-change checks compare with
        ' Control, as far as the index lies within 1 to Ndata.
        BankData(413) = Zoom13
        Changed13()
        ' NumericUpDown raises ValueChanged only when Value really changes, so the three linked
        ' handlers call each other once and stop when all hold the same value. The value must lie
        ' within each control's Minimum and Maximum or the assignment throws.
        Zoom12NumericUpDown.Value = CDec(Zoom13)
        Zoom23NumericUpDown.Value = CDec(Zoom13)
    End Sub

    Private Sub Zoom12NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom12NumericUpDown.ValueChanged
        Zoom12 = CSng(Zoom12NumericUpDown.Value)
        BankData(412) = Zoom12
        Changed12()
        Zoom13NumericUpDown.Value = CDec(Zoom12)
        Zoom23NumericUpDown.Value = CDec(Zoom12)
    End Sub

    Private Sub Zoom23NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom23NumericUpDown.ValueChanged
        Zoom23 = CSng(Zoom23NumericUpDown.Value)
        BankData(423) = Zoom23
        Changed23()
        Zoom13NumericUpDown.Value = CDec(Zoom23)
        Zoom12NumericUpDown.Value = CDec(Zoom23)
    End Sub

    ''' <summary>
    ''' Zoom2, Zoom4, Zoom5, Zoom9, Zoom10 and Zoom11 each stand alone. Each stores its value in its
    ''' own BankData slot and redraws through its Changed routine only when mkhControl1 is 2; with
    ''' any other mkhControl1 the value is stored but nothing is redrawn.
    ''' </summary>
    Private Sub Zoom2NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom2NumericUpDown.ValueChanged
        Zoom02 = CSng(Zoom2NumericUpDown.Value)
        BankData(402) = Zoom02
        If mkhControl1 = 2 Then Changed02()
    End Sub

    ''' <summary>
    ''' A change to Zoom3 sets 6, whose handler sets 7 and 8, and so on until all four match. The
    ''' Changed calls in this group depend on mkhControl1 = 2, while the values spread regardless,
    ''' except from Zoom8.
    ''' </summary>
    Private Sub Zoom3NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom3NumericUpDown.ValueChanged
        Zoom03 = CSng(Zoom3NumericUpDown.Value)
        BankData(403) = Zoom03
        If mkhControl1 = 2 Then Changed03()
        ' Zoom 3, 6, 7 and 8 form one linked group, and the same rule ends the chain.
        Zoom6NumericUpDown.Value = CDec(Zoom03)
        Zoom7NumericUpDown.Value = CDec(Zoom03)
        Zoom8NumericUpDown.Value = CDec(Zoom03)
    End Sub

    Private Sub Zoom4NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom4NumericUpDown.ValueChanged
        Zoom04 = CSng(Zoom4NumericUpDown.Value)
        BankData(404) = Zoom04
        If mkhControl1 = 2 Then Changed04()
    End Sub

    Private Sub Zoom9NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom9NumericUpDown.ValueChanged
        Zoom09 = CSng(Zoom9NumericUpDown.Value)
        BankData(409) = Zoom09
        If mkhControl1 = 2 Then Changed09()
    End Sub

    Private Sub Zoom10NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom10NumericUpDown.ValueChanged
        Zoom10 = CSng(Zoom10NumericUpDown.Value)
        BankData(410) = Zoom10
        If mkhControl1 = 2 Then Changed10()
    End Sub

    Private Sub Zoom11NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom11NumericUpDown.ValueChanged
        Zoom11 = CSng(Zoom11NumericUpDown.Value)
        BankData(411) = Zoom11
        If mkhControl1 = 2 Then Changed11()
    End Sub

    Private Sub Zoom5NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom5NumericUpDown.ValueChanged
        Zoom05 = CSng(Zoom5NumericUpDown.Value)
        BankData(405) = Zoom05
        If mkhControl1 = 2 Then Changed05()
    End Sub

    Private Sub Zoom6NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom6NumericUpDown.ValueChanged
        Zoom06 = CSng(Zoom6NumericUpDown.Value)
        BankData(406) = Zoom06
        If mkhControl1 = 2 Then Changed06()
        Zoom3NumericUpDown.Value = CDec(Zoom06)
        Zoom7NumericUpDown.Value = CDec(Zoom06)
        Zoom8NumericUpDown.Value = CDec(Zoom06)
    End Sub

    Private Sub Zoom7NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom7NumericUpDown.ValueChanged
        Zoom07 = CSng(Zoom7NumericUpDown.Value)
        BankData(407) = Zoom07
        If mkhControl1 = 2 Then Changed07()
        Zoom3NumericUpDown.Value = CDec(Zoom07)
        Zoom6NumericUpDown.Value = CDec(Zoom07)
        Zoom8NumericUpDown.Value = CDec(Zoom07)
    End Sub

    Private Sub Zoom8NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom8NumericUpDown.ValueChanged
        Zoom08 = CSng(Zoom8NumericUpDown.Value)
        BankData(408) = Zoom08
        ' Zoom8 passes its value to 3, 6 and 7 only when mkhControl1 = 2; the others in the group
        ' pass theirs on every time.
        If mkhControl1 = 2 Then
            Changed08()
            Zoom3NumericUpDown.Value = CDec(Zoom08)
            Zoom6NumericUpDown.Value = CDec(Zoom08)
            Zoom7NumericUpDown.Value = CDec(Zoom08)
        End If
    End Sub

    ''' <summary>
    ''' The rotation handlers store the control's Decimal in BankData 50 to 52 without the Single
    ''' conversion the zoom handlers use. Rotate12 and Rotate13 redraw through their matching
    ''' Changed routine and Rotate23 calls ChangedAll, all only when mkhControl1 is 2.
    ''' </summary>
    Private Sub Rotate12NumericUpDown180_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rotate12NumericUpDown180.ValueChanged
        BankData(50) = Rotate12NumericUpDown180.Value
        If mkhControl1 = 2 Then Changed12()
    End Sub

    Private Sub Rotate13NumericUpDown180_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rotate13NumericUpDown180.ValueChanged
        BankData(51) = Rotate13NumericUpDown180.Value
        If mkhControl1 = 2 Then Changed13()
    End Sub

    Private Sub Rotate23NumericUpDown180_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rotate23NumericUpDown180.ValueChanged
        BankData(52) = Rotate23NumericUpDown180.Value
        If mkhControl1 = 2 Then ChangedAll()
    End Sub
#End Region

#Region "ToolbarNew"
    ''' <summary>
    ''' Starts a new connection, but first asks whether to save when any of BankData 1 to Ndata
    ''' differs from Control.
    ''' </summary>
    Public Sub ToolbarNew()
        ' MessageBox.Show returns a DialogResult whose Yes, No and Cancel numbers match
        ' MsgBoxResult, so the answer can be stored here and tested below.
        Dim MsgBoxAnswer As MsgBoxResult
        Dim I As Integer
        '----------------------------------------------- 
        For I = 1 To Ndata
            If BankData(I) <> Control(I) Then
                ' MsgBoxAnswer starts at 0; setting it to 1 here only flags that some BankData
                ' item differs from its last saved copy in Control.
                MsgBoxAnswer = 1
                Exit For
            End If
        Next I
        '----------------------------------------------- 
        If MsgBoxAnswer = 1 Then
            ' A box is shown only for the Farsi and English (United States) settings. With any
            ' other ProgramLanguage, MsgBoxAnswer stays 1, which equals none of Yes, No or Cancel,
            ' so the method ends with nothing done.
            If ProgramLanguage = "Farsi" Then
                ' RtlReading lays the text out right to left for Farsi; the Open and Closing
                ' prompts use RightAlign instead.
                MsgBoxAnswer = MessageBox.Show(LanguageText(200), LanguageText(201), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            End If
            If ProgramLanguage = "English (United States)" Then
                MsgBoxAnswer = MessageBox.Show(LanguageText(200), LanguageText(201), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
            '----------------------------------------------- 
            If MsgBoxAnswer = MsgBoxResult.Yes Then
                ' If the save dialog is cancelled, ToolBarSave returns without saving and
                ' the new connection is not started.
                ToolBarSave()
                If ConnectionName = "Unknown" Then Exit Sub
                NewConnection011()
            End If
            '----------------------------------------------- 
            If MsgBoxAnswer = MsgBoxResult.No Then
                ' No discards the unsaved values and starts over.
                NewConnection011()
            End If
            '----------------------------------------------- 
            If MsgBoxAnswer = MsgBoxResult.Cancel Then Exit Sub
        Else
            '-----------------------------------------------09/01/2014
            Call ProgressBar(Ndata, 1)
            ' ProgressBar and NewTabPage1 run only on this unchanged-data path; after Yes or No,
            ' only NewConnection011 runs.
            NewConnection011()
            NewTabPage1()
        End If
    End Sub
#End Region

#Region "ToolBarOpen"
    ''' <summary>
    ''' Opens a connection file after the same unsaved-change prompt as ToolbarNew, which also does
    ''' nothing when ProgramLanguage is neither of the two values checked.
    ''' </summary>
    Public Sub ToolbarOpen()
        Dim MsgBoxAnswer As MsgBoxResult
        Dim I As Integer
        '----------------------------------------------- 
        For I = 1 To Ndata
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
                If ConnectionName = "Unknown" Then Exit Sub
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
        ' Runs after OpenFile even when its file dialog is cancelled; only Cancel in the message
        ' box, or cancelling the save dialog after Yes, skips it.
        NewTabPage1()
    End Sub
#End Region

#Region "OpenFile"
    ''' <summary>
    ''' Loads a file chosen by the user into BankData. The read is all or nothing: a failure partway
    ''' through restores the earlier BankData and passes the exception on, and the file is closed
    ''' either way. ProgressBar and NewData2 run only after a full read. TextLanguage also runs
    ''' after a cancelled dialog, but not after the empty-name exit or an exception.
    ''' </summary>
    Public Sub OpenFile()
        '-----------------------------------------------
        Dim I As Integer
        ' TmpOpenFile refers to the form's OpenFileDialog component, so Title and Filter stay set
        ' on it; setting TmpOpenFile to Nothing later only drops this reference.
        Dim TmpOpenFile As System.Windows.Forms.OpenFileDialog
        '-----------------------------------------------
        TmpOpenFile = OpenFileDialog
        TmpOpenFile.Title = "Open SteelConnection File"
        TmpOpenFile.Filter = "SteelConnection Files(*.Sco)|*.Sco"
        If TmpOpenFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            If Len(TmpOpenFile.FileName) = 0 Then Exit Sub
            ' ConnectionName and the caption change before the read, so the Catch below does not
            ' undo them.
            ConnectionName = TmpOpenFile.FileName
            Me.Text = LanguageText(130) & " - [ " & ConnectionName & " ]"
            ' Clone gives a shallow copy of the array, which is enough to restore the elements
            ' that Input replaces.
            Dim Backup As Array = BankData.Clone()
            ' FileOpen sits outside the Try: if opening fails, BankData is untouched and there is
            ' nothing to close. File number 2 must not already be open.
            FileOpen(2, ConnectionName, OpenMode.Input)
            Try
                For I = 1 To Ndata
                    ' Reads Ndata values in index order; the file must come from SaveFile with the
                    ' same Ndata and order, or values shift or reading runs past the end of the file.
                    Input(2, BankData(I))
                Next I
            Catch
                ' Array.Copy writes the saved elements back over BankData in place, so any other
                ' reference to the same array also sees the restore.
                Array.Copy(Backup, BankData, Backup.Length)
                ' Throw with no operand rethrows the same exception, so the caller sees the
                ' original error.
                Throw
            Finally
                ' Runs on success and on failure, after the Catch has restored BankData.
                FileClose(2)
            End Try
            '-----------------------------------------------09/01/2014
            Call ProgressBar(Ndata, 1)
            NewData2()
        End If
        TmpOpenFile = Nothing
        '-----------------------------------------------
        Call TextLanguage()
    End Sub
#End Region

#Region "ToolBarSave"
    ''' <summary>
    ''' Saves to ConnectionName and asks for a file name only while it is "Unknown", the value
    ''' callers test to learn whether a save took place. Cancelling the dialog leaves it "Unknown"
    ''' and writes no file.
    ''' </summary>
    Public Sub ToolBarSave()
        Dim TmpSaveFile As System.Windows.Forms.SaveFileDialog
        TmpSaveFile = SaveFileDialog
        '----------------------------------------------- 
        If ConnectionName = "Unknown" Then
            TmpSaveFile.Title = "Save SteelConnection File"
            TmpSaveFile.Filter = "SteelConnection Files(*.Sco)|*.Sco"
            If TmpSaveFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If Len(TmpSaveFile.FileName) = 0 Then Exit Sub
                ConnectionName = TmpSaveFile.FileName
                Me.Text = LanguageText(130) & " - [ " & ConnectionName & " ]"
                SaveFile()
            End If
        Else
            ' A connection that already has a name is overwritten without a dialog.
            SaveFile()
        End If
        TmpSaveFile = Nothing
        '-----------------------------------------------
    End Sub
#End Region

#Region "SaveFile"
    ''' <summary>
    ''' Writes BankData 1 to Ndata to ConnectionName and makes Control match it. OpenMode.Output
    ''' creates the file or empties an existing one. DxfGraphics also writes to file number 1, and
    ''' FileOpen fails on a number that is already open, so the two cannot hold it at the same time.
    ''' </summary>
    Public Sub SaveFile()
        '-----------------------------------------------
        Dim I As Integer
        '-----------------------------------------------
        FileOpen(1, ConnectionName, OpenMode.Output)
        Try
            For I = 1 To Ndata
                ' Each value goes on its own line, in the form Input reads back in OpenFile.
                WriteLine(1, BankData(I))
                ' Copying into Control marks the item as saved, so the change checks find nothing
                ' until BankData changes again.
                Control(I) = BankData(I)
            Next I
        Finally
            ' The file is closed even if a write throws; values already copied into Control before
            ' the failure stay copied.
            FileClose(1)
        End Try
        '-----------------------------------------------
        Call TextLanguage()
        Call ProgressBar(Ndata, 1)
    End Sub
#End Region

#Region "SaveAsMenuItem"
    ''' <summary>
    ''' Always asks for a file name, whatever ConnectionName holds, then saves through SaveFile.
    ''' Cancelling keeps the old name and writes nothing.
    ''' </summary>
    Public Sub SaveAsMenuItem()
        Dim TmpSaveFile As System.Windows.Forms.SaveFileDialog
        TmpSaveFile = SaveFileDialog
        '----------------------------------------------- 
        TmpSaveFile.Title = "Save SteelConnection File As..."
        TmpSaveFile.Filter = "SteelConnection Files(*.Sco)|*.Sco"
        If TmpSaveFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            If Len(TmpSaveFile.FileName) = 0 Then Exit Sub
            ConnectionName = TmpSaveFile.FileName
            Me.Text = LanguageText(130) & " - [ " & ConnectionName & " ]"
            SaveFile()
        End If
        TmpSaveFile = Nothing
        '-----------------------------------------------
    End Sub
#End Region

#Region "ProgressBar"
    ''' <summary>
    ''' Steps MainProgressBar on the Main form from 1 to Ndata, then back to 0. With Ndata = 0 the
    ''' loop does not run and the bar is only reset.
    ''' </summary>
    Public Sub ProgressBar11111()
        Dim I As Integer
        ' Maximum is set before the loop because a Value above Maximum throws.
        Main.MainProgressBar.Maximum = Ndata
        Threading.Thread.Sleep(0)
        '-----------------------------------------------  
        For I = 1 To Main.MainProgressBar.Maximum
            ' Sleep(0) only gives the rest of the time slice to other ready threads.
            Threading.Thread.Sleep(0)
            Main.MainProgressBar.Value = I
        Next I

        ' Resetting to 0 needs Minimum to be 0 or less.
        Main.MainProgressBar.Value = 0
        '----------------------------------------------- 
    End Sub
#End Region

#Region "SteelConnection_Closing"
    ''' <summary>
    ''' Runs as the form closes and asks about unsaved edits the same way ToolbarNew does. Yes
    ''' saves, No saves nothing, and Cancel, or a cancelled save dialog, stops the close. If
    ''' ProgramLanguage is neither value checked, no box appears and the form closes without saving.
    ''' </summary>
    Public Sub SteelConnection_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim MsgBoxAnswer As MsgBoxResult
        Dim I As Integer
        For I = 1 To Ndata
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
                ' After Yes, closing goes on once the file is saved; No closes without saving.
                Call ToolBarSave()
                ' A save that did not happen leaves ConnectionName at "Unknown", so the close is
                ' cancelled rather than losing the edits. A connection that already had a name was
                ' saved directly by ToolBarSave.
                If ConnectionName = "Unknown" Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
            '-----------------------------------------------
            If MsgBoxAnswer = MsgBoxResult.Cancel Then
                ' Setting e.Cancel keeps the form open.
                e.Cancel = True
                Exit Sub
            End If
        Else
        End If
        '-----------------------------------------------
        Main.Text = My.Application.Info.Title
        ' Once the close goes ahead, the Main form's caption, status text and icon return to their
        ' application values and ProgramIndex returns to 0; the Cancel paths exit above and skip
        ' this.
        Main.MainStatusLabe.Text = LanguageText(100)
        Main.Icon = MainIcon
        ProgramIndex = 0
        Call TextLanguage()
        '----------------------------------------------- 
    End Sub
#End Region

End Class
