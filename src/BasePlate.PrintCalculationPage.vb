' Prints the base plate calculation page. It lays a 5 mm grid inside the page margins, writes a
' heading and the file location around it, and frames the grid. It then passes the frame bounds, a
' pen and a plate-fitting scale to PrintCalculationAISCandIRAN for each checked code option. Page
' size, orientation and margins come from CalculationPageSetupDialog, so its settings must be in
' place before printing.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.IO.Path

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

#Region " Variables "
#End Region

#Region " Print "
    Public Sub PrintCalculationPrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs) Handles PrintCalculation.PrintPage
        Dim PaperW As Single
        Dim PaperH As Single
        Dim CellsAcross As Single
        Dim CellsDown As Single
        Dim iX As Single
        Dim oX As Single
        Dim iY As Single
        Dim oY As Single
        Dim i As Single
        Dim j As Single
        Dim PageUnitsPerMm As Single = 3.9380953
        ' The grid step is 5 mm in page units, about 19.69. InCrement is not a local, so its value
        ' outlives this handler.
        InCrement = PageUnitsPerMm * 5
        ' Fits the larger of bPlate and dPlate to 600 tenths of a millimetre; e.g. bPlate 400 and
        ' dPlate 300 give Min(1.5, 2) = 1.5, so Scale ≈ 0.59.
        Dim Scale As Single = PageUnitsPerMm * 0.1 * Min(600 / bPlate, 600 / dPlate)
        With CalculationPageSetupDialog.PageSettings
            ' Landscape swaps the paper dimensions so that PaperW stays the printed width across
            ' the page.
            If .Landscape Then
                PaperW = .PaperSize.Height
                PaperH = .PaperSize.Width
                CellsAcross = Int((PaperW - .Margins.Left - .Margins.Right) / InCrement)
                CellsDown = Int((PaperH - .Margins.Top - .Margins.Bottom) / InCrement)
                iX = .Margins.Left
                ' The right and bottom edges snap to whole grid cells inside the margins; e.g.
                ' width 850 less two margins of 100 gives Int(33.01) = 33 cells, 649.8.
                oX = iX + CellsAcross * InCrement
                iY = .Margins.Top
                oY = iY + CellsDown * InCrement
            End If
            If Not .Landscape Then
                PaperH = .PaperSize.Height
                PaperW = .PaperSize.Width
                CellsAcross = Int((PaperW - .Margins.Left - .Margins.Right) / InCrement)
                CellsDown = Int((PaperH - .Margins.Top - .Margins.Bottom) / InCrement)
                iX = .Margins.Left
                oX = iX + CellsAcross * InCrement
                iY = .Margins.Top
                oY = iY + CellsDown * InCrement
            End If
        End With

        ' View File Location
        ev.Graphics.DrawString(MainText(1), oFont4, Brush06, iX, iY - 0.95 * InCrement, FormatH)
        ev.Graphics.DrawString("File Location : [ " & BasePlateName & " ]", oFont4, Brush07, oX, iY, FormatV)

        ' Draw GridLines
        If MenuItemGridLineEn.Checked Then
            ' The +1 on the bound lets the last line at oX still draw when repeated Single
            ' additions of the step round slightly high.
            For i = iX To oX + 1 Step InCrement
                ev.Graphics.DrawLine(Pen06, i, iY, i, oY)
            Next
            For j = iY To oY + 1 Step InCrement
                ev.Graphics.DrawLine(Pen06, iX, j, oX, j)
            Next
        End If
        ev.Graphics.DrawRectangle(Pen16, iX, iY, oX - iX, oY - iY)

        ' Both options call the same routine with the same arguments, so if both are checked the
        ' content is drawn twice.
        If AISCToolStripMenuItemEn.Checked Then
            PrintCalculationAISCandIRAN(ev.Graphics, ev, iX, oX, iY, oY,
                Pen03, Scale, 10)
        End If
        If IRANToolStripMenuItemEn.Checked Then
            PrintCalculationAISCandIRAN(ev.Graphics, ev, iX, oX, iY, oY,
               Pen03, Scale, 10)
        End If
    End Sub
#End Region

End Class
