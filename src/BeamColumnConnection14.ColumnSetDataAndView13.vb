' Derives the column's outer dimensions, stiffener height and label from whichever column-type
' menu item is checked, then renders two drawing panels, Draw13 and Draw12. Each panel follows the
' same sequence. A PreParation routine computes a uniform scale and creates a fresh scaled
' Graphics. A SteelConnection_Draw routine then centres the origin, draws the chess-line
' background and the connection view, and adds an axis glyph chosen by the rotation control.
' PreParation must run before SteelConnection_Draw because it sets DrawScale and DrawGrp, and
' SetData must run before drawing because the view reads hColumn.
Imports System.Math
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

#Region "Set PBData"

    ''' <summary>
    ''' Each If is tested on its own, so if several items are checked the last matching block wins,
    ''' and if none is checked the column fields keep their previous values. Str puts a leading
    ''' space before a positive number, so a size of 200 gives "IPB 200".
    ''' </summary>
    Public Sub SetData()


        If ColumnTypeIPBToolStripMenuItemEn.Checked = True Then
            ColumnType = "IPB" & Str(hIPB)

            bColumn = bPColumn
            ' Overall height adds one plate thickness per side; with hPColumn 200 and
            ' tFPlateColumn 10 it is 220.
            hColumn = hPColumn + 2 * tFPlateColumn  ' Value.IPE

            ' Stiffener height is the profile depth minus two tPColumn thicknesses; with 200 and
            ' 10 it is 180.
            hsColumnStiffner = hPColumn - 2 * tPColumn

        End If

        If ColumnType2IPEToolStripMenuItemEn.Checked = True Then
            ColumnType = "2IPE" & Str(hIPE)

            ' Width grows by one a11 for each profile beyond the first: 2IPE adds a11 here and
            ' 3IPE adds 2 * a11.
            bColumn = bPColumn + a11
            hColumn = hPColumn + 2 * tFPlateColumn  ' Value.IPE

            hsColumnStiffner = hPColumn - 2 * tPColumn

        End If

        If ColumnType3IPEToolStripMenuItemEn.Checked = True Then
            ColumnType = "3IPE" & Str(hIPE)

            bColumn = bPColumn + 2 * a11
            hColumn = hPColumn + 2 * tFPlateColumn  ' Value.IPE

            hsColumnStiffner = hPColumn - 2 * tPColumn

        End If

        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked = True Then
            ' The label shows the total depth first; with hWboxIColumn 300, tFboxIColumn 15 and
            ' bFboxIColumn 200 it reads "Box 330* 200".
            ColumnType = "Box" & Str(hWboxIColumn + 2 * tFboxIColumn) & "*" & Str(bFboxIColumn)

            bColumn = bFboxIColumn
            hColumn = 2 * tFboxIColumn + hWboxIColumn

            hsColumnStiffner = hWboxIColumn

        End If

        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked = True Then
            ColumnType = "I" & Str(hWboxIColumn + 2 * tFboxIColumn) & "*" & Str(bFboxIColumn)

            bColumn = bFboxIColumn
            hColumn = 2 * tFboxIColumn + hWboxIColumn
            hsColumnStiffner = hWboxIColumn
        End If

        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked = True Then
            ' Both label values and both dimensions use the total depth, so this section is drawn
            ' square, for example 330 by 330.
            ColumnType = "DupleI" & Str(hWboxIColumn + 2 * tFboxIColumn) & "*" & Str(hWboxIColumn + 2 * tFboxIColumn)

            bColumn = (2 * tFboxIColumn + hWboxIColumn)
            hColumn = 2 * tFboxIColumn + hWboxIColumn
            hsColumnStiffner = hWboxIColumn
        End If


    End Sub

#End Region

#Region "DrawMesh Column1"

    Sub PreParation_Draw13(ByVal dX, ByVal dY)

        ' Scale is the zoomed panel size divided by the model extent. With Zoom13 1, width 400 and
        ' dX 800 this gives 0.5; with height 300 and dY 400 it gives 0.75. Min picks 0.5, so the
        ' model fits both ways without distortion.
        deltaX = (Zoom13 * Draw13.Width) / dX
        deltaY = (Zoom13 * Draw13.Height) / dY

        DrawScale13 = Min(deltaX, deltaY)

        ' The previous Graphics is disposed before it is replaced, so each call holds only one
        ' device context for the panel.
        If DrawGrp13 IsNot Nothing Then DrawGrp13.Dispose()
        DrawGrp13 = Draw13.CreateGraphics
        DrawGrp13.Clear(Color.Azure)
        ' After this transform, every coordinate passed to the draw calls is in model units, not
        ' pixels.
        DrawGrp13.ScaleTransform(DrawScale13, DrawScale13)

    End Sub

#End Region

#Region "View Column1- Page Section View  From Column"

    Sub SteelConnection_Draw13()

        'Column

        StartPointDrawX13 = Draw13.Width / DrawScale13 / 2
        ' Dividing by the scale converts the panel centre into model units, so it lands at the
        ' pixel centre after the transform; width 400 at scale 0.5 gives 400.
        StartPointDrawY13 = Draw13.Height / DrawScale13 / 2

        DrawChessLine(DrawGrp13, Draw13, Pen17, DrawScale13, StartPointDrawX13, StartPointDrawY13)

        SteelConnection_View13(DrawGrp13, Draw13, DrawScale13, 1, StartPointDrawX13, StartPointDrawY13)
        ' Only the values 0 and 180 produce an axis glyph; any other rotation value draws none.
        If Rotate13NumericUpDown180.Value = 0 Then LocalCoordinationAxis2(DrawGrp13, Draw13, Draw13.Width - 10, Draw13.Height - 10, 1, 3, 1)
        If Rotate13NumericUpDown180.Value = 180 Then LocalCoordinationAxis1(DrawGrp13, Draw13, 7, Draw13.Height - 10, 1, 3, 1)
    End Sub

    Sub SteelConnection_View13(ByVal Grp13 As Object, ByVal DrawPlatForm As Object, ByVal DrawScale As Object, ByVal FontScale As Object, ByVal StartPointDrawX13 As Object, ByVal StartPointDrawY13 As Object)
        Dim X1, Y1 As Single

        Dim StartPointX13 As Single = StartPointDrawX13
        Dim StartPointY13 As Single = StartPointDrawY13

        ' Called with the centred start point and scale before any beam start coordinates are read
        ' below.
        BeamSetData(StartPointX13, StartPointY13, DrawScale)

        If Rotate13NumericUpDown180.Value = 0 Then '0
            'Beam3

            If TopBeam3CheckBox.Checked = True Then
                X1 = Beam3StartPintX13 : Y1 = Beam3StartPintY13
                ' Beam 3's connection parts are split into two calls around the first column pass.
                ' The "No","Yes" call here is painted before the column, and the "Yes","No" call
                ' after it overpaints the column.
                DrawBeam3Vertical13(Grp13, Brush02, Brush02, Pen03, X1, Y1, DrawScale, 0, 0, "rwPlate")
                Connection000Beam3Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "No", "Yes")

            End If

            If ColumnCheckBox.Checked = True Then
                ' The column is painted in two passes, "A" here and "B" later, so the beam
                ' connections drawn in between sit between its layers.
                DrawColumn13Vertical(Grp13, Brush09, Brush12, Brush09, Pen03, StartPointX13, StartPointY13, DrawScale, 0, 0, "A")
            End If

            If TopBeam3CheckBox.Checked = True Then
                X1 = Beam3StartPintX13 : Y1 = Beam3StartPintY13
                Connection000Beam3Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "No")

            End If

            If RightBeam1CheckBox.Checked = True Then
                X1 = Beam1StartPintX13 : Y1 = Beam1StartPintY13

                Draw000Beam1Horizontal13(Grp13, Brush09, Brush09, Brush09, Pen03, X1, Y1, DrawScale, 0, 0)
                Connection000Beam1Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "Yes")


            End If

            If LeftBeam2CheckBox.Checked = True Then
                X1 = Beam2StartPintX13 : Y1 = Beam2StartPintY13

                Draw000Beam2Horizontal13(Grp13, Brush09, Brush09, Brush09, Pen03, X1, Y1, DrawScale, 0, 0)
                Connection000Beam2Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "Yes")

            End If

            If BottomBeam4CheckBox.Checked = True Then
                X1 = Beam4StartPintX13 : Y1 = Beam4StartPintY13

                Connection000Beam4Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "No")

            End If

            If ColumnCheckBox.Checked = True Then
                DrawColumn13Vertical(Grp13, Brush09, Brush12, Brush09, Pen03, StartPointX13, StartPointY13, DrawScale, 0, 0, "B")
            End If

            If BottomBeam4CheckBox.Checked = True Then
                X1 = Beam4StartPintX13 : Y1 = Beam4StartPintY13
                DrawBeam4Vertical13(Grp13, Brush02, Brush02, Pen03, X1, Y1, DrawScale, 0, 0, "rwPlate")
                Connection000Beam4Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "No", "Yes")
            End If

        End If


        ' The 180 view runs the layering in reverse: bottom beam 4 comes first and top beam 3
        ' comes last. It also passes "lwPlate" where the 0 view passes "rwPlate".
        If Rotate13NumericUpDown180.Value = 180 Then
            If BottomBeam4CheckBox.Checked = True Then
                X1 = Beam4StartPintX13 : Y1 = Beam4StartPintY13
                DrawBeam4Vertical13(Grp13, Brush02, Brush02, Pen03, X1, Y1, DrawScale, 0, 0, "lwPlate")
                Connection180Beam4Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "No", "Yes")
            End If

            If ColumnCheckBox.Checked = True Then
                DrawColumn13Vertical(Grp13, Brush09, Brush12, Brush09, Pen03, StartPointX13, StartPointY13, DrawScale, 0, 0, "A")
            End If

            If BottomBeam4CheckBox.Checked = True Then
                X1 = Beam4StartPintX13 : Y1 = Beam4StartPintY13
                Connection180Beam4Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "No")
            End If

            If RightBeam1CheckBox.Checked = True Then
                ' In this orientation beam 1 takes its X from Beam2StartPintX13 and its Y from
                ' Beam1StartPintY13, and beam 2 does the opposite below.
                X1 = Beam2StartPintX13 : Y1 = Beam1StartPintY13
                ' The Connection181 call paints before the beam body and the Connection180 call
                ' after it, so their parts fall on opposite sides of the beam in paint order.
                Connection181Beam1Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "Yes")
                Draw180Beam1Horizontal13(Grp13, Brush09, Brush09, Brush09, Pen03, X1, Y1, DrawScale, 0, 0)
                Connection180Beam1Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "Yes")
            End If


            If LeftBeam2CheckBox.Checked = True Then
                X1 = Beam1StartPintX13 : Y1 = Beam2StartPintY13
                Connection181Beam2Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "Yes")
                Draw180Beam2Horizontal13(Grp13, Brush09, Brush09, Brush09, Pen03, X1, Y1, DrawScale, 0, 0)
                Connection180Beam2Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "Yes")
            End If

            'Column1
            If TopBeam3CheckBox.Checked = True Then
                X1 = Beam3StartPintX13 : Y1 = Beam3StartPintY13
                Connection180Beam3Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "Yes", "No")

            End If
            If ColumnCheckBox.Checked = True Then
                DrawColumn13Vertical(Grp13, Brush09, Brush12, Brush09, Pen03, StartPointX13, StartPointY13, DrawScale, 0, 0, "B")
            End If

            If TopBeam3CheckBox.Checked = True Then
                X1 = Beam3StartPintX13 : Y1 = Beam3StartPintY13
                DrawBeam3Vertical13(Grp13, Brush02, Brush02, Pen03, X1, Y1, DrawScale, 0, 0, "lwPlate")
                Connection180Beam3Tools13(Grp13, Brush06, Brush06, Brush12, Brush12, Brush11, Brush05, Pen03, X1, Y1, DrawScale, 0, 0, "No", "Yes")
            End If

        End If

        ' The mark is offset 1.25 * hColumn + 50 from the start point, so with hColumn 220 it sits
        ' 325 units away; SetData must have set hColumn first.
        PointMark12(Grp13, DrawScale, StartPointX13, StartPointY13, 0, 1.25 * hColumn + 50, "Y", 2)
    End Sub

#End Region

#Region "DrawMesh Column1"


    Sub PreParation_Draw12(ByVal dX, ByVal dY)

        ' Works the same way as the routine for panel 13 but uses Zoom12 and Draw12. The shared
        ' deltaX and deltaY fields are overwritten by whichever panel was prepared last.
        deltaX = (Zoom12 * Draw12.Width) / dX
        deltaY = (Zoom12 * Draw12.Height) / dY

        DrawScale12 = Min(deltaX, deltaY)

        If DrawGrp12 IsNot Nothing Then DrawGrp12.Dispose()
        DrawGrp12 = Draw12.CreateGraphics
        DrawGrp12.Clear(Color.Azure)
        DrawGrp12.ScaleTransform(DrawScale12, DrawScale12)


    End Sub

#End Region

#Region "View Column1- Page Section View  From Column"

    Sub SteelConnection_Draw12()

        ' Puts the origin at the centre of panel 12 in model units, using the same conversion as
        ' panel 13.
        StartPointDrawX12 = Draw12.Width / DrawScale12 / 2
        StartPointDrawY12 = Draw12.Height / DrawScale12 / 2

        DrawChessLine(DrawGrp12, Draw12, Pen17, DrawScale12, StartPointDrawX12, StartPointDrawY12)


        SteelConnection_View12(DrawGrp12, Draw12, DrawScale12, 1, StartPointDrawX12, StartPointDrawY12)

        ' The glyph placement is the mirror of panel 13: bottom-left at 0 and bottom-right at 180.
        ' The second-to-last argument is 2 here instead of 3.
        If Rotate12NumericUpDown180.Value = 0 Then LocalCoordinationAxis1(DrawGrp12, Draw12, 7, Draw12.Height - 10, 1, 2, 1)

        If Rotate12NumericUpDown180.Value = 180 Then LocalCoordinationAxis2(DrawGrp12, Draw12, Draw12.Width - 10, Draw12.Height - 10, 1, 2, 1)


    End Sub


#End Region

End Class
