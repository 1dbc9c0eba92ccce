' Draws the dimension annotations for the plan view of a base plate with a main stiffener onto the
' drawing target passed in as ev. CalDimension02 reads millimetre sizes held in class fields
' (plate B and H, column size and position, d1, c1, c2, b, a, a1, a2). It scales each by DrawScale
' and offsets it from the view origin. Each resulting span goes to DimensionH or DimensionV, so
' those fields must be set before the call. The checked column-type menu item decides which span
' the b dimension covers.
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Xlocation and Ylocation mark the plate's top-left corner. Plate heights add downward, so
    ''' yColumn is measured up from the lower edge through dPlate - yColumn.
    ''' </summary>
    Public Sub CalDimension02(ByVal ev, ByVal Xlocation, ByVal Ylocation, ByVal DrawScale, ByVal FontScale)
        Dim DimFont As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        Dim xR1, yR1, xR2, yR2 As Single
        'ColumnB
        xR1 = Xlocation
        xR2 = Xlocation + DrawScale * bPlate
        ' The overall width B sits one InCrement above the plate's top edge, clear of the column
        ' dimensions drawn on the edge itself.
        yR1 = Ylocation - InCrement
        DimensionH("B=", Str(bPlate), "mm", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        xR1 = Xlocation + DrawScale * (xColumn - bColumn / 2)
        xR2 = Xlocation + DrawScale * (xColumn + bColumn / 2)
        yR1 = Ylocation
        DimensionH("bC", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        ' Format with "#" rounds to a whole number and Val turns it back into a number. Str then
        ' adds a leading space for a positive value, so 200.4 becomes " 200".
        DimensionH("", Str(Val(Format(bColumn, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        ' The d1 span ends at the face of a plate of thickness ts2 centred on xColumn. With
        ' xColumn 300, ts2 20 and d1 100, it runs from 180 to 290 mm.
        xR1 = Xlocation + DrawScale * (xColumn - d1 - ts2 / 2)
        xR2 = Xlocation + DrawScale * (xColumn - ts2 / 2)
        ' The d1, c1 and c2 dimensions share one line, two InCrements below the plate's bottom
        ' edge.
        yR1 = Ylocation + DrawScale * dPlate + 2 * InCrement
        DimensionH("d1", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        DimensionH("", Str(Val(Format(d1, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        xR1 = Xlocation + DrawScale * (xColumn + ts2 / 2)
        xR2 = Xlocation + DrawScale * (xColumn + ts2 / 2 + d1)
        DimensionH("d1", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        DimensionH("", Str(Val(Format(d1, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        xR1 = Xlocation
        xR2 = Xlocation + DrawScale * c1
        DimensionH("", "c1", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        DimensionH("", Str(Val(Format(c1, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        ' The c2 span starts after c1 + ts2 + bColumn + ts2, chained from the left edge rather
        ' than from xColumn.
        xR1 = Xlocation + DrawScale * (c1 + ts2 + bColumn + ts2)
        xR2 = Xlocation + DrawScale * (c1 + ts2 + bColumn + ts2 + c2)
        DimensionH("c2", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        DimensionH("", Str(Val(Format(c2, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        ' The b dimension is drawn at the column's centre height.
        yR1 = Ylocation + DrawScale * (dPlate - yColumn)
        ' Each checked item below overwrites xR1 and xR2, so the last checked one in this order
        ' wins. If none is checked, b reuses the c2 span.
        If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
            xR1 = Xlocation + DrawScale * (xColumn + sPColumn / 2)
            xR2 = Xlocation + DrawScale * (xColumn + bColumn / 2)
        End If
        If ColumnTypeIPEToolStripMenuItemEn.Checked = True Then
            xR1 = Xlocation + DrawScale * (xColumn + sPColumn / 2)
            xR2 = Xlocation + DrawScale * (xColumn + bColumn / 2)
        End If
        If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
            xR1 = Xlocation + DrawScale * (xColumn - (a11 - sPColumn) / 2)
            xR2 = Xlocation + DrawScale * (xColumn + (a11 - sPColumn) / 2)
        End If
        If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
            xR1 = Xlocation + DrawScale * (xColumn + sPColumn / 2)
            xR2 = Xlocation + DrawScale * (xColumn + a11 - sPColumn / 2)
        End If
        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
            xR1 = Xlocation + DrawScale * (xColumn + tWboxIm / 2)
            xR2 = Xlocation + DrawScale * (xColumn + bColumn / 2)
        End If
        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
            xR1 = Xlocation + DrawScale * (xColumn + tWboxIm / 2)
            xR2 = Xlocation + DrawScale * (xColumn + bColumn / 2 - tWboxIColumn)
            ' When tWboxIm is zero, b starts at the inner face of the left wall instead of the
            ' column centre.
            If tWboxIm = 0 Then xR1 = Xlocation + DrawScale * (xColumn - bColumn / 2 + tWboxIColumn)
        End If
        DimensionH("b", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        DimensionH("", Str(Format(b, "#")), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        xR1 = Xlocation - InCrement
        yR1 = Ylocation
        yR2 = Ylocation + DrawScale * dPlate
        ' The overall height H sits one InCrement left of the plate.
        DimensionV("H=", Str(dPlate), "mm", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)

        'ColumnH 
        xR1 = Xlocation
        ' The hC span is centred on the column height dPlate - yColumn. With dPlate 500, yColumn
        ' 250 and hColumn 300, it runs from 100 to 400 mm below the top.
        yR1 = Ylocation + DrawScale * (dPlate - yColumn - hColumn / 2)
        yR2 = Ylocation + DrawScale * (dPlate - yColumn + hColumn / 2)
        DimensionV("hC", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)
        DimensionV("", Str(hColumn), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)

        'Anchor bolt: A1,a1,a2
        xR1 = Xlocation + DrawScale * bPlate + 2 * InCrement
        yR1 = Ylocation
        yR2 = Ylocation + DrawScale * a2
        DimensionV("", Str(a2), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)
        DimensionV("a2", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)

        ' a1 follows the chain a2, tf1, a, tf1 down from the top edge. With a2 50, tf1 10 and a
        ' 300, a1 starts at 370 mm.
        yR1 = Ylocation + DrawScale * (a2 + tf1 + a + tf1)
        yR2 = Ylocation + DrawScale * (a2 + tf1 + a + tf1 + a1)

        DimensionV("", Str(a1), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)
        DimensionV("a1", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)

        xR1 = Xlocation + DrawScale * bPlate + 2 * InCrement
        ' The a span lies between the two tf1 widths.
        yR1 = Ylocation + DrawScale * (a2 + tf1)
        yR2 = Ylocation + DrawScale * (a2 + tf1 + a)
        DimensionV("", Str(Format(a, "#")), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)
        DimensionV("a", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)
        DimFont.Dispose()

    End Sub
End Class
