Imports SteelConnections2012.My

''' <summary>
''' The joist designer: opened from MainForm, its checks, its file and its load tables, through the
''' program's default form instances.
''' </summary>
Public Class JoistTests
    Implements IDisposable

    Private ReadOnly Caption As String

    Public Sub New()
        MyProject.Forms.Main.Show()
        Caption = MyProject.Forms.Main.Text
    End Sub

    ' Each test leaves Main as the start shows it: the joist screen closed with nothing unsaved
    ' (so Closing asks nothing) and Main's caption, which New and Save rename, as it was.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim f = MyProject.Forms.Joist
        If f.Visible Then
            f.NewData()
            f.SetData()
            f.Close()
        End If
        MyProject.Forms.Main.Text = Caption
    End Sub

    <Fact>
    Public Sub JoistDesignerOpensFromEveryMainFormJoistCommand()
        Dim mf = MyProject.Forms.MainForm
        For Each Command As ToolStripItem In {mf.DesignOfConcreteJoistToolStripMenuItemEn0, mf.DesignOfConcreteJoistToolStripMenuItemEn1,
                mf.DesignOfConcreteJoistToolStripMenuItemEn2, mf.DesignOfConcreteJoistToolStripMenuItemFa0, mf.DesignOfConcreteJoistToolStripMenuItemFa1,
                mf.DesignOfConcreteJoistToolStripMenuItemFa2, mf.JoistToolStripButtonFa, mf.JoistContextMenuStripEn, mf.JoistContextMenuStripFa}
            ' After the prompt's Yes, JoistBeam1 makes Joist a child of Main and shows it with a new design.
            Dim f = OpenJoist(Command)
            Assert.True(f.Visible, Command.Name)
            Assert.Same(MyProject.Forms.Main, f.MdiParent)
            Assert.Equal(400D, f.L.Value)
            Assert.True(f.Radio4.Checked)
            Dispose()
        Next
    End Sub

    <Fact>
    Public Sub RibDeeperThanThreeAndAHalfWidthsFailsAndOneWithinPasses()
        Dim f = OpenJoist()
        f.b.Value = 10
        f.h.Value = 36
        Assert.Same(f.Bad.BackgroundImage, f.hChecked.BackgroundImage)
        f.h.Value = 35
        Assert.Same(f.Good.BackgroundImage, f.hChecked.BackgroundImage)
        ' A narrower rib fails the depth that was accepted.
        f.b.Value = 12
        f.h.Value = 40
        Assert.Same(f.Good.BackgroundImage, f.hChecked.BackgroundImage)
        f.b.Value = 11
        Assert.Same(f.Bad.BackgroundImage, f.hChecked.BackgroundImage)
    End Sub

    <Fact>
    Public Sub FlangeThinnerThanATwelfthOfTheDepthFailsAlsoWhenTheDepthIsRaised()
        Dim f = OpenJoist()
        f.t.Value = 6
        Assert.Same(f.Good.BackgroundImage, f.tChecked.BackgroundImage)
        f.d.Value = 75
        Assert.Same(f.Bad.BackgroundImage, f.tChecked.BackgroundImage)
    End Sub

    <Fact>
    Public Sub TotalDepthIsCheckedAgainstTheSpanOverTheSupportCaseDivisor()
        Dim f = OpenJoist()
        ' h + t = 27; L = 400 with Fy = 4000 needs 38.85 for the first case (L / 10) and 19.42
        ' for the fourth (L / 20).
        f.Radio1.Checked = True
        Assert.Equal(27.0, h2)
        Assert.Equal(38.85, h3)
        Assert.Same(f.Bad.BackgroundImage, f.hiCheckeed.BackgroundImage)
        Assert.Equal("<", f.Checker1.Text)
        f.Radio4.Checked = True
        Assert.Equal(19.42, h3)
        Assert.Same(f.Good.BackgroundImage, f.hiCheckeed.BackgroundImage)
        Assert.Equal(">", f.Checker1.Text)
    End Sub

    <Fact>
    Public Sub SpanOver800FailsForOneJoistAndPassesForTwo()
        Dim f = OpenJoist()
        f.L.Value = 900
        Assert.Same(f.Bad.BackgroundImage, f.LChecked.BackgroundImage)
        f.TowJoist.PerformClick()
        Assert.False(f.TowJoist.Enabled)
        Assert.Same(f.Good.BackgroundImage, f.LChecked.BackgroundImage)
        f.OneJoist.PerformClick()
        Assert.Same(f.Bad.BackgroundImage, f.LChecked.BackgroundImage)
    End Sub

    <Fact>
    Public Sub SaveNewOpenGivesTheSameValuesBack()
        Dim f = OpenJoist()
        f.L.Value = 520
        f.b.Value = 12
        f.d.Value = 60
        f.t.Value = 8
        f.h.Value = 25
        f.Radio2.Checked = True
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "JoistTests.Jst")
        ' The name the save dialog would give; Save then writes without asking.
        JoistFileName = path
        f.Save()
        Assert.True(IO.File.Exists(path))

        f.NewFile()
        Assert.Equal("", JoistFileName)
        Assert.Equal(400D, f.L.Value)
        Assert.True(f.Radio4.Checked)

        ' The Open command, its file dialog given the file's name.
        Using AnswerNextDialog(DialogResult.OK, path)
            f.OpenToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(520D, f.L.Value)
        Assert.Equal(12D, f.b.Value)
        Assert.Equal(60D, f.d.Value)
        Assert.Equal(8D, f.t.Value)
        Assert.Equal(25D, f.h.Value)
        Assert.True(f.Radio2.Checked)
        IO.File.Delete(path)
    End Sub

    ' The print document's page as the preview shows it, as PNG bytes.
    Private Shared Function PrintedPage(ByVal f As Joist) As Byte()
        Dim c As New Drawing.Printing.PreviewPrintController()
        f.PrintDocument1.PrintController = c
        f.PrintDocument1.Print()
        Dim pages = c.GetPreviewPageInfo()
        Assert.Single(pages)
        Dim s As New IO.MemoryStream()
        Using bmp As New Drawing.Bitmap(pages(0).Image)
            bmp.Save(s, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return s.ToArray()
    End Function

    <Fact>
    Public Sub PrintPageShowsTheDesignsValues()
        Dim f = OpenJoist()
        Dim first = PrintedPage(f)
        f.L.Value = 520
        Assert.NotEqual(first, PrintedPage(f))
    End Sub

    ''' <summary>The print queue's jobs, done or not, as lpstat lists them ("PDF-12 root 1024 ...").</summary>
    Private Shared Function Jobs() As String()
        Using p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return p.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    ''' <summary>
    ''' The preview and the print dialog share the screen's PrintDocument: a print after a preview still reaches
    ''' the printer (its PDF lands in ~/PDF), and a preview after a print renders the pages and sends no job.
    ''' </summary>
    <Fact>
    Public Sub PrintAfterAPreviewSendsTheJobAndAPreviewAfterAPrintSendsNone()
        Dim f = OpenJoist()
        Dim Before = Jobs().Length
        Using AnswerNextDialog(DialogResult.Cancel)
            f.PrintPreviewToolStripMenuItem.PerformClick()
        End Using
        Using AnswerNextDialog(DialogResult.OK)
            f.PrintToolStripMenuItem.PerformClick()
        End Using
        Dim Printed = Jobs()
        Assert.Equal(Before + 1, Printed.Length)
        Dim Id = Printed.Max(Function(j) CInt(j.Split(" "c)(0).Split("-"c).Last()))
        Dim Pdf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Waited = Diagnostics.Stopwatch.StartNew()
        Do Until Directory.Exists(Pdf) AndAlso Directory.GetFiles(Pdf, "*job_" & Id & ".pdf").Any() Or Waited.Elapsed.TotalSeconds > 30
            Threading.Thread.Sleep(500)
        Loop
        Assert.NotEmpty(Directory.GetFiles(Pdf, "*job_" & Id & ".pdf"))

        Using AnswerNextDialog(DialogResult.Cancel)
            f.PrintPreviewToolStripMenuItem.PerformClick()
        End Using
        Assert.True(f.PrintDocument1.PrintController.IsPreview)
        Assert.Equal(Before + 1, Jobs().Length)
    End Sub

    <Fact>
    Public Sub LoadTablesOpenFromTheirButtonsWithMainDisabledAndSendStepsSetCode()
        Dim f = OpenJoist()
        Dim m = MyProject.Forms.Main

        f.DeadLoadButton.PerformClick()
        Assert.True(MyProject.Forms.Deadload01.Visible)
        Assert.False(m.Enabled)
        MyProject.Forms.Deadload01.ExitToolStripMenuItem.PerformClick()
        Assert.True(m.Enabled)

        JoistModule.SetCode = 0
        f.Button7.PerformClick()
        Dim live = MyProject.Forms.LiveLoad01
        Assert.True(live.Visible)
        Assert.False(m.Enabled)
        live.SendToolStripMenuItem.PerformClick()
        Assert.Equal(1, JoistModule.SetCode)
        Assert.False(live.Visible)
        Assert.True(m.Enabled)

        ' Send moves SetCode on only from its own step.
        f.Button7.PerformClick()
        MyProject.Forms.LiveLoad01.SendToolStripMenuItem.PerformClick()
        Assert.Equal(1, JoistModule.SetCode)
    End Sub

    <Fact>
    Public Sub MaterialButtonOpensTheMaterialScreenWithTheJoistValues()
        Dim f = OpenJoist()
        f.MatrialButton.PerformClick()
        Dim mat = MyProject.Forms.Matrial
        Assert.True(mat.Visible)
        Assert.Equal(4000D, mat.FyNumericUpDown.Value)
        Assert.Equal(210D, mat.FcNumericUpDown.Value)
        mat.FyNumericUpDown.Value = 3000
        mat.OkButtom.PerformClick()
        Assert.Equal(3000.0, Fy)
    End Sub
End Class
