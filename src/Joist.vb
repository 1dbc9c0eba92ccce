' Drives the file and print commands of a joist design form whose design values are held in the
' shared BankData array of Ndata entries. Control holds a copy of those values as last saved.
' NewFile and OpenFile compare the two arrays element by element to decide whether to offer saving
' first, and savefile refreshes the copy after writing. Save and SaveAs set JoistFileName, and
' callers treat an empty JoistFileName as a cancelled save dialog. Loading a file fills BankData
' in order and then calls SetData and OneTowJoist12, the same steps NewFile runs after NewData.
Partial Public Class Joist
    Inherits System.Windows.Forms.Form

    Friend WithEvents h As System.Windows.Forms.NumericUpDown
    Friend WithEvents hChecked As System.Windows.Forms.PictureBox
    Friend WithEvents tChecked As System.Windows.Forms.PictureBox
    Friend WithEvents dChecked As System.Windows.Forms.PictureBox
    Friend WithEvents bChecked As System.Windows.Forms.PictureBox
    Friend WithEvents LChecked As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Bad As System.Windows.Forms.PictureBox
    Friend WithEvents Good As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents OneJoist As System.Windows.Forms.ToolStripButton
    Friend WithEvents TowJoist As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents JoistPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox


    ''' <summary>
    ''' Runs when the form loads. It clears the file path so the first Save asks for a name, labels
    ''' the design Unknown, and then runs NewData, SetData and Calculation in that order.
    ''' </summary>
    Private Sub Joist1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set Joist File Name
        JoistFileName = ""

        ' Set Main Form Caption
        FileName = "Unknown"
        Me.Text = System.Convert.ToString("طراحي تيرچه" & " - [ ") & FileName & " ]"

        ' Set Main Form Status And Icon
        Main.MainStatusLabe.Text = "طراحي تیرچه تک درسقف های تيرچه بلوک"
        ' The main window takes this form's icon.
        Main.Icon = Icon

        ' Set Page Setup  Orientation
        PageSetupDialog1.PageSettings.Landscape = True


        ' Joist New Data

        NewData()
        ' SetData and Calculation run after NewData, in this order; NewFile and OpenFile call
        ' OneTowJoist12 here instead of Calculation.
        SetData()
        Calculation()

    End Sub

    ' Menu File  New File
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click, NewToolStripButton.Click, ToolStripMenuItem1.Click
        NewFile()

    End Sub

    ' Menu File Open File
    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, _
                  ByVal e As System.EventArgs) Handles OpenToolStripButton.Click, OpenToolStripMenuItem.Click, ToolStripMenuItem2.Click

        OpenFile()
    End Sub

    ' Menu  Save 
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles SaveToolStripButton.Click, SaveToolStripMenuItem.Click, ToolStripMenuItem3.Click
        Save()

    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click, ToolStripMenuItem4.Click
        SaveAs()
    End Sub


    ''' <summary>
    ''' The toolbar button prints straight away without the print dialog. PrintJoist shows the
    ''' dialog first. Each print and preview starts from a standard controller: the print dialog and
    ''' the preview leave theirs on PrintDocument1.
    ''' </summary>
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, _
              ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        PrintDocument1.PrintController = New Printing.StandardPrintController
        PrintDocument1.Print()

    End Sub

    Private Sub PrintPreviewToolStripButton_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click
        PrintPreview()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click, ToolStripMenuItem8.Click
        PrintJoist()
    End Sub
    ''' <summary>
    ''' Replaces the controller before the dialog opens, so the standard controller is in place even
    ''' when the user cancels and nothing prints.
    ''' </summary>
    Public Sub PrintJoist()

        '  print
        PrintDocument1.PrintController = New Printing.StandardPrintController
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click, ToolStripMenuItem7.Click
        PrintPreview()
    End Sub

    Private Sub PrintSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSetupToolStripMenuItem.Click, ToolStripMenuItem6.Click
        ' Shows the print dialog only; nothing is printed here, whatever the user chooses.
        PrintDialog1.ShowDialog()
    End Sub


    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click, ToolStripMenuItem5.Click
        With PageSetupDialog1
            ' Landscape is forced each time before the dialog opens, so a portrait choice made on
            ' an earlier visit is overwritten on the next one.
            .PageSettings.Landscape = True
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Starts a new design, first offering to save unsaved changes. Yes saves, and resets only if a
    ''' file name results. No resets without saving. Cancel changes nothing.
    ''' </summary>
    Public Sub NewFile()

        '  Re_Set Data
        ReSetData()


        Dim i As Integer
        Dim Flag As Integer


        ' Any index from 1 to Ndata whose value differs from the copy in Control marks the design
        ' as changed. Flag keeps its default of 0 when all values match or when Ndata is below 1,
        ' and then no prompt is shown.
        For i = 1 To Ndata
            If BankData(i) <> Control(i) Then
                Flag = 1
                Exit For
            End If
        Next

        If Flag = 1 Then

            ' The returned DialogResult is stored as a MsgBoxResult; the comparisons below hold
            ' because Yes, No and Cancel have the same numeric values (6, 7, 2) in both
            ' enumerations.
            Dim MyMsgBox As MsgBoxResult = MessageBox.Show( _
       "تغييرات داده شده درطرح تيرچه ذخيره نشده است.آيا تغييرات" & " " & "" & "ذخيره شود ؟", "طراح تيرچه", MessageBoxButtons.YesNoCancel, _
                 MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, _
                   MessageBoxOptions.RightAlign)

            If MyMsgBox = MsgBoxResult.Yes Then
                Save()
                ' An empty JoistFileName after Save means the save dialog was cancelled, so the
                ' current design is kept. Example: there is no file yet, the user picks Yes and
                ' then closes the save dialog, and the method returns with data and caption
                ' unchanged.
                If JoistFileName = "" Then Exit Sub
                NewData()
                SetData()
                OneTowJoist12()

            End If

            If MyMsgBox = MsgBoxResult.No Then
                NewData()
                SetData()
                OneTowJoist12()

            End If

            If MyMsgBox = MsgBoxResult.Cancel Then
                Exit Sub
            End If

        Else


            NewData()
            SetData()
            OneTowJoist12()
        End If
        ' Set Project File Name

        JoistFileName = ""

        'Set main form caption

        FileName = "Unknown"
        ' Every path that gets here clears the file name, including Yes after a successful save,
        ' so the next Save asks for a new path and the caption on Main shows Unknown.
        Main.Text = "طراحي تيرچه بلوک" & " - [ " & FileName & " ]"

    End Sub

    ''' <summary>
    ''' Loads a saved .Jst design. Unsaved changes are offered for saving first. No goes on to the
    ''' open dialog and drops them; Cancel, or a cancelled save, stops before any file is touched.
    ''' </summary>
    Private Sub OpenFile()

        ' ReSet Data
        ReSetData()

        Dim i As Integer
        Dim Flag As Integer

        For i = 1 To Ndata
            If BankData(i) <> Control(i) Then
                Flag = 1
                Exit For
            End If
        Next

        If Flag = 1 Then

            Dim MyMsgBox As MsgBoxResult = MessageBox.Show( _
       "تغييرات داده شده درطراجي تيرچه ذخيره نشده است.آيا تغييرات" & " " & "" & "ذخيره شود ؟", "طراح تيرچه", MessageBoxButtons.YesNoCancel, _
                 MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, _
                   MessageBoxOptions.RightAlign)

            If MyMsgBox = MsgBoxResult.Yes Then
                Save()
                If JoistFileName = "" Then Exit Sub
            End If

            If MyMsgBox = MsgBoxResult.Cancel Then
                Exit Sub
            End If

        End If

        Dim dlg As New OpenFileDialog()

        dlg.Title = "Open File ..."

        dlg.Filter = "BasePlate Files(*.Jst)|*.Jst"

        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Guards against an OK with an empty path. After this check, the file name and caption
            ' change to the chosen file before any value is read.
            If Len(dlg.FileName) = 0 Then Exit Sub

            ' Set Project File Name
            JoistFileName = dlg.FileName

            'Set main form caption 

            Main.Text = "طراحي تيرچه بلوک" & " - [ " & JoistFileName & " ]"

            FileName = JoistFileName

            'Open File

            FileOpen(2, JoistFileName, OpenMode.Input)
            Try

            ' Values are read in the same index order savefile wrote them, one Input per entry, so
            ' position i in the file fills BankData(i). A file with fewer than Ndata values raises
            ' an end-of-file error, and Finally still closes file number 2.
            For i = 1 To Ndata
                Input(2, BankData(i))
            Next

            Finally
                FileClose(2)
            End Try

            ' Runs only after a complete read, with SetData before OneTowJoist12 as in NewFile.
            Call SetData()


            Call OneTowJoist12()

        Else
            Exit Sub
        End If

    End Sub
    'Save file
    Public Sub Save()

        ' Writes to the current file when a path is already known; otherwise it asks for one
        ' first. Cancelling leaves JoistFileName empty, which NewFile and OpenFile test in order
        ' to stop.
        Dim dlg As New SaveFileDialog()

        If JoistFileName = "" Then

            dlg.Title = "Save File ..."

            dlg.Filter = "BasePlate Files(*.Jst)|*.Jst"

            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then

                If Len(dlg.FileName) = 0 Then Exit Sub

                JoistFileName = dlg.FileName
                FileName = JoistFileName

                Main.Text = "طراحي تيرچه بلوک" & " - [ " & FileName & " ]"
                Refresh()

                savefile()

            End If
        Else
            savefile()
        End If


    End Sub
    ''' <summary>
    ''' Always asks for a path, even when one is set. On cancel, the current file name and caption
    ''' stay as they were.
    ''' </summary>
    Public Sub SaveAs()

        Dim dlg As New SaveFileDialog()

        dlg.Title = "Save File As ..."

        dlg.Filter = "BasePlate Files(*.Jst)|*.Jst"


        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then

            If Len(dlg.FileName) = 0 Then Exit Sub

            JoistFileName = dlg.FileName
            FileName = JoistFileName
            Main.Text = "طراحي تيرچه بلوک" & " - [ " & FileName & " ]"
            Refresh()

            savefile()

        Else
            Exit Sub
        End If

    End Sub

    'Save file

    Public Sub savefile()

        ' Write Data 

        ' ReSet Data
        ReSetData()

        ' The progress bar on Main advances one step per value written, up to Ndata, and goes back
        ' to 0 after the file is closed.
        Main.MainProgressBar.Maximum = Ndata

        ' OpenMode.Output replaces any existing content of the chosen file.
        FileOpen(1, JoistFileName, OpenMode.Output)
        Try

        Dim i As Integer
        For i = 1 To Ndata
            ' WriteLine stores each value in the delimited form that Input in OpenFile reads back,
            ' one entry per line in index order.
            WriteLine(1, BankData(i))
            ' Copying each written value into Control marks it as saved, so the change check in
            ' NewFile and OpenFile finds no difference until BankData changes again.
            Control(i) = BankData(i)
            Main.MainProgressBar.Value = i
        Next
        Finally
            FileClose(1)
        End Try

        Main.MainProgressBar.Value = 0

    End Sub


End Class
