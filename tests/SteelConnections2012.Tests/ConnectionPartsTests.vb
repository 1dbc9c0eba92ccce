Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports SteelConnections2012.My

''' <summary>
''' The connection parts, views and outputs, through the screen as MainForm's New connection opens it.
''' Pages are rendered as the preview renders them (a PreviewPrintController), without a printer dialog.
''' </summary>
Public Class ConnectionPartsTests
    Implements IDisposable

    ''' <summary>Closes the screen as saved, so Main and MainForm get their texts and strips back.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseScreen(MyProject.Forms.BeamColumnConnection14)
    End Sub

    Private Shared Function Pages(ByVal Document As PrintDocument) As Bitmap()
        Dim c As New PreviewPrintController
        Document.PrintController = c
        Document.Print()
        ' Each page's image is turned into a Bitmap so that its pixels can be counted or saved.
        Return c.GetPreviewPageInfo().Select(Function(p) New Bitmap(p.Image)).ToArray()
    End Function

    ''' <summary>How many pixels of the page have the given colour.</summary>
    Private Shared Function Count(ByVal Page As Bitmap, ByVal Colour As Color) As Integer
        ' Locking as 32bppArgb gives one Integer per pixel in the same layout as Color.ToArgb. The
        ' row stride is then exactly Width × 4, so a single copy reads every pixel.
        Dim d = Page.LockBits(New Rectangle(0, 0, Page.Width, Page.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        Dim px(d.Width * d.Height - 1) As Integer
        Runtime.InteropServices.Marshal.Copy(d.Scan0, px, 0, px.Length)
        Page.UnlockBits(d)
        ' Only exact matches count, so edge pixels in nearby shades are left out.
        Return px.Count(Function(p) p = Colour.ToArgb())
    End Function

    Private Shared Function Png(ByVal Page As Bitmap) As Byte()
        Dim s As New IO.MemoryStream
        ' PNG bytes can be compared as arrays, which shows whether two pages differ anywhere.
        Page.Save(s, ImageFormat.Png)
        Return s.ToArray()
    End Function

    ''' <summary>The LINE entities of a DXF file, each as "x1 y1 x2 y2".</summary>
    Private Shared Function DxfLines(ByVal Path As String) As List(Of String)
        ' Values are trimmed because DXF lines may be padded with spaces.
        Dim t = File.ReadAllLines(Path).Select(Function(l) l.Trim()).ToArray()
        Dim Lines As New List(Of String)
        ' A DXF file alternates a group code line with a value line. Stepping by two from 0 keeps
        ' i on code lines, so "0" followed by "LINE" starts an entity.
        For i = 0 To t.Length - 2 Step 2
            ' The values at offsets 5, 7, 9 and 11 are taken as x1, y1, x2, y2. This assumes
            ' exactly one group pair comes between LINE and the first coordinate.
            If t(i) = "0" And t(i + 1) = "LINE" Then Lines.Add(String.Join(" ", t(i + 5), t(i + 7), t(i + 9), t(i + 11)))
        Next
        Return Lines
    End Function

    <Fact>
    Public Sub APartSwitchedOnForABeamIsDrawnAndSaved()
        Dim f = NewConnection()
        Dim Before = Png(Pages(f.PrintDraw)(0))
        f.Plate6Beam1CheckBox.Checked = True
        Assert.Equal(1, BankData(399))
        Assert.Equal(1, BankData(819))
        Assert.True(f.Plate6Beam1ToolStripButton.Checked)
        Assert.True(f.GroupBox409.Visible)
        ' Switching the part on must change the drawing page.
        Assert.NotEqual(Before, Png(Pages(f.PrintDraw)(0)))

        Dim Path = IO.Path.GetTempFileName()
        ConnectionName = Path
        f.SaveFile()
        Dim Saved = File.ReadAllLines(Path)
        ' Line n of the saved file holds BankData(n), hence the index n − 1.
        Assert.Equal("1", Saved(399 - 1))
        Assert.Equal("1", Saved(819 - 1))
        ' Slot 810 belongs to the same beam and stays 0.
        Assert.Equal("0", Saved(810 - 1))
        File.Delete(Path)
    End Sub

    <Fact>
    Public Sub APartButtonSelectsItsBoxAndSlotAmongItsBeamsPartsOnly()
        Dim f = NewConnection()
        ' Beam 2's slots, 820 to 829, are kept so the test can show that a Beam 1 button leaves
        ' them alone.
        Dim Beam2 = Enumerable.Range(820, 10).Select(Function(i) BankData(i)).ToArray()
        f.Plate2Beam1ToolStripButton.PerformClick()
        Assert.True(f.Plate2Beam1ToolStripButton.Checked)
        Assert.False(f.Plate0Beam1ToolStripButton.Checked)
        Assert.True(f.GroupBox402.Visible)
        Assert.False(f.GroupBox401.Visible)
        For i = 810 To 819
            ' Exactly one of Beam 1's slots is 1, the one at 812.
            Assert.Equal(If(i = 812, 1, 0), BankData(i))
        Next
        f.AngleWebBeam1Button.PerformClick()
        Assert.True(f.GroupBox408.Visible)
        Assert.False(f.GroupBox402.Visible)
        ' The angle web button moves the 1 from 812 to 818.
        Assert.Equal(1, BankData(818))
        Assert.Equal(0, BankData(812))
        Assert.Equal(Beam2, Enumerable.Range(820, 10).Select(Function(i) BankData(i)).ToArray())
    End Sub

    <Fact>
    Public Sub AScaleChangeChangesTheDrawingsSize()
        Dim f = NewConnection()
        Assert.True(f.MenuItemScale10En.Checked)
        ' The number of SkyBlue pixels stands in for the drawn area.
        Dim At10 = Count(Pages(f.PrintDraw)(0), Color.SkyBlue)
        f.MenuItemScale5Fa.PerformClick()
        Assert.True(f.MenuItemScale5En.Checked)
        Assert.False(f.MenuItemScale10Fa.Checked)
        Assert.Equal("1/5", f.DwgScale)
        Assert.Equal(1, BankData(905))
        Assert.Equal(0, BankData(908))
        Dim At5 = Count(Pages(f.PrintDraw)(0), Color.SkyBlue)
        Assert.True(At10 > 0)
        ' Going from 1/10 to 1/5 doubles lengths, so a filled area grows by about four. More than
        ' twice is the bound checked.
        Assert.True(At5 > 2 * At10)
    End Sub

    <Fact>
    Public Sub TheCalculationPreviewRendersItsPage()
        Dim f = NewConnection()
        Dim p = Pages(f.PrintCalculation)
        Assert.Single(p)
        ' The page must contain some Gainsboro pixels.
        Assert.True(Count(p(0), Color.Gainsboro) > 0)
    End Sub

    <Fact>
    Public Sub PageSetupIsKeptInTheSlotsThatOpenReadsBack()
        Dim f = NewConnection()
        Dim s = f.DrawingPageSetupDialog.PageSettings
        s.Landscape = False
        s.Margins.Left = 55
        s.PaperSize = s.PrinterSettings.PaperSizes(1)
        ' PageSetupData writes into the slots from 920: the left margin 55 at 920, the paper index
        ' 1 at 924 and landscape 0 at 925.
        f.PageSetupData(s, 920)
        Assert.Equal(0, BankData(925))
        Assert.Equal(55, BankData(920))
        Assert.Equal(1, BankData(924))
        s.Landscape = True
        s.Margins.Left = 20
        ' NewData2 reads those slots back, which undoes the landscape and margin changes made
        ' after they were stored.
        f.NewData2()
        Assert.False(s.Landscape)
        Assert.Equal(55, s.Margins.Left)
        Assert.Equal(s.PrinterSettings.PaperSizes(1).PaperName, s.PaperSize.PaperName)
    End Sub

    <Fact>
    Public Sub TheDxfExportHoldsTheDrawnLinesOfTheDesign()
        Dim f = NewConnection()
        f.ExportConnectionName = IO.Path.GetTempFileName()
        f.ExportDrawing()
        Dim Text = File.ReadAllLines(f.ExportConnectionName)
        ' The file opens straight with the ENTITIES section and ends with ENDSEC and EOF.
        Assert.Equal({"0", "SECTION", "2", "ENTITIES"}, Text.Take(4).ToArray())
        Assert.Equal({"0", "ENDSEC", "0", "EOF"}, Text.Skip(Text.Length - 4).ToArray())
        Dim Before = DxfLines(f.ExportConnectionName)
        Assert.True(Before.Count > 100)

        f.Plate6Beam1CheckBox.Checked = True
        f.ExportDrawing()
        ' Except compares the line strings, so lines already present before, and repeats, are not
        ' counted.
        Dim Added = DxfLines(f.ExportConnectionName).Except(Before).ToList()
        ' Four new lines are at least as many as a rectangle's four edges need.
        Assert.True(Added.Count >= 4)
        File.Delete(f.ExportConnectionName)
    End Sub
End Class
