Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The calculation sheets, one page a call: 1 loads, bearing and anchor bolts; 2 the plan with
    ''' the plate thickness of the stiffener layout; 3 the bending of the plate strips. nIndex holds
    ''' the page to come and goes back to 0 after the last.
    ''' </summary>
    Public Sub PrintCalculationAISCandIRAN(ByVal grp, ByVal ev, ByVal iX, ByVal oX, ByVal iY, ByVal oY, ByVal Pen, ByVal Drawscale, ByVal FontScale)
        Dim StartX12, StartY12, StartX13, StartY13, StartX23, StartY23 As Single
        ' InCrement is saved here because BasePlatView23 is followed by restoring it on page 2
        ' (line InCrement = Cell). Every later offset on that page then uses the size the page
        ' started with.
        Dim Cell As Single = InCrement
        ' Calculation runs only when page 1 is about to be drawn. Pages 2 and 3 of the same job
        ' reuse the results computed for page 1.
        If nIndex = 0 Then Calculation()
        ' Length is three increments on paper, and HightColumn turns it back into model units on
        ' top of the plate. For example, InCrement 20 and Drawscale 0.5 give Length 60 and
        ' HightColumn 120 + tPlate.
        Length = 3 * InCrement
        HightColumn = Length / Drawscale + tPlate
        StartX12 = iX + 2 * InCrement
        ' BasePlateElevations draws the 1-3 plate leftwards from StartX13, dPlate wide. The 1-2
        ' plate ends at StartX12 + Drawscale * bPlate, so the two views are always 6 increments
        ' apart.
        StartX13 = StartX12 + Drawscale * (bPlate + dPlate) + 6 * InCrement
        ' The page number is written before nIndex moves on, so nIndex 0 prints "1 / 3". Str puts
        ' a leading space before positive numbers.
        grp.DrawString("Base Plate Design  -" & DesignCode & "  -  " & Str(nIndex + 1) & " / 3", oFont4, Brush03, iX + 20 * InCrement, iY - 0.95 * InCrement)

        If nIndex = 0 Then
            StartY12 = iY + 6 * InCrement
            StartY13 = StartY12
            BasePlateElevations(grp, Pen, Drawscale, StartX12, StartY12, StartX13, StartY13)
            ' Only a moment about axis 3 with none about axis 2 takes the axis-3 routine. Moments
            ' on both axes, or on neither, take the axis-2 routine.
            If M33 <> 0 And M22 = 0 Then
                CalStressPointLoadAndMomentAxis3(grp, Drawscale, Brush09, StartX13, StartY13, StartX12, StartY12, iX + InCrement, StartY12 + 9 * InCrement)
            Else
                CalStressPointLoadAndMomentAxis2(grp, Drawscale, Brush09, StartX13, StartY13, StartX12, StartY12, iX + InCrement, StartY12 + 9 * InCrement)
            End If
            PrintBasePlateAncerBolt(grp, iX + InCrement, StartY12 + 15 * InCrement)
            ' Setting nIndex and HasMorePages together makes the print document raise another
            ' page, which enters the next branch.
            nIndex = 1
            ev.HasMorePages = True
        ElseIf nIndex = 1 Then
            StartX23 = iX + 4 * InCrement
            StartY23 = iY + 3 * InCrement
            BasePlatView23(grp, grp, Drawscale, StartX23, StartY23, Brush19, Brush15, Pen, DoshDotPen04, Pen, Pen, Pen04, Pen08, Pen04, Pen08, Pen13, 1, "Yes")
            InCrement = Cell
            ' The secondary-stiffener flag is read only when the main stiffener is checked. With
            ' no main stiffener the plan gets plain dimensions whatever the secondary flag holds.
            If MainStiffnerToolStripEn.Checked = False Then
                CalDimension01(grp, StartX23, StartY23, Drawscale, FontScale)
            ElseIf SecondaryStiffnerToolStripEn.Checked = False Then
                ' The table starts 3 increments under the plan, whose depth on paper is Drawscale
                ' * dPlate.
                PrintBasePlateTicknesWithMainStiffner(grp, Drawscale, StartX23, StartY23, iX + InCrement, StartY23 + Drawscale * dPlate + 3 * InCrement)
            Else
                PrintBasePlateTicknesWithMainAndSecondaryStiffner(grp, Drawscale, StartX23, StartY23, iX + InCrement, StartY23 + Drawscale * dPlate + 3 * InCrement)
            End If
            nIndex = 2
            ev.HasMorePages = True
        Else
            ' Page 3 lifts both elevations by one scaled plate thickness. The plate's lower face
            ' then lies on StartY12 and StartY13, the points handed to the stress routines.
            StartY12 = iY + 8 * InCrement
            StartY13 = StartY12
            BasePlateElevations(grp, Pen, Drawscale, StartX12, StartY12 - Drawscale * tPlate, StartX13, StartY13 - Drawscale * tPlate)
            If MainStiffnerToolStripEn.Checked = False Then
                PrintBasePlateStress(grp, Drawscale, iX + InCrement, StartY12 + 5 * InCrement, StartX12, StartY12, StartX13, StartY13)
            ElseIf SecondaryStiffnerToolStripEn.Checked = False Then
                PrintBasePlateMainStiffnerStress(grp, Drawscale, iX + InCrement, StartY12 + 5 * InCrement, StartX12, StartY12, StartX13, StartY13)
            Else
                PrintBasePlateMainAndSeconderyStiffnerStress(grp, Drawscale, iX + InCrement, StartY12 + 5 * InCrement, StartX12, StartY12, StartX13, StartY13)
            End If
            ' Resetting nIndex to 0 makes the next print or preview start again at page 1 and
            ' recalculate.
            nIndex = 0
            ev.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' The plate with its column in the 1-2 view from (StartX12, StartY12), its top left corner,
    ''' and in the 1-3 view, mirrored, ending at StartX13.
    ''' </summary>
    Public Sub BasePlateElevations(ByVal grp, ByVal Pen, ByVal Drawscale, ByVal StartX12, ByVal StartY12, ByVal StartX13, ByVal StartY13)
        ' In the 1-2 view the column stands xColumn from the plate's left edge, drawn before the
        ' plate so the plate is painted over its foot.
        DrawColumn12(grp, grp, Pen, Brush19, StartX12 + Drawscale * xColumn, StartY12, Drawscale, 0)
        ' Each plate is filled first and outlined second, so the outline stays visible on top of
        ' the fill.
        grp.FillRectangle(Brush19, StartX12, StartY12, Drawscale * bPlate, Drawscale * tPlate)
        grp.DrawRectangle(Pen, StartX12, StartY12, Drawscale * bPlate, Drawscale * tPlate)
        ' The 1-3 view is mirrored: yColumn is measured leftwards from the right end StartX13, not
        ' from the left edge.
        DrawColumn13(grp, grp, Pen, Brush19, StartX13 - Drawscale * yColumn, StartY13, Drawscale, 0)
        grp.FillRectangle(Brush19, StartX13 - Drawscale * dPlate, StartY13, Drawscale * dPlate, Drawscale * tPlate)
        grp.DrawRectangle(Pen, StartX13 - Drawscale * dPlate, StartY13, Drawscale * dPlate, Drawscale * tPlate)
    End Sub

    ''' <summary>
    ''' The shop drawing: the plan (view 2-3) with its dimensions, the two elevations and the title
    ''' block, inside the frame iX..oX, iY..oY.
    ''' </summary>
    Public Sub PrintBaseplateDrawerAISC(ByVal grp, ByVal DrawPlatForm, ByVal iX, ByVal oX, ByVal iY, ByVal oY, ByVal Pen, ByVal Drawscale, ByVal FontScale)
        ' These are the same plan origin as calculation page 2, so the plan sits alike on both
        ' prints.
        Dim StartX23 As Single = iX + 4 * InCrement
        Dim StartY23 As Single = iY + 3 * InCrement
        Length = 3 * InCrement
        Dim Cell As Single = InCrement
        BasePlatView23(grp, DrawPlatForm, Drawscale, StartX23, StartY23, Brush19, Brush15, Pen, DoshDotPen04, Pen, Pen, Pen04, Pen08, Pen04, Pen08, Pen13, 1, "Yes")
        InCrement = Cell
        Dim StartX12 As Single = StartX23
        ' The elevations start below the plan: its scaled depth plus 8 increments.
        Dim StartY12 As Single = StartY23 + Drawscale * dPlate + 8 * InCrement
        ' The 1-3 view is placed with the same 6-increment gap as on calculation page 1.
        BasePlateElevations(grp, Pen, Drawscale, StartX12, StartY12, StartX12 + Drawscale * (bPlate + dPlate) + 6 * InCrement, StartY12)
        ' The title block is 16 by 6 increments, anchored to the frame's bottom right corner (oX,
        ' oY). With SaveDxf's frame of 0 and InCrement 50, it spans from (-800, -300) to (0, 0).
        Dim TitleX As Single = oX - 16 * InCrement
        Dim TitleY As Single = oY - 6 * InCrement
        grp.DrawRectangle(Pen, TitleX, TitleY, oX - TitleX, oY - TitleY)
        grp.DrawString(Project.Text, oFont4, Brush03, TitleX + InCrement / 2, TitleY + InCrement / 2)
        grp.DrawString(Consulting.Text, oFont4, Brush03, TitleX + InCrement / 2, TitleY + 1.5 * InCrement)
        grp.DrawString(Titel.Text, oFont4, Brush03, TitleX + InCrement / 2, TitleY + 2.5 * InCrement)
        grp.DrawString("Dwg : " & nDWG.Text & "   Scale " & DwgScale & "  " & DesignCode, oFont4, Brush03, TitleX + InCrement / 2, TitleY + 3.5 * InCrement)
        ' This line prints the column label and the plate as "PL b x d x t". Each Str adds its own
        ' leading space.
        grp.DrawString(ColumnType & "  PL " & Str(bPlate) & " x" & Str(dPlate) & " x" & Str(tPlate), oFont4, Brush03, TitleX + InCrement / 2, TitleY + 4.5 * InCrement)
    End Sub

    ''' <summary>
    ''' Asks for a .dxf file name and writes the plate's drawing into it (SaveDxf).
    ''' </summary>
    Sub ExportToAutoCad()
        Dim TmpSaveFile As New SaveFileDialog
        TmpSaveFile.Title = "Export to AutoCad"
        TmpSaveFile.Filter = "AutoCad(*.dxf)|*.dxf"
        If TmpSaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' An empty file name ends the export before anything is written.
            If Len(TmpSaveFile.FileName) = 0 Then Exit Sub
            ' SaveDxf takes the path from this field, not as an argument, so it must be set before
            ' the call.
            ExportBasePlateName = TmpSaveFile.FileName
            SaveDxf()
        End If
    End Sub

    ''' <summary>
    ''' Writes ExportBasePlateName as the entities of a DXF file: the shop drawing as
    ''' PrintBaseplateDrawerAISC draws it, in mm at full size, after BeamColumnConnection14's
    ''' ExportDrawing.
    ''' </summary>
    Sub SaveDxf()
        ' OpenMode.Output creates the file or overwrites an existing one. File number 1 stays open
        ' until FileClose below.
        FileOpen(1, ExportBasePlateName, OpenMode.Output)
        ' Group code 0 with SECTION, and 2 with ENTITIES, open the DXF entities section that the
        ' drawing's lines are written into.
        PrintLine(1, "0" & vbCrLf & "SECTION" & vbCrLf & "2" & vbCrLf & "ENTITIES")
        Dim Cell As Single = InCrement
        ' A fixed InCrement of 50 gives the text and spacing a size in model millimetres, since
        ' Drawscale 1 maps the plate one to one.
        InCrement = 50
        ' The frame is collapsed to the origin, so the drawing sits at non-negative plan
        ' coordinates and the title block at negative ones, as traced in PrintBaseplateDrawerAISC.
        PrintBaseplateDrawerAISC(New DxfGraphics, Nothing, 0, 0, 0, 0, Pen03, 1, 10)
        ' InCrement is put back so later screen drawing and printing keep their own spacing.
        InCrement = Cell
        ' ENDSEC closes the entities section and EOF ends the DXF file; without them the file is
        ' incomplete.
        PrintLine(1, "0" & vbCrLf & "ENDSEC" & vbCrLf & "0" & vbCrLf & "EOF")
        FileClose(1)
    End Sub

#Region "Print, preview and page setup"
    ' Each print and preview starts from a standard controller: the print dialog and the preview leave theirs on the document.
    Public Sub CalculationPrint()
        PrintCalculation.PrintController = New Printing.StandardPrintController
        ' Printing starts only when the dialog returns OK. Cancel leaves the document untouched.
        If PrintCalculationDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then PrintCalculation.Print()
    End Sub
    Public Sub DrawingPrint()
        PrintDraw.PrintController = New Printing.StandardPrintController
        If PrintDrawingDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then PrintDraw.Print()
    End Sub
    Public Sub CalculationPreview()
        PrintCalculation.PrintController = New Printing.StandardPrintController
        PrintCalculationPreviewDialog.ShowDialog()
    End Sub
    Public Sub DrawingPreview()
        PrintDraw.PrintController = New Printing.StandardPrintController
        PrintDrawPreviewDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Page setup of the calculation; the choice is kept in BankData(180) to (187) as NewData2
    ''' reads it back.
    ''' </summary>
    Public Sub CalculationPageSetup()
        If CalculationPageSetupDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Slot 180 is the first of the block PageSettingsToBankData fills.
            PageSettingsToBankData(CalculationPageSetupDialog.PageSettings, PrintCalculation, 180)
        End If
    End Sub

    ''' <summary>
    ''' Page setup of the drawing, kept in BankData(170) to (177).
    ''' </summary>
    Public Sub DrawingPageSetup()
        If DrawingPageSetupDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PageSettingsToBankData(DrawingPageSetupDialog.PageSettings, PrintDraw, 170)
        End If
    End Sub

    Private Sub PageSettingsToBankData(ByVal Settings, ByVal Document, ByVal FirstSlot)
        ' PageSettings margins are in hundredths of an inch, and they are stored as they are.
        BankData(FirstSlot) = Settings.Margins.Left
        BankData(FirstSlot + 1) = Settings.Margins.Right
        BankData(FirstSlot + 2) = Settings.Margins.Top
        BankData(FirstSlot + 3) = Settings.Margins.Bottom
        ' The paper is kept as its position in the document printer's list, found by name. If no
        ' name matches, slot +4 keeps its old value. If names repeat, the last match wins.
        For i As Integer = 0 To Document.PrinterSettings.PaperSizes.Count - 1
            If Document.PrinterSettings.PaperSizes(i).PaperName = Settings.PaperSize.PaperName Then BankData(FirstSlot + 4) = i
        Next
        ' Slot +5 holds 1 for landscape and 0 for portrait. Slot +6 is not written here.
        BankData(FirstSlot + 5) = IIf(Settings.Landscape, 1, 0)
        ' RawKind is also kept, beside the list position.
        BankData(FirstSlot + 7) = Settings.PaperSize.RawKind
    End Sub

    ''' <summary>
    ''' The En and Fa menu items and tool buttons are four entries each for the same print, preview
    ''' or page-setup routine.
    ''' </summary>
    Private Sub PrintCalToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalToolStripMenuItemEn.Click
        CalculationPrint()
    End Sub
    Private Sub PrintCalToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalToolStripMenuItemFa.Click
        CalculationPrint()
    End Sub
    Private Sub PrintCalculationToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalculationToolStripButtonEn.Click
        CalculationPrint()
    End Sub
    Private Sub PrintCalculationToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalculationToolStripButtonFa.Click
        CalculationPrint()
    End Sub
    Private Sub PrintDrawToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawToolStripMenuItemEn.Click
        DrawingPrint()
    End Sub
    Private Sub PrintDrawToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawToolStripMenuItemFa.Click
        DrawingPrint()
    End Sub
    Private Sub PrintDrawingToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawingToolStripButtonEn.Click
        DrawingPrint()
    End Sub
    Private Sub PrintDrawingToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawingToolStripButtonFa.Click
        DrawingPrint()
    End Sub
    Private Sub PrintCalPreviewToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalPreviewToolStripMenuItemEn.Click
        CalculationPreview()
    End Sub
    Private Sub PrintCalPreviewToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalPreviewToolStripMenuItemFa.Click
        CalculationPreview()
    End Sub
    Private Sub PrintPreviewToolStripButtonEn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButtonEn2.Click
        CalculationPreview()
    End Sub
    Private Sub PrintPreviewToolStripButtonFa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButtonFa2.Click
        CalculationPreview()
    End Sub
    Private Sub PrintDrawPreviewToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawPreviewToolStripMenuItemEn.Click
        DrawingPreview()
    End Sub
    Private Sub PrintDrawPreviewToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawPreviewToolStripMenuItemFa.Click
        DrawingPreview()
    End Sub
    Private Sub PrintPreviewToolStripButtonEn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButtonEn1.Click
        DrawingPreview()
    End Sub
    Private Sub PrintPreviewToolStripButtonFa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButtonFa1.Click
        DrawingPreview()
    End Sub
    Private Sub PageSetupCalToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupCalToolStripMenuItemEn.Click
        CalculationPageSetup()
    End Sub
    Private Sub PageSetupCalToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupCalToolStripMenuItemFa.Click
        CalculationPageSetup()
    End Sub
    Private Sub PageSetupDrawToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupDrawToolStripMenuItemEn.Click
        DrawingPageSetup()
    End Sub
    Private Sub PageSetupDrawToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupDrawToolStripMenuItemFa.Click
        DrawingPageSetup()
    End Sub
#End Region

End Class
