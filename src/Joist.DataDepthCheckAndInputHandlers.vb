' Checks the joist form's inputs and compares a computed minimum value with the entered one. Each
' numeric input is tested against a limit, and the result sets a good or bad image. BankData is
' the shared store: ReSetData copies the form into it, SetData copies it back and snapshots it
' into Control, and the Closing handler compares the two to offer saving. The Skip field links
' BadData and GoodData so that their animations play only when the overall state flips. The mode
' buttons slide two pictures across Panel1, and PrintPage writes the inputs and the check result
' on one page.
Imports System.ComponentModel
Imports System.Threading

Partial Public Class Joist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds 0 or 1. BadData sets it to 0 and GoodData sets it to 1, and each check calls BadData
    ''' only when it is 1 and GoodData only when it is 0. It starts at 0, so the first good result
    ''' plays GoodData once and later good results do nothing until a bad one arrives.
    ''' </summary>
    Public Skip As Integer
    ''' <summary>
    ''' Set to 1 by OneJoist1 and 2 by TowJoist2, recording which slide animation ran last.
    ''' </summary>
    Public MovePic As Integer

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Radio4 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio3 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio2 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio1 As System.Windows.Forms.RadioButton
    Friend WithEvents hiCheckeed As System.Windows.Forms.PictureBox
    Friend WithEvents Checker1 As System.Windows.Forms.TextBox
    Friend WithEvents Hi3 As System.Windows.Forms.TextBox
    Friend WithEvents Hi2 As System.Windows.Forms.TextBox
    Friend WithEvents t As System.Windows.Forms.NumericUpDown
    Friend WithEvents d As System.Windows.Forms.NumericUpDown
    Friend WithEvents b As System.Windows.Forms.NumericUpDown
    Friend WithEvents L As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Inverse of SetData over the same slots: 1–4 hold the radio states, 5–6 the two buttons'
    ''' Enabled flags, 910–914 the material values and 21–25 the five numeric inputs. The Closing
    ''' handler calls it so that BankData reflects the form before it is compared with Control.
    ''' </summary>
    Public Sub ReSetData()
        Dim I As Integer
        ' Clears all four flags first, so only the checked radio, if any, ends up True.
        For I = 1 To 4
            BankData(I) = False
        Next
        If Radio1.Checked Then
            BankData(1) = True
        End If
        If Radio2.Checked Then
            BankData(2) = True
        End If
        If Radio3.Checked Then
            BankData(3) = True
        End If
        If Radio4.Checked Then
            BankData(4) = True
        End If
        BankData(5) = OneJoist.Enabled
        BankData(6) = TowJoist.Enabled

        BankData(910) = Fc
        BankData(914) = Ec
        BankData(911) = Fy
        BankData(912) = Fu
        BankData(913) = Es


        BankData(21) = L.Value
        BankData(22) = b.Value
        BankData(23) = d.Value
        BankData(24) = t.Value
        BankData(25) = h.Value
    End Sub
    ''' <summary>
    ''' Fills BankData with a new design: the designer's own start values, one joist, the fourth
    ''' support case, concrete 210 and steel 4000 kg/cm2. SetData then puts them into the controls.
    ''' </summary>
    Public Sub NewData()
        BankData(1) = False
        BankData(2) = False
        BankData(3) = False
        BankData(4) = True
        BankData(5) = False
        BankData(6) = True

        BankData(910) = 210
        BankData(914) = 218820
        BankData(911) = 4000
        BankData(912) = 6000
        BankData(913) = 2100000

        BankData(21) = 400
        BankData(22) = 10
        BankData(23) = 50
        BankData(24) = 7
        BankData(25) = 20
    End Sub
    ''' <summary>
    ''' Radios are set only when their flag is True, and setting Checked raises CheckedChanged,
    ''' which runs Calculation. Assigning a NumericUpDown Value raises ValueChanged only when the
    ''' value differs, which runs its check and can play an animation. A stored value outside a
    ''' control's Minimum or Maximum throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub SetData()
        Dim I As Integer
        If BankData(1) = True Then
            Radio1.Checked = True
        End If
        If BankData(2) = True Then
            Radio2.Checked = True
        End If
        If BankData(3) = True Then
            Radio3.Checked = True
        End If
        If BankData(4) = True Then
            Radio4.Checked = True
        End If
        If BankData(5) = True Then
            OneJoist.Enabled = True
            TowJoist.Enabled = False
        End If
        If BankData(6) = True Then
            OneJoist.Enabled = False
            TowJoist.Enabled = True
        End If

        Fc = BankData(910)
        Ec = BankData(914)
        Fy = BankData(911)
        Fu = BankData(912)
        Es = BankData(913)


        L.Value = BankData(21)
        b.Value = BankData(22)
        d.Value = BankData(23)
        t.Value = BankData(24)
        h.Value = BankData(25)

        ' Snapshots slots 1 to Ndata into Control, the baseline the Closing handler compares
        ' against.
        For I = 1 To Ndata
            Control(I) = BankData(I)
        Next
    End Sub
    ''' <summary>
    ''' Refreshes BankData from the form and stops at the first slot in 1 to Ndata that differs from
    ''' the snapshot. For example, changing L from 400 to 450 makes slot 21 differ from the
    ''' snapshot, as long as 21 is within Ndata, and the prompt appears.
    ''' </summary>
    Private Sub Joist1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ReSetData()
        Dim I, HasChanges As Integer
        Dim MsgBoxAnswer As MsgBoxResult
        For I = 1 To Ndata
            If BankData(I) <> Control(I) Then
                HasChanges = 1
                Exit For
            End If
        Next
        If HasChanges = 1 Then
            MsgBoxAnswer = MessageBox.Show("تغييرات داده شده درطراجي تيرچه ذخيره نشده است." & "آيا تغييرات ذخيره شود ؟", "طراح تيرچه", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            If MsgBoxAnswer = MsgBoxResult.Yes Then
                ' Closing is cancelled when JoistFileName is still empty after Save, so the form
                ' stays open unless a file name was set. No lets the close go on without saving.
                Save()
                If JoistFileName = "" Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
            If MsgBoxAnswer = MsgBoxResult.No Then
            End If
            If MsgBoxAnswer = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        Main.Icon = MainIcon
    End Sub
    ''' <summary>
    ''' FyFactor scales the required value by Fy. With NewData's values (Fy 4000, L 400, fourth
    ''' radio): FyFactor = 4000/7000 + 0.4 ≈ 0.9714, and h3 = 0.9714 × 400 / 20 ≈ 19.428.
    ''' </summary>
    Public Sub Calculation()
        Dim FyFactor As Double
        If Fy = 4200 Then
            FyFactor = 1
        Else
            FyFactor = (Fy / 7000) + 0.4
        End If
        ' Each radio picks a divisor: 10, 28, 24 or 20. If none is checked, h3 keeps its previous
        ' value.
        If Radio1.Checked = True Then 'Tedadekadr kar shode darchekmeh
            h3 = (FyFactor * L.Value) / 10
        End If
        If Radio2.Checked = True Then
            h3 = (FyFactor * L.Value) / 28
        End If
        If Radio3.Checked = True Then
            h3 = (FyFactor * L.Value) / 24
        End If
        If Radio4.Checked = True Then
            h3 = (FyFactor * L.Value) / 20
        End If
        h2 = h.Value + t.Value
        Hi2.Text = h2
        ' Truncates to two decimals rather than rounding, so 19.428 becomes 19.42.
        h3 = Int(h3 * 100) / 100
        Hi3.Text = h3
        ' With NewData's values, h2 = 20 + 7 = 27, which is not below 19.42, so the good image and
        ' ">" are shown. Equal values also count as good.
        If h2 < h3 Then
            PictureBox8.Image = Bad.BackgroundImage
            hiCheckeed.BackgroundImage = Bad.BackgroundImage
            Checker1.Text = "<"
        Else
            PictureBox8.Image = Good.BackgroundImage
            hiCheckeed.BackgroundImage = Good.BackgroundImage
            Checker1.Text = ">"
        End If
    End Sub
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, ToolStripMenuItem9.Click
        ' Close raises the Closing handler, and the two lines after it run even when that handler
        ' cancels the close.
        Me.Close()
        ProgramIndex = 0
        TextLanguage()
    End Sub
    Private Sub OneJoist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneJoist.Click
        OneJoist1()
        L_DataControl()
    End Sub
    Private Sub TowJoist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TowJoist.Click
        TowJoist2()
        L_DataControl()
    End Sub
    ''' <summary>
    ''' Replays the slide for the current mode, which is shown by whichever button is disabled, and
    ''' rechecks L for that mode.
    ''' </summary>
    Sub OneTowJoist12()
        If OneJoist.Enabled = False Then
            OneJoist1()
            L_DataControl()
        End If
        If TowJoist.Enabled = False Then
            TowJoist2()
            L_DataControl()
        End If
    End Sub

    ''' <summary>
    ''' Disabling OneJoist marks mode one as active, the state L_DataControl tests. The loop moves
    ''' PictureBox1 from x = −420 to 0 while PictureBox2 moves from 0 to 420, in 211 steps of 2
    ''' pixels. Panel1.Refresh repaints each frame because no messages are pumped during the loop.
    ''' </summary>
    Sub OneJoist1()
        Dim I As Integer
        MovePic = 1
        OneJoist.Enabled = False
        TowJoist.Enabled = True
        Dim P1 As New Point
        P1.Y = 0
        For I = -420 To 0 Step 2
            P1.X = I
            PictureBox1.Location = P1
            P1.X = 420 + I
            PictureBox2.Location = P1
            Panel1.Refresh()
        Next
        Main.MainStatusLabe.Text = "طراحي تیرچه تک درسقف های تيرچه بلوک"
    End Sub
    ''' <summary>
    ''' Mirror of OneJoist1: PictureBox2 moves from 420 back to 0 and PictureBox1 from 0 to −420,
    ''' leaving TowJoist disabled.
    ''' </summary>
    Sub TowJoist2()
        Dim I As Integer
        MovePic = 2
        OneJoist.Enabled = True
        TowJoist.Enabled = False
        Dim P1 As New Point
        P1.Y = 0
        For I = 420 To 0 Step -2
            P1.X = I
            PictureBox2.Location = P1
            P1.X = I - 420
            PictureBox1.Location = P1
            Panel1.Refresh()
        Next I
        Main.MainStatusLabe.Text = "طراحي تیرچه دوبل درسقف های تيرچه بلوک"
    End Sub
    Private Sub L_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles L.ValueChanged
        L_DataControl()
    End Sub
    ''' <summary>
    ''' The 800 limit on L applies only in mode one (OneJoist disabled). In the other mode L is
    ''' always shown as good. Calculation runs in both cases because h3 depends on L.
    ''' </summary>
    Sub L_DataControl()
        If OneJoist.Enabled = False Then
            If L.Value > 800 Then
                LChecked.BackgroundImage = Bad.BackgroundImage
                If Skip = 1 Then
                    BadData()
                End If
            Else
                LChecked.BackgroundImage = Good.BackgroundImage
                If Skip = 0 Then
                    GoodData()
                End If
            End If
        Else
            LChecked.BackgroundImage = Good.BackgroundImage
            If Skip = 0 Then
                GoodData()
            End If
        End If
        Calculation()
    End Sub
    Private Sub b_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles b.ValueChanged
        If b.Value < 10 Then
            bChecked.BackgroundImage = Bad.BackgroundImage
            If Skip = 1 Then
                BadData()
            End If
        Else
            bChecked.BackgroundImage = Good.BackgroundImage
            If Skip = 0 Then
                GoodData()
            End If
            ' The limit on h depends on b, so a good b re-runs the h check. That handler also
            ' calls Calculation, so Calculation runs twice on this path.
            h_ValueChanged(sender, e)
        End If
        Calculation()
    End Sub
    Private Sub d_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles d.ValueChanged
        If d.Value > 75 Then
            dChecked.BackgroundImage = Bad.BackgroundImage
            If Skip = 1 Then
                BadData()
            End If
        Else
            dChecked.BackgroundImage = Good.BackgroundImage
            If Skip = 0 Then
                GoodData()
            End If
            ' Re-runs the t check because t's lower limit depends on d.
            t_ValueChanged(sender, e)
        End If
        Calculation()
    End Sub
    Private Sub t_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t.ValueChanged
        ' The flange must be at least 5 and at least d/12, e.g. d = 72 needs t >= 6. This runs
        ' when t changes, and when d changes to a good value.
        If t.Value < 5 Or t.Value < d.Value / 12 Then
            tChecked.BackgroundImage = Bad.BackgroundImage
            If Skip = 1 Then
                BadData()
            End If
        Else
            tChecked.BackgroundImage = Good.BackgroundImage
            If Skip = 0 Then
                GoodData()
            End If
        End If
        Calculation()
    End Sub
    Private Sub h_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles h.ValueChanged
        ' The rib depth may be at most 3.5 times the width, e.g. b = 10 allows h up to 35. It is
        ' checked when h changes, and when b changes to a good value.
        If h.Value > 3.5 * b.Value Then
            hChecked.BackgroundImage = Bad.BackgroundImage
            If Skip = 1 Then
                BadData()
            End If
        Else
            hChecked.BackgroundImage = Good.BackgroundImage
            If Skip = 0 Then
                GoodData()
            End If
        End If
        Calculation()
    End Sub

    ''' <summary>
    ''' Skip is cleared before the animation starts, so checks re-entered through DoEvents already
    ''' see the new state. PictureBox3 drops from y = 20 to 100, then bounces back up to 40, 60 and
    ''' 80 in turn. That makes 23 frames of 25 ms each, with DoEvents keeping the form responsive
    ''' between frames.
    ''' </summary>
    Sub BadData()
        Dim I, E As Integer
        Dim P1 As New Point
        Dim SleepTime As Integer = 25
        Skip = 0
        PictureBox3.Visible = True
        PictureBox4.Visible = False
        P1.X = 300
        For I = 20 To 100 Step 20
            P1.Y = I
            PictureBox3.Location = P1
            PictureBox3.Refresh()

            Thread.Sleep(SleepTime)
            Application.DoEvents()

        Next
        For E = 40 To 80 Step 20
            For I = 100 To E Step -20
                P1.Y = I
                PictureBox3.Location = P1
                PictureBox3.Refresh()

                Thread.Sleep(SleepTime)
                Application.DoEvents()
            Next
            For I = E To 100 Step 20
                P1.Y = I
                PictureBox3.Location = P1
                PictureBox3.Refresh()

                Thread.Sleep(SleepTime)
                Application.DoEvents()
            Next
        Next
    End Sub
    ''' <summary>
    ''' Counterpart of BadData. It sets Skip to 1 and shows PictureBox4, which bounces with falling
    ''' height (80, 60, then 40) and then rises from 100 to 20, again in 23 frames.
    ''' </summary>
    Sub GoodData()
        Dim I, E As Integer
        Dim P1 As New Point
        Dim SleepTime As Integer = 25
        Skip = 1
        PictureBox3.Visible = False
        PictureBox4.Visible = True
        P1.X = 300
        For E = 80 To 40 Step -20
            For I = 100 To E Step -20
                P1.Y = I
                PictureBox4.Location = P1
                PictureBox4.Refresh()

                Thread.Sleep(SleepTime)
                Application.DoEvents()
            Next
            For I = E To 100 Step 20
                P1.Y = I
                PictureBox4.Location = P1
                PictureBox4.Refresh()

                Thread.Sleep(SleepTime)
                Application.DoEvents()
            Next
        Next
        For I = 100 To 20 Step -20
            P1.Y = I
            PictureBox4.Location = P1
            PictureBox4.Refresh()
            Thread.Sleep(SleepTime)
            Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' CheckedChanged also fires when a radio is cleared. Calculation reads the Checked states
    ''' directly, so its result does not depend on which handler ran last.
    ''' </summary>
    Private Sub Radio4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio4.CheckedChanged
        jRadio2 = False
        jRadio3 = False
        jRadio4 = True
        Calculation()
    End Sub

    Private Sub Radio3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio3.CheckedChanged
        jRadio1 = False
        jRadio2 = False
        jRadio3 = True
        jRadio4 = False
        Calculation()
    End Sub

    Private Sub Radio2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio2.CheckedChanged
        jRadio1 = False
        jRadio2 = True
        jRadio3 = False
        jRadio4 = False
        Calculation()
    End Sub

    Private Sub Radio1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio1.CheckedChanged
        jRadio1 = True
        jRadio2 = False
        jRadio3 = False
        jRadio4 = False
        Calculation()
    End Sub
    ''' <summary>
    ''' Sizes the preview a little larger than the form. StandardPrintController prints without the
    ''' status dialog that the default controller shows.
    ''' </summary>
    Public Sub PrintPreview()
        PrintPreviewDialog1.Height = Me.Height + 25
        PrintPreviewDialog1.Width = Me.Width + 5
        PrintPreviewDialog1.StartPosition = FormStartPosition.CenterScreen
        PrintPreviewDialog1.Document = PrintDocument1
        PrintDocument1.PrintController = New Printing.StandardPrintController
        PrintPreviewDialog1.ShowDialog()
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Y As Single = e.MarginBounds.Top
        ' Seven lines are drawn 25 units apart from the top margin. HasMorePages is never set, so
        ' the output is a single page.
        For Each Line In {Label12.Text, Label1.Text & L.Value, Label2.Text & b.Value, Label3.Text & d.Value, Label4.Text & t.Value, Label5.Text & h.Value, Hi2.Text & " " & Checker1.Text & " " & Hi3.Text}
            e.Graphics.DrawString(Line, oFont1, Brush03, e.MarginBounds.Left, Y)
            Y = Y + 25
        Next
    End Sub
    Private Sub DeadLoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeadLoadButton.Click, WallDeadLoadButton.Click
        ' Main is disabled before the load form is shown non-modally, so only that form takes
        ' input.
        Main.Enabled = False
        Deadload01.Show()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Main.Enabled = False
        LiveLoad01.Show()
    End Sub
    Private Sub MatrialButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatrialButton.Click
        ' Sets the Matrial form's text before it is shown.
        MatrialLanguage()
        Matrial.Show()
    End Sub
End Class
