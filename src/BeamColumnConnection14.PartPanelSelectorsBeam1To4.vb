Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ' The part subs of beams 1 to 4 that their siblings (AngleTopLeftBeam2, AngleTopRightBeam3, Plate3Beam4,
    ' ...) leave missing. Each part is one of a beam's ten buttons, which act as one radio group: the part's
    ' button is checked, its group box shown and its slot 810 + 10(n - 1) + Part set to 1, the others 0.

    ''' <summary>
    ''' Part is the button's place in beam 1's slots 810 to 819: Plate0 0, Plate1 1, Plate2 2, Plate3 3,
    ''' stiffener (Plate4) 4, top angle 5, bottom angle 6, Plate5 7, web angle 8, Plate6 9. The top and
    ''' bottom plates (Plate1, Plate0) share GroupBox401.
    ''' </summary>
    Sub PartBeam1(ByVal Part)
        ' The two arrays are parallel and indexed by Part. A button's place here must match both
        ' its slot offset and its group box. Indices 0 and 1 both refer to GroupBox401.
        Dim Buttons() As ToolStripButton = {Plate0Beam1ToolStripButton, Plate1Beam1ToolStripButton, Plate2Beam1ToolStripButton, Plate3Beam1ToolStripButton, Plate4Beam1ToolStripButton, AngleTopRightBeam1Button, AngleBottomRightBeam1Button, Plate5Beam1ToolStripButton, AngleWebBeam1Button, Plate6Beam1ToolStripButton}
        Dim Boxes() As GroupBox = {GroupBox401, GroupBox401, GroupBox402, GroupBox403, GroupBox404, GroupBox405, GroupBox406, GroupBox407, GroupBox408, GroupBox409}
        ' Every button, box and slot is reset first, so the result depends only on Part and not on
        ' the previous selection. Clicking the current part again simply re-selects it. Each box
        ' is also moved to (3, 33), so whichever one is shown appears in the same place.
        For i As Integer = 0 To 9
            Buttons(i).Checked = False
            Boxes(i).Location = New System.Drawing.Point(3, 33)
            Boxes(i).Visible = False
            BankData(810 + i) = 0
        Next
        ' Part must lie in 0 to 9 for the array lookups. The reset has already run, so choosing
        ' Part 0 or 1 makes GroupBox401 visible again after the loop hid it.
        Buttons(Part).Checked = True
        Boxes(Part).Visible = True
        ' For example, Part 5 (top angle) sets slot 815 to 1 and leaves 810 to 814 and 816 to 819
        ' at 0.
        BankData(810 + Part) = 1
        ' Changed04 runs last, after the buttons, the visible panel and the slots already show the
        ' new part.
        Changed04()
    End Sub

    ''' <summary>
    ''' Each click handler forwards to a named sub that passes a fixed index. That sub can also be
    ''' called directly, without a click.
    ''' </summary>
    Private Sub Plate0Beam1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate0Beam1ToolStripButton.Click
        Plate0Beam1()
    End Sub
    Sub Plate0Beam1()
        PartBeam1(0)
    End Sub

    Private Sub Plate1Beam1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate1Beam1ToolStripButton.Click
        Plate1Beam1()
    End Sub
    Sub Plate1Beam1()
        PartBeam1(1)
    End Sub

    Private Sub Plate2Beam1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate2Beam1ToolStripButton.Click
        Plate2Beam1()
    End Sub
    Sub Plate2Beam1()
        PartBeam1(2)
    End Sub

    Private Sub Plate3Beam1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate3Beam1ToolStripButton.Click
        Plate3Beam1()
    End Sub
    Sub Plate3Beam1()
        PartBeam1(3)
    End Sub

    ''' <summary>
    ''' The Plate4 button is routed through StiffnerBeam1, which passes index 4, so slot 814.
    ''' </summary>
    Private Sub Plate4Beam1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate4Beam1ToolStripButton.Click
        StiffnerBeam1()
    End Sub
    Sub StiffnerBeam1()
        PartBeam1(4)
    End Sub

    Private Sub AngleTopRightBeam1Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleTopRightBeam1Button.Click
        AngleTopRightBeam1()
    End Sub
    Sub AngleTopRightBeam1()
        PartBeam1(5)
    End Sub

    Private Sub AngleBottomRightBeam1Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleBottomRightBeam1Button.Click
        AngleBottomRightBeam1()
    End Sub
    Sub AngleBottomRightBeam1()
        PartBeam1(6)
    End Sub

    ''' <summary>
    ''' Plate5 is index 7, not 5, because indices 5 and 6 hold the top and bottom angles. Its slot
    ''' is 817.
    ''' </summary>
    Private Sub Plate5Beam1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate5Beam1ToolStripButton.Click
        Plate5Beam1()
    End Sub
    Sub Plate5Beam1()
        PartBeam1(7)
    End Sub

    Private Sub AngleWebBeam1Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleWebBeam1Button.Click
        AngleWebBeam1()
    End Sub
    Sub AngleWebBeam1()
        PartBeam1(8)
    End Sub

    ''' <summary>
    ''' Plate6 is index 9, placed after the web angle at 8. Its slot is 819.
    ''' </summary>
    Private Sub Plate6Beam1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate6Beam1ToolStripButton.Click
        Plate6Beam1()
    End Sub
    Sub Plate6Beam1()
        PartBeam1(9)
    End Sub

    ''' <summary>
    ''' Part is the button's place in beam 2's slots 820 to 829: Plate0 0, Plate1 1, Plate2 2, Plate3 3,
    ''' stiffener (Plate4) 4, top angle 5, bottom angle 6, Plate5 7, web angle 8, Plate6 9. The top and
    ''' bottom plates (Plate1, Plate0) share GroupBox501.
    ''' </summary>
    Sub PartBeam2(ByVal Part)
        ' Beam 2 uses the left-hand angle buttons at indices 5 and 6, where beam 1 uses the
        ' right-hand ones. Its slot base is 820 and its boxes are 501 to 509.
        Dim Buttons() As ToolStripButton = {Plate0Beam2ToolStripButton, Plate1Beam2ToolStripButton, Plate2Beam2ToolStripButton, Plate3Beam2ToolStripButton, Plate4Beam2ToolStripButton, AngleTopLeftBeam2Button, AngleBottomLeftBeam2Button, Plate5Beam2ToolStripButton, AngleWebBeam2Button, Plate6Beam2ToolStripButton}
        Dim Boxes() As GroupBox = {GroupBox501, GroupBox501, GroupBox502, GroupBox503, GroupBox504, GroupBox505, GroupBox506, GroupBox507, GroupBox508, GroupBox509}
        For i As Integer = 0 To 9
            Buttons(i).Checked = False
            Boxes(i).Location = New System.Drawing.Point(3, 33)
            Boxes(i).Visible = False
            BankData(820 + i) = 0
        Next
        Buttons(Part).Checked = True
        Boxes(Part).Visible = True
        BankData(820 + Part) = 1
        ' Beam 2 ends with Changed09, beam 3 with Changed10 and beam 4 with Changed11. Each is
        ' called only after that beam's own reset and selection are complete.
        Changed09()
    End Sub

    Private Sub Plate0Beam2ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate0Beam2ToolStripButton.Click
        Plate0Beam2()
    End Sub
    Sub Plate0Beam2()
        PartBeam2(0)
    End Sub

    Private Sub Plate1Beam2ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate1Beam2ToolStripButton.Click
        Plate1Beam2()
    End Sub
    Sub Plate1Beam2()
        PartBeam2(1)
    End Sub

    Private Sub Plate2Beam2ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate2Beam2ToolStripButton.Click
        Plate2Beam2()
    End Sub
    Sub Plate2Beam2()
        PartBeam2(2)
    End Sub

    Private Sub Plate3Beam2ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate3Beam2ToolStripButton.Click
        Plate3Beam2()
    End Sub
    Sub Plate3Beam2()
        PartBeam2(3)
    End Sub

    Private Sub Plate4Beam2ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate4Beam2ToolStripButton.Click
        StiffnerBeam2()
    End Sub
    Sub StiffnerBeam2()
        PartBeam2(4)
    End Sub

    Private Sub Plate5Beam2ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate5Beam2ToolStripButton.Click
        Plate5Beam2()
    End Sub
    ''' <summary>
    ''' Plate5 is again index 7, so Plate5Beam2 sets slot 827.
    ''' </summary>
    Sub Plate5Beam2()
        PartBeam2(7)
    End Sub

    Private Sub Plate6Beam2ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate6Beam2ToolStripButton.Click
        Plate6Beam2()
    End Sub
    Sub Plate6Beam2()
        PartBeam2(9)
    End Sub

    ''' <summary>
    ''' Part is the button's place in beam 3's slots 830 to 839: Plate0 0, Plate1 1, Plate2 2, Plate3 3,
    ''' stiffener (Plate4) 4, top angle 5, bottom angle 6, Plate5 7, web angle 8, Plate6 9. The top and
    ''' bottom plates (Plate1, Plate0) share GroupBox601.
    ''' </summary>
    Sub PartBeam3(ByVal Part)
        ' Beam 3 uses the right-hand angle buttons like beam 1, with slots 830 to 839 and boxes
        ' 601 to 609.
        Dim Buttons() As ToolStripButton = {Plate0Beam3ToolStripButton, Plate1Beam3ToolStripButton, Plate2Beam3ToolStripButton, Plate3Beam3ToolStripButton, Plate4Beam3ToolStripButton, AngleTopRightBeam3Button, AngleBottomRightBeam3Button, Plate5Beam3ToolStripButton, AngleWebBeam3Button, Plate6Beam3ToolStripButton}
        Dim Boxes() As GroupBox = {GroupBox601, GroupBox601, GroupBox602, GroupBox603, GroupBox604, GroupBox605, GroupBox606, GroupBox607, GroupBox608, GroupBox609}
        For i As Integer = 0 To 9
            Buttons(i).Checked = False
            Boxes(i).Location = New System.Drawing.Point(3, 33)
            Boxes(i).Visible = False
            BankData(830 + i) = 0
        Next
        Buttons(Part).Checked = True
        Boxes(Part).Visible = True
        BankData(830 + Part) = 1
        Changed10()
    End Sub

    Private Sub Plate0Beam3ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate0Beam3ToolStripButton.Click
        Plate0Beam3()
    End Sub
    Sub Plate0Beam3()
        PartBeam3(0)
    End Sub

    Private Sub Plate1Beam3ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate1Beam3ToolStripButton.Click
        Plate1Beam3()
    End Sub
    Sub Plate1Beam3()
        PartBeam3(1)
    End Sub

    Private Sub Plate2Beam3ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate2Beam3ToolStripButton.Click
        Plate2Beam3()
    End Sub
    Sub Plate2Beam3()
        PartBeam3(2)
    End Sub

    Private Sub Plate3Beam3ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate3Beam3ToolStripButton.Click
        Plate3Beam3()
    End Sub
    Sub Plate3Beam3()
        PartBeam3(3)
    End Sub

    Private Sub Plate4Beam3ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate4Beam3ToolStripButton.Click
        StiffnerBeam3()
    End Sub
    Sub StiffnerBeam3()
        PartBeam3(4)
    End Sub

    Private Sub Plate5Beam3ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate5Beam3ToolStripButton.Click
        Plate5Beam3()
    End Sub
    Sub Plate5Beam3()
        PartBeam3(7)
    End Sub

    Private Sub Plate6Beam3ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate6Beam3ToolStripButton.Click
        Plate6Beam3()
    End Sub
    Sub Plate6Beam3()
        PartBeam3(9)
    End Sub

    ''' <summary>
    ''' Part is the button's place in beam 4's slots 840 to 849: Plate0 0, Plate1 1, Plate2 2, Plate3 3,
    ''' stiffener (Plate4) 4, top angle 5, bottom angle 6, Plate5 7, web angle 8, Plate6 9. The top and
    ''' bottom plates (Plate1, Plate0) share GroupBox701.
    ''' </summary>
    Sub PartBeam4(ByVal Part)
        ' Beam 4 uses the left-hand angle buttons like beam 2, with slots 840 to 849 and boxes 701
        ' to 709.
        Dim Buttons() As ToolStripButton = {Plate0Beam4ToolStripButton, Plate1Beam4ToolStripButton, Plate2Beam4ToolStripButton, Plate3Beam4ToolStripButton, Plate4Beam4ToolStripButton, AngleTopLeftBeam4Button, AngleBottomLeftBeam4Button, Plate5Beam4ToolStripButton, AngleWebBeam4Button, Plate6Beam4ToolStripButton}
        Dim Boxes() As GroupBox = {GroupBox701, GroupBox701, GroupBox702, GroupBox703, GroupBox704, GroupBox705, GroupBox706, GroupBox707, GroupBox708, GroupBox709}
        For i As Integer = 0 To 9
            Buttons(i).Checked = False
            Boxes(i).Location = New System.Drawing.Point(3, 33)
            Boxes(i).Visible = False
            BankData(840 + i) = 0
        Next
        Buttons(Part).Checked = True
        Boxes(Part).Visible = True
        ' For example, Plate6Beam4 passes 9, which sets slot 849 and shows GroupBox709.
        BankData(840 + Part) = 1
        Changed11()
    End Sub

    Private Sub Plate0Beam4ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate0Beam4ToolStripButton.Click
        Plate0Beam4()
    End Sub
    Sub Plate0Beam4()
        PartBeam4(0)
    End Sub

    Private Sub Plate1Beam4ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate1Beam4ToolStripButton.Click
        Plate1Beam4()
    End Sub
    Sub Plate1Beam4()
        PartBeam4(1)
    End Sub

    Private Sub Plate2Beam4ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate2Beam4ToolStripButton.Click
        Plate2Beam4()
    End Sub
    Sub Plate2Beam4()
        PartBeam4(2)
    End Sub

    ''' <summary>
    ''' In PartBeam4 this button sits at index 3, which corresponds to slot 843 and GroupBox703.
    ''' </summary>
    Private Sub Plate3Beam4ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plate3Beam4ToolStripButton.Click
        Plate3Beam4()
    End Sub

End Class
