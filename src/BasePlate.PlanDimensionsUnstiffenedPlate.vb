' Draws the plan-view dimension annotations of a base plate through the event argument ev. Each
' millimetre value becomes a screen position as Xlocation or Ylocation plus DrawScale times the
' value. Horizontal chains sit above and below the plate, and vertical chains sit left and right,
' offset by InCrement or 2*InCrement so they clear the outline. Symbolic labels and numbers are
' drawn on opposite sides of the same line by two DimensionH or DimensionV calls.
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    '===================================================
    Public Sub CalDimension01(ByVal ev As Object _
                              , ByVal Xlocation As Object _
                              , ByVal Ylocation As Object _
                              , ByVal DrawScale As Object _
                              , ByVal FontScale As Object)
        Dim DimFont As New Font("Microsoft Sans Seri" _
                            , CType(FontScale, Single), FontStyle.Bold)

        Dim xR1 As Single
        Dim xR2 As Single
        Dim yR1 As Single
        Dim yR2 As Single

        xR1 = Xlocation
        xR2 = Xlocation + DrawScale * bPlate
        yR1 = Ylocation - InCrement
        ' Str puts a leading space before a non-negative number, so Str(400) gives " 400".
        DimensionH("B=", Str(bPlate), "mm", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)

        ' xColumn is the column centre measured from the plate's left edge: at DrawScale 0.5,
        ' xColumn 200 and bColumn 300 span Xlocation+25 to Xlocation+175.
        xR1 = Xlocation + DrawScale * (xColumn - bColumn / 2)
        xR2 = Xlocation + DrawScale * (xColumn + bColumn / 2)
        yR1 = Ylocation

        DimensionH("bC", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        DimensionH("", Str(bColumn), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)

        xR1 = Xlocation
        xR2 = Xlocation + DrawScale * n1
        ' The n1, b, n2 chain sits 2*InCrement below the plate's bottom edge, because screen y
        ' grows downward.
        yR1 = Ylocation + DrawScale * dPlate + 2 * InCrement

        DimensionH("", "n1", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        ' Format with "0" rounds to a whole number, so 37.6 shows as 38, while B and H keep full
        ' precision.
        DimensionH("", Str(Format(n1, "0")), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)

        ' Each segment starts where the previous one ended: n1 100 and b 200 at DrawScale 0.5
        ' cover 0–50 and 50–150 past Xlocation.
        xR1 = xR2
        xR2 = xR2 + DrawScale * b

        ' Only the label depends on the column-type menu item, 0.95bC when it is checked and
        ' 0.80bC otherwise; the number drawn is b either way.
        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
            DimensionH("0.95bC", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        Else
            DimensionH("0.80bC", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        End If
        DimensionH("", Str(Format(b, "#")), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)

        xR1 = xR2
        xR2 = xR2 + DrawScale * n2
        DimensionH("n2", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)
        DimensionH("", Str(Format(n2, "0")), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR2, yR1, FormatH)

        ' The overall height H goes InCrement to the left of the plate.
        xR1 = Xlocation - InCrement
        yR1 = Ylocation
        yR2 = Ylocation + DrawScale * dPlate

        DimensionV("H=", Str(dPlate), "mm", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)

        xR1 = Xlocation
        ' yColumn is measured up from the bottom edge, hence dPlate - yColumn.
        yR1 = Ylocation + DrawScale * (dPlate - yColumn - hColumn / 2)
        yR2 = Ylocation + DrawScale * (dPlate - yColumn + hColumn / 2)
        DimensionV("hC", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)
        DimensionV("", Str(hColumn), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)

        ' The m2, d, m1 chain runs downward from the top edge, 2*InCrement right of the plate.
        xR1 = Xlocation + DrawScale * bPlate + 2 * InCrement
        yR1 = Ylocation
        yR2 = Ylocation + DrawScale * m2
        DimensionV("", Str(Format(m2, "0")), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)
        DimensionV("m2", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)

        ' d starts at the end of m2, and m1 at the end of d.
        yR1 = yR2
        yR2 = Ylocation + DrawScale * (m2 + d)
        DimensionV("", Str(Format(d, "#")), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)
        DimensionV("0.95hC", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)

        yR1 = yR2
        yR2 = Ylocation + DrawScale * (m2 + d + m1)
        DimensionV("", Str(Format(m1, "0")), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)
        DimensionV("m1", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, xR1, yR1, xR1, yR2, FormatV)

        DimFont.Dispose()
    End Sub
    '====================================================
End Class
