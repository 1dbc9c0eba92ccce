' Draws the dimension annotations for a base plate's plan view with its secondary stiffeners onto
' the paint target passed as ev. CalDimension03 works out each dimension line's end points from
' the plate and column values held as class members, scales them by DrawScale and offsets them
' from the plate corner Xlocation, Ylocation, then passes them to DimensionH or DimensionV. Most
' dimensions take two calls on the same line, one placing the name at Top or Right and one placing
' the number at Bottom or Left. The checked stiffener toolbar buttons and column type menu items
' decide where several of the lines go.
Partial Public Class BasePlate
    Inherits Form

    ''' <summary>
    ''' Model lengths are multiplied by DrawScale and added to Xlocation or Ylocation, so the plate
    ''' runs from Ylocation at its top edge to Ylocation + DrawScale * dPlate at its bottom edge.
    ''' InCrement is added unscaled, so the gap between a dimension row and the plate stays the same
    ''' at any scale.
    ''' </summary>
    Sub CalDimension03(ByVal ev As Object, ByVal Xlocation As Object, ByVal Ylocation As Object, _
                       ByVal DrawScale As Object, ByVal FontScale As Object)

        Dim DimFont As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        Dim Str1 As String
        '********************PLATE DIMENSION SETION ***********************************************

        'Width of Base Plate
        Dim xDimL As Single, xDimR As Single, yDimU As Single
        ' The overall width spans the whole plate, one InCrement above its top edge, and shows the
        ' unrounded bPlate with the "B=" prefix and "mm" suffix.
        xDimL = Xlocation
        xDimR = Xlocation + (DrawScale * bPlate)
        yDimU = Ylocation - InCrement
        DimensionH("B=", Str(bPlate), "mm", "Top", "Center", FontScale, ev, InCrement, _
                   DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)

        ' The column width is centred on xColumn, so its ends are xColumn -/+ bColumn/2. It is
        ' drawn on the plate's top edge, with the name above the line and the number below it.
        xDimL = Xlocation + (DrawScale * (xColumn - bColumn / 2))
        xDimR = Xlocation + (DrawScale * (xColumn + bColumn / 2))
        yDimU = Ylocation
        DimensionH("bC", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, _
                    xDimL, yDimU, xDimR, yDimU, FormatH)
        ' Format with "#" rounds to a whole number, Val turns it back into a number and Str adds a
        ' leading space, so 300.4 is shown as " 300".
        DimensionH("", Str(Val(Format(bColumn, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, _
                   DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)

        '-------------------------------------------------------------------
        'distance between edge of base 'xColumn-d1' 
        xDimL = Xlocation + (DrawScale * (xColumn - d1 - ts2 / 2)) 'xDim
        ' The left d1 ends at the face offset ts2/2 left of xColumn and reaches d1 further left.
        ' With xColumn = 200, ts2 = 10 and d1 = 80, it runs from 115 to 195 model units from the
        ' plate's left edge.
        xDimR = Xlocation + (DrawScale * (xColumn - ts2 / 2)) 'xDim
        ' This row sits two InCrements below the plate's bottom edge. The c1 and c2 dimensions
        ' below reuse this yDimU, so they share the row with both d1 lines.
        yDimU = Ylocation + (DrawScale * dPlate) + (2 * InCrement)
        DimensionH("d1", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, _
                    xDimL, yDimU, xDimR, yDimU, FormatH)
        '------------------------------------------------------------------

        Str1 = Str(Val(Format(d1, "#")))
        DimensionH("", Str1, "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, _
                    xDimL, yDimU, xDimR, yDimU, FormatH)

        ' The right d1 mirrors the left one, starting ts2/2 right of xColumn and running d1 to the
        ' right.
        xDimL = Xlocation + (DrawScale * (xColumn + ts2 / 2)) 'xDim
        xDimR = Xlocation + (DrawScale * (xColumn + ts2 / 2 + d1)) 'xDim
        DimensionH("d1", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, _
                    xDimL, yDimU, xDimR, yDimU, FormatH)
        Str1 = Str(Val(Format(d1, "#")))
        DimensionH("", Str1, "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, _
                    xDimL, yDimU, xDimR, yDimU, FormatH)

        Dim yDimD As Single
        ' When the left and right stiffeners are on, c1 starts 2 * ts2 in from the plate edge. c2
        ' starts after c1, bColumn and four ts2 widths.
        If LeftAndRigthStiffnerToolStripButtonEn.Checked = True Then
            xDimL = Xlocation + (DrawScale * 2 * ts2) 'xDim
            xDimR = Xlocation + (DrawScale * (c1 + 2 * ts2)) 'xDim
            DimensionH("", "c1", "", "Top", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)

            DimensionH("", Str(Val(Format(c1, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)
            xDimL = Xlocation + (DrawScale * (c1 + bColumn + 4 * ts2))
            xDimR = Xlocation + (DrawScale * (c1 + bColumn + 4 * ts2 + c2)) 'xDim
            DimensionH("c2", "", "", "Top", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)

            DimensionH("", Str(Val(Format(c2, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)
        Else
            ' Without left and right stiffeners, c1 starts at the plate's left edge. c2 starts
            ' after c1, bColumn and two ts2 widths.
            xDimL = Xlocation 'xDim
            xDimR = Xlocation + (DrawScale * c1) 'xDim
            DimensionH("", "c1", "", "Top", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)
            DimensionH("", Str(Val(Format(c1, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)
            xDimL = Xlocation + (DrawScale * (c1 + ts2 + bColumn + ts2))
            xDimR = Xlocation + (DrawScale * (c1 + ts2 + bColumn + ts2 + c2)) 'xDim
            DimensionH("c2", "", "", "Top", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)
            DimensionH("", Str(Val(Format(c2, "#"))), "", "Bottom", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimR, yDimU, FormatH)
        End If

        '*************************************************************
        If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
            ' Each column type block below sets the row and the ends for the b dimension. When
            ' more than one item is checked, the last matching block wins. When none is checked, b
            ' is drawn over the c2 line set above.
            yDimU = Ylocation + (DrawScale * (dPlate - yColumn)) + (2 * InCrement)
            ' For this type, b runs from sPColumn/2 right of xColumn out to the column's outer
            ' edge at bColumn/2. It sits two InCrements below the column centre line, which lies
            ' yColumn up from the plate's bottom edge.
            xDimL = Xlocation + (DrawScale * (xColumn + sPColumn / 2))
            xDimR = Xlocation + (DrawScale * (xColumn + bColumn / 2))
        End If

        If ColumnTypeIPEToolStripMenuItemEn.Checked = True Then
            'IPE
            yDimU = Ylocation + (DrawScale * (dPlate - yColumn)) + (2 * InCrement)
            xDimL = Xlocation + (DrawScale * (xColumn + sPColumn / 2))
            xDimR = Xlocation + (DrawScale * (xColumn + bColumn / 2))
        End If

        If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
            'IPE
            yDimU = Ylocation + (DrawScale * (dPlate - yColumn)) - InCrement
            ' For two sections, b is symmetric about xColumn with a span of a11 - sPColumn, one
            ' InCrement above the column centre line.
            xDimL = Xlocation + (DrawScale * (xColumn - (a11 - sPColumn) / 2))
            xDimR = Xlocation + (DrawScale * (xColumn + (a11 - sPColumn) / 2))
        End If

        If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
            'IPE
            yDimU = Ylocation + (DrawScale * (dPlate - yColumn))
            xDimL = Xlocation + (DrawScale * (xColumn + sPColumn / 2))
            ' For three sections, b starts sPColumn/2 right of xColumn and ends a11 - sPColumn/2
            ' right of it, on the centre line itself.
            xDimR = Xlocation + (DrawScale * (xColumn + a11 - sPColumn / 2))
        End If

        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
            'Plate
            yDimU = Ylocation + (DrawScale * (dPlate - yColumn))
            xDimL = Xlocation + (DrawScale * (xColumn + tWboxIm / 2))

            xDimR = Xlocation + (DrawScale * (xColumn + bColumn / 2))
        End If


        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
            'Plate
            yDimU = Ylocation + (DrawScale * (dPlate - yColumn))
            xDimL = Xlocation + (DrawScale * (xColumn + tWboxIm / 2))

            ' For the box, the right end is pulled in by tWboxIColumn from the outer edge. When
            ' tWboxIm is zero the left end moves to the matching inner face, so b becomes the
            ' clear span. With xColumn = 250, bColumn = 400 and tWboxIColumn = 20, that span runs
            ' from 70 to 430.
            xDimR = Xlocation + (DrawScale * (xColumn + bColumn / 2 - tWboxIColumn))
            If tWboxIm = 0 Then
                xDimL = Xlocation + (DrawScale * (xColumn - bColumn / 2 + tWboxIColumn))
            End If
        End If

        DimensionH("b", "", "", "Top", "Center", FontScale, ev, InCrement, DrawScale, _
                   xDimL, yDimU, xDimR, yDimU, FormatH)
        DimensionH("", Str(Format(b, "#")), "", "Bottom", "Center", FontScale, ev, InCrement, DrawScale, _
                   xDimL, yDimU, xDimR, yDimU, FormatH)

        ' The overall height stands one InCrement left of the plate and spans dPlate from top to
        ' bottom edge.
        xDimL = Xlocation - InCrement
        yDimU = Ylocation
        yDimD = Ylocation + (DrawScale * dPlate)
        DimensionV("H=", Str(dPlate), "mm", "Left", "Center", FontScale, ev, InCrement, DrawScale, _
                   xDimL, yDimU, xDimL, yDimD, FormatV)
        xDimL = Xlocation
        ' hC is centred on the column centre line at dPlate - yColumn from the top, drawn on the
        ' plate's left edge.
        yDimU = Ylocation + (DrawScale * (dPlate - yColumn - hColumn / 2))
        yDimD = Ylocation + (DrawScale * (dPlate - yColumn + hColumn / 2))
        DimensionV("hC", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, _
                   xDimL, yDimU, xDimL, yDimD, FormatV)
        DimensionV("", Str(hColumn), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, _
                   xDimL, yDimU, xDimL, yDimD, FormatV)

        ' The stiffener chain stands two InCrements right of the plate's right edge.
        xDimL = Xlocation + (DrawScale * bPlate) + (2 * InCrement)
        If TopAndBottomStiffnerToolStripButtonEn.Checked = True Then

            ' With top and bottom stiffeners, the chain starts 2 * tp1s3b below the top edge.
            ' Otherwise it starts at the edge itself.
            yDimU = Ylocation + (DrawScale * (2 * tp1s3b))
            yDimD = Ylocation + (DrawScale * (2 * tp1s3b + a2))

            ' The chain reads a2, a3, a3 and a1 in order. The tf1, tp2s3 and tf1 gaps between them
            ' are skipped but still added to each start point. With tp1s3b = 10, a2 = 50, tf1 = 15
            ' and a3 = 40, the first a3 spans 85 to 125.
            DimensionV("", Str(a2), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, _
                       xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("a2", "", "", "Right", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)

            yDimU = Ylocation + (DrawScale * (2 * tp1s3b + a2 + tf1))
            yDimD = Ylocation + (DrawScale * (2 * tp1s3b + a2 + tf1 + a3))

            ' a3 is rounded to a whole number with "#", while a2 and a1 are shown unrounded.
            DimensionV("", Str(Format(a3, "#")), "", "Left", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("a3", "", "", "Right", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)

            yDimU = Ylocation + (DrawScale * (2 * tp1s3b + a2 + tf1 + a3 + tp2s3))
            yDimD = Ylocation + (DrawScale * (2 * tp1s3b + a2 + tf1 + a3 + tp2s3 + a3))

            DimensionV("", Str(Format(a3, "#")), "", "Left", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("a3", "", "", "Right", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)

            yDimU = Ylocation + (DrawScale * (2 * tp1s3b + a2 + tf1 + a3 + tp2s3 + a3 + tf1))
            yDimD = Ylocation + (DrawScale * (2 * tp1s3b + a2 + tf1 + a3 + tp2s3 + a3 + tf1 + a1))

            DimensionV("", Str(a1), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, _
                       xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("a1", "", "", "Right", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)
        Else
            yDimU = Ylocation
            yDimD = Ylocation + (DrawScale * a2)
            DimensionV("", Str(a2), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, _
                       xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("a2", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, _
                       xDimL, yDimU, xDimL, yDimD, FormatV)

            yDimU = Ylocation + (DrawScale * (a2 + tf1))
            yDimD = Ylocation + (DrawScale * (a2 + tf1 + a3))

            DimensionV("", Str(Format(a3, "#")), "", "Left", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("a3", "", "", "Right", "Center", FontScale, ev, InCrement, _
                     DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)

            yDimU = Ylocation + (DrawScale * (a2 + tf1 + a3 + tp2s3))
            yDimD = Ylocation + (DrawScale * (a2 + tf1 + a3 + tp2s3 + a3))

            DimensionV("", Str(Format(a3, "#")), "", "Left", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("a3", "", "", "Right", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)

            yDimU = Ylocation + (DrawScale * (a2 + tf1 + a3 + tp2s3 + a3 + tf1))
            yDimD = Ylocation + (DrawScale * (a2 + tf1 + a3 + tp2s3 + a3 + tf1 + a1))

            DimensionV("", Str(a1), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, _
                       xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("a1", "", "", "Right", "Center", FontScale, ev, InCrement, DrawScale, _
                       xDimL, yDimU, xDimL, yDimD, FormatV)
        End If


        If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
            ' Each column type block sets the x position of the a dimension, and a later matching
            ' block overrides an earlier one. If none is checked, a is drawn on the chain position
            ' set before the stiffener branch.
            xDimL = Xlocation + (DrawScale * xColumn) + (2 * InCrement)

        End If

        If ColumnTypeIPEToolStripMenuItemEn.Checked = True Then
            xDimL = Xlocation + (DrawScale * xColumn) + (2 * InCrement)

        End If

        If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
            xDimL = Xlocation + (DrawScale * xColumn) + (1.5 * InCrement)

        End If

        If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
            xDimL = Xlocation + (DrawScale * xColumn)
        End If

        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
            xDimL = Xlocation + (DrawScale * xColumn)
        End If

        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
            xDimL = Xlocation + (DrawScale * xColumn)
        End If


        If TopAndBottomStiffnerToolStripButtonEn.Checked = True Then
            ' a starts where the first a3 starts, after a2 and tf1 plus 2 * tp1s3b when top and
            ' bottom stiffeners are on, and spans a.
            yDimU = Ylocation + (DrawScale * (2 * tp1s3b + a2 + tf1))
            yDimD = Ylocation + (DrawScale * (2 * tp1s3b + a2 + tf1 + a))
            DimensionV("a", "", "", "Right", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("", Str(Format(a, "#")), "", "Left", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)
        Else
            ' Without top and bottom stiffeners, the same start point drops the 2 * tp1s3b offset
            ' and begins at a2 + tf1.
            yDimU = Ylocation + (DrawScale * (a2 + tf1))
            yDimD = Ylocation + (DrawScale * (a2 + tf1 + a))
            DimensionV("a", "", "", "Right", "Center", FontScale, ev, InCrement, _
                        DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)
            DimensionV("", Str(Format(a, "#")), "", "Left", "Center", FontScale, ev, InCrement, _
                       DrawScale, xDimL, yDimU, xDimL, yDimD, FormatV)
        End If

        DimFont.Dispose()

    End Sub

End Class
