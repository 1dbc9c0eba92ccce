Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each scale has an En and a Fa menu item, and both handlers call the same ScaleN routine.
    ''' Either menu therefore sets the same state, and ScaleDrawing ticks the matching item in both
    ''' menus.
    ''' </summary>
    Private Sub MenuItemScale1En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale1En.Click
        Call Scale1()
    End Sub
    Private Sub MenuItemScale1Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale1Fa.Click
        Call Scale1()
    End Sub
    Private Sub MenuItemScale2En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale2En.Click
        Call Scale2()
    End Sub
    Private Sub MenuItemScale2Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale2Fa.Click
        Call Scale2()
    End Sub
    Private Sub MenuItemScale3En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale3En.Click
        Call Scale3()
    End Sub
    Private Sub MenuItemScale3Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale3Fa.Click
        Call Scale3()
    End Sub
    Private Sub MenuItemScale4En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale4En.Click
        Call Scale4()
    End Sub
    Private Sub MenuItemScale4Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale4Fa.Click
        Call Scale4()
    End Sub
    Private Sub MenuItemScale5En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale5En.Click
        Call Scale5()
    End Sub
    Private Sub MenuItemScale5Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale5Fa.Click
        Call Scale5()
    End Sub
    Private Sub MenuItemScale6En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale6En.Click
        Call Scale6()
    End Sub
    Private Sub MenuItemScale6Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale6Fa.Click
        Call Scale6()
    End Sub
    ''' <summary>
    ''' The menu has no 1/7 scale, so Scale8 is the seventh entry in the list. That is why its
    ''' routine passes slot 907, not 908.
    ''' </summary>
    Private Sub MenuItemScale8En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale8En.Click
        Call Scale8()
    End Sub
    Private Sub MenuItemScale8Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale8Fa.Click
        Call Scale8()
    End Sub
    Private Sub MenuItemScale10En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale10En.Click
        Call Scale10()
    End Sub
    Private Sub MenuItemScale10Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale10Fa.Click
        Call Scale10()
    End Sub
    Private Sub MenuItemScale15En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale15En.Click
        Call Scale15()
    End Sub
    Private Sub MenuItemScale15Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale15Fa.Click
        Call Scale15()
    End Sub
    Private Sub MenuItemScale20En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale20En.Click
        Call Scale20()
    End Sub
    Private Sub MenuItemScale20Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale20Fa.Click
        Call Scale20()
    End Sub
    Private Sub MenuItemScale25En_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale25En.Click
        Call Scale25()
    End Sub
    Private Sub MenuItemScale25Fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemScale25Fa.Click
        Call Scale25()
    End Sub

    ''' <summary>
    ''' Each ScaleN passes the denominator and its own slot. The slots run 901 to 911 in menu order
    ''' rather than n + 900: Scale1 to Scale6 use 901 to 906, then 8, 10, 15, 20 and 25 use 907 to
    ''' 911.
    ''' </summary>
    Sub Scale1()
        Call ScaleDrawing(1, 901)
    End Sub
    Sub Scale2()
        Call ScaleDrawing(2, 902)
    End Sub
    Sub Scale3()
        Call ScaleDrawing(3, 903)
    End Sub
    Sub Scale4()
        Call ScaleDrawing(4, 904)
    End Sub
    Sub Scale5()
        Call ScaleDrawing(5, 905)
    End Sub
    Sub Scale6()
        Call ScaleDrawing(6, 906)
    End Sub
    Sub Scale8()
        Call ScaleDrawing(8, 907)
    End Sub
    Sub Scale10()
        Call ScaleDrawing(10, 908)
    End Sub
    Sub Scale15()
        Call ScaleDrawing(15, 909)
    End Sub
    Sub Scale20()
        Call ScaleDrawing(20, 910)
    End Sub
    Sub Scale25()
        Call ScaleDrawing(25, 911)
    End Sub

    ''' <summary>
    ''' The drawing scale 1/n, after the menu items Scale1 to Scale25: DrawingScale is what the drawing page
    ''' prints with (mm times 3.938 page units times DrawingScale), and slots 901 to 911 hold the choice.
    ''' </summary>
    Sub ScaleDrawing(ByVal n, ByVal Slot)
        ' Every item's tick comes from a comparison with n, not from which item was clicked. The
        ' chosen scale ends up checked in both menus and every other item is cleared. An n with no
        ' menu item would leave all items unchecked.
        MenuItemScale1En.Checked = (n = 1)
        MenuItemScale1Fa.Checked = (n = 1)
        MenuItemScale2En.Checked = (n = 2)
        MenuItemScale2Fa.Checked = (n = 2)
        MenuItemScale3En.Checked = (n = 3)
        MenuItemScale3Fa.Checked = (n = 3)
        MenuItemScale4En.Checked = (n = 4)
        MenuItemScale4Fa.Checked = (n = 4)
        MenuItemScale5En.Checked = (n = 5)
        MenuItemScale5Fa.Checked = (n = 5)
        MenuItemScale6En.Checked = (n = 6)
        MenuItemScale6Fa.Checked = (n = 6)
        MenuItemScale8En.Checked = (n = 8)
        MenuItemScale8Fa.Checked = (n = 8)
        MenuItemScale10En.Checked = (n = 10)
        MenuItemScale10Fa.Checked = (n = 10)
        MenuItemScale15En.Checked = (n = 15)
        MenuItemScale15Fa.Checked = (n = 15)
        MenuItemScale20En.Checked = (n = 20)
        MenuItemScale20Fa.Checked = (n = 20)
        MenuItemScale25En.Checked = (n = 25)
        MenuItemScale25Fa.Checked = (n = 25)
        ' All eleven scale slots are zeroed before the chosen one is set. With the callers above,
        ' exactly one of 901 to 911 holds 1 afterwards, whatever was stored there before.
        For i As Integer = 901 To 911
            BankData(i) = 0
        Next
        BankData(Slot) = 1
        ' DwgScale is the text form and DrawingScale the factor. VB's / operator gives a
        ' fractional result, so Scale8 yields "1/8" and 0.125, and Scale25 yields "1/25" and 0.04.
        DwgScale = "1/" & n
        DrawingScale = 1 / n
    End Sub

    ''' <summary>
    ''' Page setup, print and preview each have En and Fa menu items, and print and preview also
    ''' have toolbar buttons. Every one of these handlers only forwards to the shared routine below,
    ''' so behaviour changes belong there.
    ''' </summary>
    Private Sub PageSetupCalToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupCalToolStripMenuItemEn.Click
        Call PageSetupCal()
    End Sub
    Private Sub PageSetupCalToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupCalToolStripMenuItemFa.Click
        Call PageSetupCal()
    End Sub
    Private Sub PageSetupDrawToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupDrawToolStripMenuItemEn.Click
        Call PageSetupDraw()
    End Sub
    Private Sub PageSetupDrawToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupDrawToolStripMenuItemFa.Click
        Call PageSetupDraw()
    End Sub
    Private Sub PrintCalToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalToolStripMenuItemEn.Click
        Call PrintCal()
    End Sub
    Private Sub PrintCalToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalToolStripMenuItemFa.Click
        Call PrintCal()
    End Sub
    Private Sub PrintCalculationToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalculationToolStripButtonEn.Click
        Call PrintCal()
    End Sub
    Private Sub PrintCalculationToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalculationToolStripButtonFa.Click
        Call PrintCal()
    End Sub
    Private Sub PrintDrawToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawToolStripMenuItemEn.Click
        Call PrintDrawing()
    End Sub
    Private Sub PrintDrawToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawToolStripMenuItemFa.Click
        Call PrintDrawing()
    End Sub
    Private Sub PrintDrawingToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawingToolStripButtonEn.Click
        Call PrintDrawing()
    End Sub
    Private Sub PrintDrawingToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawingToolStripButtonFa.Click
        Call PrintDrawing()
    End Sub
    Private Sub PrintCalPreviewToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalPreviewToolStripMenuItemEn.Click
        Call PrintCalPreview()
    End Sub
    Private Sub PrintCalPreviewToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCalPreviewToolStripMenuItemFa.Click
        Call PrintCalPreview()
    End Sub
    ''' <summary>
    ''' The En2/Fa2 toolbar buttons preview the calculation, while the En1/Fa1 buttons further down
    ''' preview the drawing.
    ''' </summary>
    Private Sub PrintPreviewToolStripButtonEn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButtonEn2.Click
        Call PrintCalPreview()
    End Sub
    Private Sub PrintPreviewToolStripButtonFa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButtonFa2.Click
        Call PrintCalPreview()
    End Sub
    Private Sub PrintDrawPreviewToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawPreviewToolStripMenuItemEn.Click
        Call PrintDrawPreview()
    End Sub
    Private Sub PrintDrawPreviewToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDrawPreviewToolStripMenuItemFa.Click
        Call PrintDrawPreview()
    End Sub
    Private Sub PrintPreviewToolStripButtonEn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButtonEn1.Click
        Call PrintDrawPreview()
    End Sub
    Private Sub PrintPreviewToolStripButtonFa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButtonFa1.Click
        Call PrintDrawPreview()
    End Sub

    ' Each print and preview starts from a standard controller: the print dialog and the preview leave theirs on the document.
    Sub PrintCal()
        ' The controller is set before the dialog opens, so it is in place whether or not the user
        ' goes on to print. Print runs only when the dialog returns OK; cancelling prints nothing.
        PrintCalculation.PrintController = New Printing.StandardPrintController
        If PrintCalculationDialog.ShowDialog = Windows.Forms.DialogResult.OK Then PrintCalculation.Print()
    End Sub
    Sub PrintDrawing()
        PrintDraw.PrintController = New Printing.StandardPrintController
        If PrintDrawingDialog.ShowDialog = Windows.Forms.DialogResult.OK Then PrintDraw.Print()
    End Sub
    Sub PrintCalPreview()
        PrintCalculation.PrintController = New Printing.StandardPrintController
        ' The preview dialog's result is not checked. Closing the preview leads to no further
        ' action here.
        PrintCalculationPreviewDialog.ShowDialog()
    End Sub
    Sub PrintDrawPreview()
        PrintDraw.PrintController = New Printing.StandardPrintController
        PrintDrawPreviewDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' The page setups are kept in the slots that NewData2 reads back: margins 920-923, paper index 924,
    ''' landscape 925, paper name 926 and raw kind 927 for the drawing, the same plus ten for the calculation.
    ''' </summary>
    Sub PageSetupDraw()
        ' Settings are stored only when the dialog returns OK. Cancelling leaves slots 920 to 927
        ' (or 930 to 937 for the calculation) holding their earlier values.
        If DrawingPageSetupDialog.ShowDialog = Windows.Forms.DialogResult.OK Then PageSetupData(DrawingPageSetupDialog.PageSettings, 920)
    End Sub
    Sub PageSetupCal()
        If CalculationPageSetupDialog.ShowDialog = Windows.Forms.DialogResult.OK Then PageSetupData(CalculationPageSetupDialog.PageSettings, 930)
    End Sub
    ''' <summary>
    ''' Setup is read as a PageSettings and Slot is the base of an eight-slot block. For example,
    ''' Slot 930 writes slots 930 to 937 and then copies slot 934 into CalPaperIndex.
    ''' </summary>
    Sub PageSetupData(ByVal Setup, ByVal Slot)
        ' The four margins go to Slot to Slot + 3 in the units PageSettings.Margins uses, which
        ' are hundredths of an inch.
        BankData(Slot) = Setup.Margins.Left
        BankData(Slot + 1) = Setup.Margins.Right
        BankData(Slot + 2) = Setup.Margins.Top
        BankData(Slot + 3) = Setup.Margins.Bottom
        ' The paper index is found by comparing names against the printer's list of paper sizes.
        ' If several names match, the last matching index wins. If none matches, Slot + 4 keeps
        ' whatever value it held before.
        For i As Integer = 0 To Setup.PrinterSettings.PaperSizes.Count - 1
            If Setup.PrinterSettings.PaperSizes(i).PaperName = Setup.PaperSize.PaperName Then BankData(Slot + 4) = i
        Next
        If Setup.Landscape = True Then BankData(Slot + 5) = 1 Else BankData(Slot + 5) = 0
        ' Slot + 6 receives a string while the neighbouring slots receive numbers, so BankData
        ' must be able to hold both kinds of value.
        BankData(Slot + 6) = Setup.PaperSize.PaperName
        BankData(Slot + 7) = Setup.PaperSize.RawKind
        ' Only Slot 920 selects the drawing; any other base updates CalPaperIndex from slot 934. A
        ' new slot base would need this test changed as well.
        If Slot = 920 Then DrawPaperIndex = BankData(924) Else CalPaperIndex = BankData(934)
    End Sub

    Private Sub AboutToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItemEn.Click
        ' Show opens the about box without blocking this form.
        AboutBox.Show()
    End Sub
    Private Sub AboutToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItemFa.Click
        AboutBox.Show()
    End Sub
    ''' <summary>
    ''' Writes the three views, laid out as on the drawing page, into ExportConnectionName as the entities of
    ''' a DXF file in mm at full size: a grid step of the page is 5 mm on paper, 5 / DrawingScale mm here.
    ''' </summary>
    Sub ExportDrawing()
        ' File number 1 is opened for output, which replaces any existing file at
        ' ExportConnectionName.
        FileOpen(1, ExportConnectionName, OpenMode.Output)
        ' The header opens the ENTITIES section as DXF group-code and value line pairs. Anything
        ' written to file 1 between this line and the ENDSEC/EOF line below lands inside that
        ' section, so the order of these steps must be kept.
        PrintLine(1, "0" & vbCrLf & "SECTION" & vbCrLf & "2" & vbCrLf & "ENTITIES")
        ' InCrement is set before the drawing call. For example, at scale 1/20 DrawingScale is
        ' 0.05, which gives an InCrement of 100.
        InCrement = 5 / DrawingScale
        PrintSteelConnectionsDrawingAISC(New DxfGraphics, Nothing, 0, 0, 0, 0, Pen03, 1, 10)
        PrintLine(1, "0" & vbCrLf & "ENDSEC" & vbCrLf & "0" & vbCrLf & "EOF")
        ' Closing file 1 flushes the output and frees the number for later FileOpen calls.
        FileClose(1)
    End Sub

    Private Sub CalcToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcToolStripButtonFa.Click
        ' Shell starts the calculator and returns at once, without waiting for it to close.
        Shell("calc.exe", AppWinStyle.NormalFocus)
    End Sub

End Class
