' Prints one drawing page. The handler sizes a frame from the chosen page settings, snapped down
' to whole 5 mm cells, then draws inside it the title, the file label, an optional grid, the
' border and the base plate drawing. The frame corners iX,iY and oX,oY are shared by every later
' drawing call, and the plate drawer also receives Scale.
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    Public Sub PrintDrawPrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDraw.PrintPage

        ' Page units per millimetre, so InCrement becomes one 5 mm cell of about 19.69 page units.
        Dim PageUnitsPerMm As Single = 3.9380952380952381

        InCrement = PageUnitsPerMm * 5

        Dim Scale, iX, iY, oX, oY As Single

        ' Converts drawing units to page units through DrawingScale; for example, DrawingScale 0.5
        ' gives about 1.97.
        Scale = PageUnitsPerMm * DrawingScale

        Dim PageHor, PageVer, USableCellX, UsableCellY As Single
        With Me.DrawingPageSetupDialog.PageSettings
            ' In landscape the paper's Height is the horizontal extent, so width and height swap
            ' before cells are fitted.
            If .Landscape = True Then
                PageHor = .PaperSize.Height
                PageVer = .PaperSize.Width
                ' Page units are hundredths of an inch, and Int drops the part cell. Letter
                ' portrait with 100 margins: Int(650 / 19.69) = 33 cells, 649.8 wide, so
                ' oX = 749.8.
                UsableCellY = Int((PageHor - .Margins.Left - .Margins.Right) / InCrement)
                USableCellX = Int((PageVer - .Margins.Top - .Margins.Bottom) / InCrement)
                iX = .Margins.Left
                oX = iX + UsableCellY * InCrement
                iY = .Margins.Top
                oY = iY + USableCellX * InCrement
            End If
            If .Landscape = Not True Then
                PageVer = .PaperSize.Height
                PageHor = .PaperSize.Width
                USableCellX = Int((PageHor - .Margins.Left - .Margins.Right) / InCrement)
                UsableCellY = Int((PageVer - .Margins.Top - .Margins.Bottom) / InCrement)
                iX = .Margins.Left
                oX = iX + USableCellX * InCrement
                iY = .Margins.Top
                oY = iY + UsableCellY * InCrement
            End If
        End With

        Dim xh, yh As Single

        ev.Graphics.DrawString(MainText(1), oFont3, Brush06, iX, iY - 0.95 * InCrement, FormatH)


        '-------------------------------------------------------------------------------------
        ev.Graphics.DrawString("File Location : [ " & BasePlateName & " ]", oFont3, Brush07, oX, iY, FormatV)
        '-------------------------------------------------------------------------------------


        If MenuItemGridLineEn.Checked = True Then
            ' The +1 slack lets the final line at oX or oY still be drawn when accumulated float
            ' steps overshoot slightly.
            For xh = iX To oX + 1 Step InCrement
                ev.Graphics.DrawLine(Pen06, xh, iY, xh, oY)
            Next
            For yh = iY To oY + 1 Step InCrement
                ev.Graphics.DrawLine(Pen06, iX, yh, oX, yh)
            Next
        End If


        ' The border is drawn after the grid, so it lies over the outermost grid lines.
        ev.Graphics.DrawRectangle(Pen16, iX, iY, oX - iX, oY - iY)

        ' Each checked standard item calls the same drawer with the frame bounds and Scale.
        If AISCToolStripMenuItemEn.Checked = True Then
            PrintBaseplateDrawerAISC(ev.Graphics, ev.Graphics, iX, oX, iY, oY, Pen03, Scale, 10)
        End If

        If IRANToolStripMenuItemEn.Checked = True Then
            PrintBaseplateDrawerAISC(ev.Graphics, ev.Graphics, iX, oX, iY, oY, Pen03, Scale, 10)
        End If

    End Sub
End Class
