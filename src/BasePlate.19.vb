Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    '===================================================
    Public Sub CalDimension01(ByVal ev As Object _
                              , ByVal Xlocation As Object _
                              , ByVal Ylocation As Object _
                              , ByVal DrawScale As Object _
                              , ByVal FontScale As Object)
        Dim fnt As New Font("Microsoft Sans Seri" _
                            , CType(FontScale, Single), FontStyle.Bold)

        Dim a1 As Single
        Dim a2 As Single
        Dim b1 As Single
        Dim b2 As Single

        a1 = Xlocation
        a2 = Xlocation + DrawScale * bPlate
        b1 = Ylocation - InCrement
        DimensionH("B=", Str(bPlate), "mm", "Top", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)

        ' The column is centred at xColumn from the plate's left edge. For example, xColumn=200
        ' and bColumn=150 span 125 to 275.
        a1 = Xlocation + DrawScale * (xColumn - bColumn / 2)
        a2 = Xlocation + DrawScale * (xColumn + bColumn / 2)
        b1 = Ylocation

        ' The same span is drawn twice: name above the line, value below.
        DimensionH("bC", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)
        DimensionH("", Str(bColumn), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)

        a1 = Xlocation
        a2 = Xlocation + DrawScale * n1
        b1 = Ylocation + DrawScale * dPlate + 2 * InCrement

        DimensionH("", "n1", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)
        ' Format with "0" rounds to a whole number, so 37.6 shows as 38, while B and H keep full
        ' precision.
        DimensionH("", Str(Format(n1, "0")), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)

        ' n1, b and n2 chain end to end, each starting where the last ended, so their order
        ' matters.
        a1 = a2
        a2 = a2 + DrawScale * b

        ' Only the label text depends on the menu item. The span drawn is whatever b already
        ' holds, so b must be set to match before this runs.
        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
            DimensionH("0.95bC", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)
        Else
            DimensionH("0.80bC", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)
        End If
        DimensionH("", Str(Format(b, "#")), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)

        a1 = a2
        a2 = a2 + DrawScale * n2
        DimensionH("n2", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)
        DimensionH("", Str(Format(n2, "0")), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a2, b1, FormatH)

        a1 = Xlocation - InCrement
        b1 = Ylocation
        b2 = Ylocation + DrawScale * dPlate

        DimensionV("H=", Str(dPlate), "mm", "Left", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a1, b2, FormatV)

        a1 = Xlocation
        ' yColumn is measured up from the plate's bottom edge, so it is flipped against the
        ' downward screen Y. For example, dPlate=400, yColumn=200 and hColumn=300 span 50 to 350
        ' from the top.
        b1 = Ylocation + DrawScale * (dPlate - yColumn - hColumn / 2)
        b2 = Ylocation + DrawScale * (dPlate - yColumn + hColumn / 2)
        DimensionV("hC", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a1, b2, FormatV)
        DimensionV("", Str(hColumn), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a1, b2, FormatV)

        ' The m2, d and m1 chain runs downward from the top edge.
        a1 = Xlocation + DrawScale * bPlate + 2 * InCrement
        b1 = Ylocation
        b2 = Ylocation + DrawScale * m2
        DimensionV("", Str(Format(m2, "0")), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a1, b2, FormatV)
        DimensionV("m2", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a1, b2, FormatV)

        b1 = b2
        b2 = Ylocation + DrawScale * (m2 + d)
        DimensionV("", Str(Format(d, "#")), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a1, b2, FormatV)
        ' This label stays 0.95hC whatever the menu state, unlike the horizontal chain.
        DimensionV("0.95hC", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a1, b2, FormatV)

        b1 = b2
        b2 = Ylocation + DrawScale * (m2 + d + m1)
        DimensionV("", Str(Format(m1, "0")), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a1, b2, FormatV)
        DimensionV("m1", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, a1, b1, a1, b2, FormatV)

        fnt.Dispose()
    End Sub
    '====================================================
End Class
