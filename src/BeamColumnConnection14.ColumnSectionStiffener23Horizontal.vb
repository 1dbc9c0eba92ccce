Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''''''''''''''''''''''''Column Section Drawing''''''''''''''''''''''''''''''''''
    Public Sub DrawColumnSection23Horizontal(ByVal ev As Object, ByVal Brush1 As Object, ByVal Brush2 As Object, ByVal Brush3 As Object, _
                                 ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, _
                                 ByVal DrawScale As Object, ByVal FontScale As Object, ByVal Weld As Object, _
                                 ByVal Dimension As Object, ByVal wPlate As Object)


        ' Single IPB: the profile, web plate and flange plate are all centred on (Xc, Yc), the
        ' plates are filled with Brush2 like the profile, and wPlate is passed through unchanged.
        If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
            DrawIPBIPE23H(ev, Brush2, Pen, Xc, Yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawWPlateH(ev, Pen, Brush2, Xc, Yc, tWPlateColumn, hWPlateColumn, sPColumn, DrawScale, wPlate, Weld)
            DrawFPlateH(ev, Pen, Brush2, Xc, Yc, bFPlateColumn, tFPlateColumn, hPColumn, DrawScale, Weld)
        End If

        ' Two IPE: each profile is moved by half of DrawScale*a11 above and below the centre, so
        ' their centres end up DrawScale*a11 apart; for example, a11 = 200 and DrawScale = 0.5
        ' give Yc - 50 and Yc + 50. The top and bottom web plates are tagged "twPlate" and
        ' "bwPlate", and the flange plate stays on the centre line.
        If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
            DrawIPBIPE23H(ev, Brush2, Pen, Xc, Yc - ((DrawScale * a11) / 2), bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawWPlateH(ev, Pen, Brush1, Xc, Yc - ((DrawScale * a11) / 2), tWPlateColumn, hWPlateColumn, sPColumn, DrawScale, "twPlate", Weld)
            DrawIPBIPE23H(ev, Brush2, Pen, Xc, Yc + ((DrawScale * a11) / 2), bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawWPlateH(ev, Pen, Brush1, Xc, Yc + ((DrawScale * a11) / 2), tWPlateColumn, hWPlateColumn, sPColumn, DrawScale, "bwPlate", Weld)
            DrawFPlateH(ev, Pen, Brush1, Xc, Yc, bFPlateColumn, tFPlateColumn, hPColumn, DrawScale, Weld)
        End If

        ' Three IPE: the outer profiles sit a full DrawScale*a11 from the middle one, and only the
        ' outer two get web plates.
        If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
            DrawIPBIPE23H(ev, Brush2, Pen, Xc, Yc - (DrawScale * a11), bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawWPlateH(ev, Pen, Brush1, Xc, Yc - (DrawScale * a11), tWPlateColumn, hWPlateColumn, sPColumn, DrawScale, "twPlate", Weld)
            DrawIPBIPE23H(ev, Brush2, Pen, Xc, Yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawIPBIPE23H(ev, Brush2, Pen, Xc, Yc + (DrawScale * a11), bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawWPlateH(ev, Pen, Brush1, Xc, Yc + (DrawScale * a11), tWPlateColumn, hWPlateColumn, sPColumn, DrawScale, "bwPlate", Weld)
            DrawFPlateH(ev, Pen, Brush1, Xc, Yc, bFPlateColumn, tFPlateColumn, hPColumn, DrawScale, Weld)
        End If

        ' Built-up sections share the same plate fields; the two web thicknesses are passed
        ' separately.
        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
            DrawBox23H(ev, Pen, Brush2, Xc, Yc, tFboxIColumn, bFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn, DrawScale, Weld)
        End If

        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
            DrawI23H(ev, Pen, Brush2, Xc, Yc, tFboxIColumn, bFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn, DrawScale, Weld)
        End If


        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
            DrawPlusI23(ev, Pen, Brush2, Xc, Yc, tFboxIColumn, bFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn, DrawScale, Weld)
        End If

    End Sub

    ''' <summary>
    ''' The left and right stiffener sizes are forwarded unchanged to DrawColumnStiffenerH, and only
    ''' the type code differs between branches, so the shape drawn for each column type is decided
    ''' in that routine. Unlike the section drawing, no a11 offset is applied here, so the
    ''' stiffeners are always drawn at (Xc, Yc).
    ''' </summary>
    Public Sub DrawColumnStiffener23Horizontal(ByVal ev As Object, ByVal Brush3 As Object, _
                                     ByVal Pen As Object, ByVal Xc As Object, ByVal Yc As Object, _
                                     ByVal DrawScale As Object, ByVal FontScale As Object, _
                                     ByVal Weld As Object, _
                                     ByVal Dimension As Object, _
                                     ByVal bLeft As Object, ByVal b1Left As Object, ByVal h1Left As Object, ByVal tLeft As Object, _
                                     ByVal bRight As Object, ByVal b1Right As Object, ByVal h1Right As Object, ByVal tRight As Object)


            If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
                DrawColumnStiffenerH(ev, Pen, Brush3, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, tLeft, bRight, b1Right, h1Right, tRight, "IPB", Dimension)
            End If

            If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
                DrawColumnStiffenerH(ev, Pen, Brush3, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, tLeft, bRight, b1Right, h1Right, tRight, "2IPE", Dimension)
            End If

            If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
                DrawColumnStiffenerH(ev, Pen, Brush3, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, tLeft, bRight, b1Right, h1Right, tRight, "3IPE", Dimension)
            End If




            If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
                DrawColumnStiffenerH(ev, Pen, Brush3, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, tLeft, bRight, b1Right, h1Right, tRight, "BOX", Dimension)
            End If

            If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
                DrawColumnStiffenerH(ev, Pen, Brush3, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, tLeft, bRight, b1Right, h1Right, tRight, "I", Dimension)
            End If


            ' The plus-I type is sent as "PlusI", which DrawColumnStiffenerH must recognise.
            If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
                DrawColumnStiffenerH(ev, Pen, Brush3, DrawScale, Xc, Yc, bLeft, b1Left, h1Left, tLeft, bRight, b1Right, h1Right, tRight, "PlusI", Dimension)
            End If


    End Sub
End Class
