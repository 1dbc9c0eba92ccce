Imports System.Drawing
Imports System.Drawing.Printing
Imports SteelConnections2012.My

''' <summary>
''' The base plate design check and its outputs, on the base plate screen as the program shows it.
''' </summary>
Public Class BasePlateCalculationTests
    Implements IDisposable

    ''' <summary>
    ''' Closes the screen after marking the design saved, so that no prompt asks.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseScreen(MyProject.Forms.BasePlate)
    End Sub

    <Fact>
    Public Sub ThinPlateFailsItsThicknessCheckAndPassesOnceThicker()
        Dim f = NewBasePlate()
        For Each MainStiffener As Boolean In {True, False}
            If f.MainStiffnerToolStripEn.Checked <> MainStiffener Then f.MainStiffner()
            f.tPlateNumericUpDown.Value = 10
            f.Calculation()
            Assert.True(f.tPl > 1.0!)
            Assert.Same(ModuleBasePlate.BadImage, f.tPlateCheckedPicture.Image)

            f.tPlateNumericUpDown.Value = 80
            f.Calculation()
            Assert.True(f.tPlate / 10 >= f.tPl)
            Assert.Same(ModuleBasePlate.GoodImage, f.tPlateCheckedPicture.Image)
        Next
    End Sub

    <Fact>
    Public Sub MomentBeyondTheKernLiftsThePlateAndPullsTheAnchorBolts()
        Dim f = NewBasePlate()
        f.P_NumericUpDown.Value = 60000

        f.M22_NumericUpDown.Value = 0
        f.Calculation()
        Assert.Equal(0!, f.T)
        Assert.Equal(f.fpmax, f.fpmin, 3)

        ' e = 33 mm, inside the kern of a 400 mm plate: a trapezoid, still no tension.
        f.M22_NumericUpDown.Value = 200000
        f.Calculation()
        Assert.Equal(0!, f.T)
        Assert.True(f.fpmax > f.fpmin And f.fpmin > 0)

        ' e = 250 mm, then the moment alone (P = 0): the plate lifts, bears over xfp and the top anchor row
        ' takes T; the sheets print.
        f.M22_NumericUpDown.Value = 1500000
        For Each Load In {60000, 0}
            f.P_NumericUpDown.Value = Load
            f.Calculation()
            Assert.True(f.T > 0)
            Assert.InRange(f.xfp, 1.0!, f.dPlate)
            Assert.Equal(1.0, (f.fp1 * (f.xfp / 10) * (f.bPlate / 10) / 2) / (f.P + f.T), 2)
            Assert.True(f.nTor >= 1)
            Assert.Equal(3, PreviewPages(f).Length)
        Next

        ' No load at all: nothing bears, nothing pulls, and the sheets still print (zeros).
        f.M22_NumericUpDown.Value = 0
        f.Calculation()
        Assert.Equal(0!, f.fp1)
        Assert.Equal(0!, f.T)
        Assert.Equal(3, PreviewPages(f).Length)
    End Sub

    <Fact>
    Public Sub PreviewRendersTheCalculationPagesUnderBothCodes()
        Dim f = NewBasePlate()
        f.M22_NumericUpDown.Value = 1500000
        ' The paper and orientation that page setup would set (the printer's first size may be 0 by 0).
        For Each Paper As PaperSize In f.PrintCalculation.PrinterSettings.PaperSizes
            If Paper.PaperName = "A4" Then f.CalculationPageSetupDialog.PageSettings.PaperSize = Paper
        Next
        f.CalculationPageSetupDialog.PageSettings.Landscape = True
        For Each Code As Action In New Action() {AddressOf f.AISC, AddressOf f.IRAN}
            Code()
            Dim Lifted = PreviewPages(f)
            Assert.Equal(3, Lifted.Length)
            f.M22_NumericUpDown.Value = 0
            Dim Centred = PreviewPages(f)
            Assert.Equal(3, Centred.Length)
            Assert.False(SamePicture(Lifted(0).Image, Centred(0).Image))
            f.M22_NumericUpDown.Value = 1500000
        Next
    End Sub

    <Fact>
    Public Sub StiffenerFlushWithThePlateEdgePrintsTheSheets()
        Dim f = NewBasePlate()
        f.ColumnLocation2_NumericUpDown.Value = CDec(bColumn / 2 + ts2)
        f.Calculation()
        Assert.Equal(0!, f.c1)
        Assert.Equal(3, PreviewPages(f).Length)
    End Sub

    Private Function PreviewPages(ByVal f As BasePlate) As PreviewPageInfo()
        Dim Preview As New PreviewPrintController()
        f.PrintCalculation.PrintController = Preview
        f.PrintCalculation.Print()
        Return Preview.GetPreviewPageInfo()
    End Function

    Private Function SamePicture(ByVal a As Image, ByVal b As Image) As Boolean
        Dim x As New Bitmap(a)
        Dim y As New Bitmap(b)
        For i = 0 To x.Width - 1 Step 3
            For j = 0 To x.Height - 1 Step 3
                If x.GetPixel(i, j) <> y.GetPixel(i, j) Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub DxfHoldsThePlateOutlineAtItsSize()
        Dim f = NewBasePlate()
        f.bPlateNumericUpDown.Value = 500
        f.dPlateNumericUpDown.Value = 450
        f.ExportBasePlateName = Path.Combine(Path.GetTempPath(), "BasePlateCalculationTests.dxf")
        f.SaveDxf()

        Dim Lines = File.ReadAllLines(f.ExportBasePlateName)
        ' The plan's outline: LINEs (codes 10, 20, 11, 21) 500 long across and 450 long down.
        Dim Across, Down As Integer
        For i As Integer = 0 To Lines.Length - 12
            If Lines(i) = "LINE" Then
                Dim x1 = Val(Lines(i + 4)), y1 = Val(Lines(i + 6)), x2 = Val(Lines(i + 8)), y2 = Val(Lines(i + 10))
                If y1 = y2 And Math.Abs(x2 - x1) = 500 Then Across += 1
                If x1 = x2 And Math.Abs(y2 - y1) = 450 Then Down += 1
            End If
        Next
        Assert.True(Across >= 2)
        Assert.Equal(2, Down)
        Assert.Contains("CIRCLE", Lines)
    End Sub

End Class
