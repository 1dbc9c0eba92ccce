Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parameters have no declared type, so they are late-bound Objects passed on unchanged.
    ''' The geometry for each section type is left to DrawColumnStiffenerV.
    ''' </summary>
    Sub DrawColumnStiffener23Vertical(ev, Brush1, Pen1, Xc, Yc, DrawScale, FontScale, Weld, Dimension, bLeft, _
    b1Left, h1Left, bRight, b1Right, h1Right, t, TopBottom)
        ' Only the exact values "Top" and "Bottom" draw anything. Any other value skips both
        ' blocks, so the call draws nothing. Both blocks make the same calls, so the position
        ' alone does not change the drawing here.
        If TopBottom = "Top" Then

            'Draw Column Stiffener IPB in IPB column flange 1 and 2
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                ' Each menu check is a separate If, not ElseIf. If several column types are
                ' checked, every matching stiffener is drawn at the same Xc, Yc origin, and
                ' nothing is drawn when none is checked. The order of these checks is the paint
                ' order.
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                h1Right, t, "IPB", Dimension)
            End If

            'Draw Column Stiffener 2IPE in IPB column flange 1 and 2 
            If ColumnType2IPEToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                            h1Right, t, "2IPE", Dimension)
            End If

            'Draw Column Stiffener 3IPE in IPB column flange 1 and 2 
            If ColumnType3IPEToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                            h1Right, t, "3IPE", Dimension)
            End If

            'Draw Column Stiffener Plate Girder Box
            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
                ' The string tag picks the section geometry, so it must match the names
                ' DrawColumnStiffenerV tests for.
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                h1Right, t, "Box", Dimension)
            End If

            'Draw Column Stiffener Plate Girder I
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                h1Right, t, "I", Dimension)
            End If

            'Draw Column Stiffener Plate Girder PlusI
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                h1Right, t, "PlusI", Dimension)
            End If

        End If

        ' This block repeats the Top block call for call. A change to one section type must be
        ' made in both blocks to keep the top and bottom stiffeners the same.
        If TopBottom = "Bottom" Then

            'Draw Column Stiffener IPB in IPB column flange 1 and 2
            If ColumnTypeIPBToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                h1Right, t, "IPB", Dimension)
            End If

            'Draw Column Stiffener 2IPE in IPB column flange 1 and 2 
            If ColumnType2IPEToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                h1Right, t, "2IPE", Dimension)
            End If

            'Draw Column Stiffener 3IPE in IPB column flange 1 and 2 
            If ColumnType3IPEToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                h1Right, t, "3IPE", Dimension)
            End If


            'Draw Column Stiffener Plate Girder Box
            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                    h1Right, t, "Box", Dimension)
            End If

            'Draw Column Stiffener Plate Girder I
            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                    h1Right, t, "I", Dimension)
            End If

            'Draw Column Stiffener Plate Girder PlusI
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
                DrawColumnStiffenerV(ev, Pen1, Brush1, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, bRight, b1Right, _
                                    h1Right, t, "PlusI", Dimension)
            End If
        End If

    End Sub

End Class
