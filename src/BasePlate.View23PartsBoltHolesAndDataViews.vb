Imports System.Math
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

#Region "View 23"
    ''' <summary>
    ''' Draws the grid behind the views and the plate in the three views at the chosen drawing
    ''' scale (page units of 1/100 inch per mm times DrawingScale): view 23 from above in Draw23,
    ''' the elevations 12 and 13 in Draw12 and Draw13.
    ''' </summary>
    Private Sub BasePlatePictureBox_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles BasePlatePictureBox.Paint
        Const PageUnitsPerMm As Single = 3.9380953
        Dim i As Single
        If MenuItemGridLineEn.Checked = True Then
            InCrement = PageUnitsPerMm * 5
            For i = 0 To BasePlatePictureBox.Width Step InCrement
                e.Graphics.DrawLine(Pen18, i, 0, i, BasePlatePictureBox.Height)
            Next
            For i = 0 To BasePlatePictureBox.Height Step InCrement
                e.Graphics.DrawLine(Pen18, 0, i, BasePlatePictureBox.Width, i)
            Next
        End If
        DrawScale23 = PageUnitsPerMm * DrawingScale
        DrawScale12 = DrawScale23
        DrawScale13 = DrawScale23
        For Each Grp As Graphics In New Graphics() {DrawGrp23, DrawGrp12, DrawGrp13}
            If Not Grp Is Nothing Then Grp.Dispose()
        Next
        DrawGrp23 = ViewGraphics(Draw23)
        xBPlate23 = (Draw23.Width - DrawScale23 * bPlate) / 2
        yBPlate23 = (Draw23.Height - DrawScale23 * dPlate) / 2
        BasePlatView23(DrawGrp23, Draw23, DrawScale23, xBPlate23, yBPlate23, Brush19, Brush15, Pen03, DoshDotPen04, Pen03, Pen03, Pen04, Pen08, Pen04, Pen08, Pen13, 1, "Yes")
        DrawGrp23.DrawString(ColumnType & "   " & DwgScale, oFont3, Brush08, 2, 2)
        ' The elevations: the plate tPlate thick, the column standing on it at its location.
        Length = Draw12.Height / 2
        DrawGrp12 = ViewGraphics(Draw12)
        xBPlate12 = (Draw12.Width - DrawScale12 * bPlate) / 2
        yBPlate12 = Draw12.Height * 3 / 4
        DrawGrp12.FillRectangle(Brush15, xBPlate12, yBPlate12, DrawScale12 * bPlate, DrawScale12 * tPlate)
        DrawGrp12.DrawRectangle(Pen03, xBPlate12, yBPlate12, DrawScale12 * bPlate, DrawScale12 * tPlate)
        DrawColumn12(DrawGrp12, Draw12, Pen03, Brush19, xBPlate12 + DrawScale12 * xColumn, yBPlate12, DrawScale12, 0)
        DrawGrp13 = ViewGraphics(Draw13)
        xBPlate13 = (Draw13.Width - DrawScale13 * dPlate) / 2
        yBPlate13 = Draw13.Height * 3 / 4
        DrawGrp13.FillRectangle(Brush15, xBPlate13, yBPlate13, DrawScale13 * dPlate, DrawScale13 * tPlate)
        DrawGrp13.DrawRectangle(Pen03, xBPlate13, yBPlate13, DrawScale13 * dPlate, DrawScale13 * tPlate)
        DrawColumn13(DrawGrp13, Draw13, Pen03, Brush19, xBPlate13 + DrawScale13 * yColumn, yBPlate13, DrawScale13, 0)
        Draw23.Invalidate()
        Draw12.Invalidate()
        Draw13.Invalidate()
    End Sub

    ''' <summary>
    ''' A cleared drawing surface on the picture's own image, which keeps the view on screen.
    ''' </summary>
    Function ViewGraphics(ByVal Picture As PictureBox) As Graphics
        If Picture.Image Is Nothing Then Picture.Image = New Bitmap(Picture.Width, Picture.Height)
        ViewGraphics = Graphics.FromImage(Picture.Image)
        ViewGraphics.Clear(Color.AliceBlue)
    End Function

    ''' <summary>
    ''' The plate outline, its axes through the column (guide lines) and, with Code 1, its width and
    ''' length dimensions.
    ''' </summary>
    Public Sub DrawingBasePlate23(ByVal Code, ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal x, ByVal y, ByVal Brush, ByVal Pen0, ByVal Pen1, ByVal FillDraw)
        Dim xc, yc, k As Single
        If FillDraw = "Yes" Then ev.FillRectangle(Brush, x, y, DrawScale * bPlate, DrawScale * dPlate)
        ev.DrawRectangle(Pen0, x, y, DrawScale * bPlate, DrawScale * dPlate)
        If MenuItemBGuideLineEn.Checked = True Then
            xc = x + DrawScale * xColumn
            yc = y + DrawScale * (dPlate - yColumn)
            k = DrawScale * 50
            ev.DrawLine(Pen1, xc, y - k, xc, y + DrawScale * dPlate + k)
            ev.DrawLine(Pen1, x - k, yc, x + DrawScale * bPlate + k, yc)
        End If
        If Code = 1 Then
            FontScale = 8
            InCrement = 10
            DimensionH("", Str(bPlate), "", "Top", "Center", FontScale, ev, InCrement, DrawScale, x, y - InCrement, x + DrawScale * bPlate, y - InCrement, FormatH)
            DimensionV("", Str(dPlate), "", "Left", "Center", FontScale, ev, InCrement, DrawScale, x - InCrement, y, x - InCrement, y + DrawScale * dPlate, FormatV)
        End If
    End Sub

    ''' <summary>
    ''' The column section at (xc, yc), web along axis 3, after the checked column type.
    ''' </summary>
    Public Sub DrawColumn23(ByVal ev, ByVal Brush1, ByVal Brush2, ByVal Pen, ByVal xc, ByVal yc, ByVal DrawScale, ByVal FontScale, ByVal Weld)
        If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnTypeIPEToolStripMenuItemEn.Checked Then
            DrawIPBIPE23V(ev, Brush1, Pen, xc, yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawWPlateV(ev, Pen, Brush2, xc, yc, tWPlateColumn, hWPlateColumn, sPColumn, DrawScale, "lwPlate", Weld)
            DrawWPlateV(ev, Pen, Brush2, xc, yc, tWPlateColumn, hWPlateColumn, sPColumn, DrawScale, "rwPlate", Weld)
        End If
        If ColumnType2IPEToolStripMenuItemEn.Checked Then
            DrawIPBIPE23V(ev, Brush1, Pen, xc - DrawScale * a11 / 2, yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawIPBIPE23V(ev, Brush1, Pen, xc + DrawScale * a11 / 2, yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
        End If
        If ColumnType3IPEToolStripMenuItemEn.Checked Then
            DrawIPBIPE23V(ev, Brush1, Pen, xc - DrawScale * a11, yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawIPBIPE23V(ev, Brush1, Pen, xc, yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
            DrawIPBIPE23V(ev, Brush1, Pen, xc + DrawScale * a11, yc, bPColumn, hPColumn, tPColumn, sPColumn, rPColumn, DrawScale, Weld)
        End If
        If ColumnTypeIPBToolStripMenuItemEn.Checked Or ColumnTypeIPEToolStripMenuItemEn.Checked Or
           ColumnType2IPEToolStripMenuItemEn.Checked Or ColumnType3IPEToolStripMenuItemEn.Checked Then
            DrawFPlateV(ev, Pen, Brush2, xc, yc, bFPlateColumn, tFPlateColumn, hPColumn, DrawScale, Weld)
        End If
        If ColumnTypePlateGirderBoxToolStripMenuItemEn.Checked Then
            DrawBox23V(ev, Pen, Brush1, xc, yc, tFboxIColumn, bFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn, DrawScale, Weld)
        End If
        If ColumnTypePlateGirderIToolStripMenuItemEn.Checked Then
            DrawI23V(ev, Pen, Brush1, xc, yc, tFboxIColumn, bFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn, DrawScale, Weld)
        End If
        If ColumnTypePlateGirderPlusIToolStripMenuItemEn.Checked Then
            DrawPlusI23(ev, Pen, Brush1, xc, yc, tFboxIColumn, bFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn, DrawScale, Weld)
        End If
    End Sub

    ''' <summary>
    ''' A plate standing along axis 3 seen from above: t wide, b long from (x, y) down, with the
    ''' corner cuts w1, w2 (top end) and w3, w4 (bottom end) marked across it and, with Weld "Yes",
    ''' its fillet welds along both faces.
    ''' </summary>
    Public Sub PlateCutV(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, ByVal DrawScale, ByVal WeldScale, ByVal x, ByVal y, ByVal b, ByVal t, ByVal w1, ByVal w3, ByVal w2, ByVal w4, ByVal FillDraw, ByVal Weld)
        If Weld = "Yes" Then Welding_2(ev, Pen16, DrawScale * t / 6, x - DrawScale * t / 2, y, DrawScale * 2 * t, DrawScale * b, WeldScale, 45)
        If FillDraw = "Yes" Then ev.FillRectangle(Brush, x, y, DrawScale * t, DrawScale * b)
        ev.DrawRectangle(Pen, x, y, DrawScale * t, DrawScale * b)
        For Each w As Single In New Single() {w1, w2}
            If w > 0 Then ev.DrawLine(Pen, x, y + DrawScale * w, x + DrawScale * t, y + DrawScale * w)
        Next
        For Each w As Single In New Single() {w3, w4}
            If w > 0 Then ev.DrawLine(Pen, x, y + DrawScale * (b - w), x + DrawScale * t, y + DrawScale * (b - w))
        Next
    End Sub

    ''' <summary>
    ''' A plate lying along axis 2 seen from above: b long from (x, y) to the right, t wide, with its
    ''' chamfers b1 (left end) and b2 (right end) marked across it.
    ''' </summary>
    Public Sub PlateCutH(ByVal ev, ByVal Pen, ByVal Brush, ByVal DrawScale, ByVal x, ByVal y, ByVal b, ByVal t, ByVal b1, ByVal b2)
        ev.FillRectangle(Brush, x, y, DrawScale * b, DrawScale * t)
        ev.DrawRectangle(Pen, x, y, DrawScale * b, DrawScale * t)
        If b1 > 0 Then ev.DrawLine(Pen, x + DrawScale * b1, y, x + DrawScale * b1, y + DrawScale * t)
        If b2 > 0 Then ev.DrawLine(Pen, x + DrawScale * (b - b2), y, x + DrawScale * (b - b2), y + DrawScale * t)
    End Sub
#End Region

#Region "Bracings and Secondary Stiffners 23"
    ' Each bracing plate stands on the column's axis from the column face outward; its bottom
    ' chamfer (b1) is at the column and its top chamfer (b2) at the outer end.
    Public Sub DrawBracingLeft23(ByVal ev, ByVal DrawPlatForm, ByVal b, ByVal h, ByVal t, ByVal b1, ByVal b2, ByVal h1, ByVal h2, ByVal Pen, ByVal Brush, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        PlateCutH(ev, Pen, Brush, DrawScale, Xc - DrawScale * (bColumn / 2 + b), Yc - DrawScale * t / 2, b, t, b2, b1)
    End Sub
    Public Sub DrawBracingRight23(ByVal ev, ByVal DrawPlatForm, ByVal b, ByVal h, ByVal t, ByVal b1, ByVal b2, ByVal h1, ByVal h2, ByVal Pen, ByVal Brush, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        PlateCutH(ev, Pen, Brush, DrawScale, Xc + DrawScale * bColumn / 2, Yc - DrawScale * t / 2, b, t, b1, b2)
    End Sub
    Public Sub DrawBracingTop23(ByVal ev, ByVal DrawPlatForm, ByVal b, ByVal h, ByVal t, ByVal b1, ByVal b2, ByVal h1, ByVal h2, ByVal Pen, ByVal Brush, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        PlateCutV(ev, DrawPlatForm, Pen, Brush, DrawScale, WeldScale, Xc - DrawScale * t / 2, Yc - DrawScale * (hColumn / 2 + b), b, t, b2, b1, 0, 0, "Yes", "No")
    End Sub
    Public Sub DrawBracingBottom23(ByVal ev, ByVal DrawPlatForm, ByVal b, ByVal h, ByVal t, ByVal b1, ByVal b2, ByVal h1, ByVal h2, ByVal Pen, ByVal Brush, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        PlateCutV(ev, DrawPlatForm, Pen, Brush, DrawScale, WeldScale, Xc - DrawScale * t / 2, Yc + DrawScale * hColumn / 2, b, t, b1, b2, 0, 0, "Yes", "No")
    End Sub
    ' The left and right secondary stiffeners stand on the column's axis 2 outside the main
    ' stiffeners; their chamfer b1 is at the main stiffener.
    Public Sub DrawSecondaryStiffnerLview23(ByVal ev, ByVal DrawPlatForm, ByVal bp, ByVal hp, ByVal tp, ByVal b1, ByVal h1, ByVal Pen, ByVal Brush, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        PlateCutH(ev, Pen, Brush, DrawScale, Xc - DrawScale * (bColumn / 2 + ts2 + bp), Yc - DrawScale * tp / 2, bp, tp, 0, b1)
    End Sub
    Public Sub DrawSecondaryStiffnerRview23(ByVal ev, ByVal DrawPlatForm, ByVal bp, ByVal hp, ByVal tp, ByVal b1, ByVal h1, ByVal Pen, ByVal Brush, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        PlateCutH(ev, Pen, Brush, DrawScale, Xc + DrawScale * (bColumn / 2 + ts2), Yc - DrawScale * tp / 2, bp, tp, b1, 0)
    End Sub
    ' The top and bottom stiffeners lie along axis 2 from (Xc, Yc).
    Public Sub DrawSecondaryStiffnerTBview23(ByVal ev, ByVal DrawPlatForm, ByVal bp, ByVal tp, ByVal b1, ByVal h1, ByVal b2, ByVal h2, ByVal Pen, ByVal Brush, ByVal Xc, ByVal Yc, ByVal DrawScale, ByVal WeldScale)
        PlateCutH(ev, Pen, Brush, DrawScale, Xc, Yc, bp, tp, b1, b2)
    End Sub
#End Region

#Region "Anchor Bolts"
    ''' <summary>
    ''' Hole positions on the plate, from its top left corner: nXhole along axis 2 between the edge
    ''' distances dxL and dxR (one hole sits in the middle), nYhole along axis 3 between dyT and
    ''' dyB. A double row (yHoleCheckBox along the left and right edges, xHoleCheckBox along the top
    ''' and bottom) puts the second line dxLR (dyTB) inside the first. Bolts stand on the plate's
    ''' edge lines only: the outer rows and columns, and the second ones of a double row.
    ''' </summary>
    Public Sub DrawAnchorBoltHole23(ByVal ev, ByVal xHolepen1, ByVal CrossPen, ByVal yHolepen1, ByVal yHolepen2, ByVal OriginX, ByVal OriginY, ByVal DrawScale)
        Dim i, j, nX, nY As Integer
        Dim x(), y() As Single
        Dim Pen As Object
        nX = nXhole : nY = nYhole
        If nX < 1 Or nY < 1 Then Exit Sub
        x = HoleLine(nX, bPlate, dxL, dxR, dxLR, yHoleCheckBox.Checked)
        y = HoleLine(nY, dPlate, dyT, dyB, dyTB, xHoleCheckBox.Checked)
        ReDim nXn(nX - 1, nY - 1)
        ReDim nYn(nX - 1, nY - 1)
        NumberTor = 0
        For i = 0 To nX - 1
            For j = 0 To nY - 1
                nXn(i, j) = x(i)
                nYn(i, j) = y(j)
                Pen = Nothing
                If j = 0 Or j = nY - 1 Then Pen = xHolepen1
                If xHoleCheckBox.Checked And (j = 1 Or j = nY - 2) Then Pen = xHolepen1
                If i = 0 Or i = nX - 1 Then Pen = yHolepen1
                If yHoleCheckBox.Checked And (i = 1 Or i = nX - 2) Then Pen = yHolepen2
                If Not Pen Is Nothing Then
                    NumberTor = NumberTor + 1
                    ev.DrawEllipse(Pen, OriginX + DrawScale * (x(i) - dTor / 2), OriginY + DrawScale * (y(j) - dTor / 2), DrawScale * dTor, DrawScale * dTor)
                    ev.DrawLine(CrossPen, OriginX + DrawScale * (x(i) - dTor), OriginY + DrawScale * y(j), OriginX + DrawScale * (x(i) + dTor), OriginY + DrawScale * y(j))
                    ev.DrawLine(CrossPen, OriginX + DrawScale * x(i), OriginY + DrawScale * (y(j) - dTor), OriginX + DrawScale * x(i), OriginY + DrawScale * (y(j) + dTor))
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' The n positions of one line of holes across a plate side of length L.
    ''' </summary>
    Function HoleLine(ByVal n, ByVal L, ByVal e1, ByVal e2, ByVal dd, ByVal Duple) As Single()
        Dim p(n - 1) As Single
        Dim i, k As Integer
        If n = 1 Then
            p(0) = L / 2
            Return p
        End If
        k = 0
        If Duple And n >= 4 Then
            k = 1
            p(1) = e1 + dd
            p(n - 2) = L - e2 - dd
        End If
        p(0) = e1
        p(n - 1) = L - e2
        For i = k + 1 To n - 2 - k
            p(i) = p(k) + (i - k) * (p(n - 1 - k) - p(k)) / (n - 1 - 2 * k)
        Next
        Return p
    End Function

    ''' <summary>
    ''' Sets up the hole picture (scale, start point, graphics on its image, which keeps the view)
    ''' and draws in it the plate with its column and bolts or, in anchor mode 2, the anchor bolt's
    ''' form after its type.
    ''' </summary>
    Public Sub PreParation_BasePlateHole(ByVal Picture As Object)
        Dim L, x, y As Single
        If bPlate <= 0 Or dPlate <= 0 Then Exit Sub
        HolePictureBoxScale23 = Min(Picture.Width / (1.3 * bPlate), Picture.Height / (1.3 * dPlate))
        For Each Grp As Graphics In New Graphics() {HolePictureBoxGrp23, AncerBoltGrp23}
            If Not Grp Is Nothing Then Grp.Dispose()
        Next
        HolePictureBoxGrp23 = ViewGraphics(Picture)
        HolePictureBoxGrp23.ScaleTransform(HolePictureBoxScale23, HolePictureBoxScale23)
        HoleStartPointX = (Picture.Width / HolePictureBoxScale23 - bPlate) / 2
        HoleStartPointY = (Picture.Height / HolePictureBoxScale23 - dPlate) / 2
        If AncerMode = 2 Then
            ' The bolt stands ln centimetres deep below the plate; type 2 ends in a 180 degree
            ' hook, type 3 in a 90 degree bend.
            L = 10 * ln
            AncerBoltScale23 = Min(Picture.Width / (12 * dTor), Picture.Height / (1.2 * L))
            AncerBoltGrp23 = ViewGraphics(Picture)
            AncerBoltGrp23.ScaleTransform(AncerBoltScale23, AncerBoltScale23)
            AncerBoltPointX = Picture.Width / AncerBoltScale23 / 2
            AncerBoltPointY = 0.1 * L
            x = AncerBoltPointX : y = AncerBoltPointY + L
            AncerBoltGrp23.FillRectangle(Brush19, x - dTor / 2, AncerBoltPointY, dTor, L)
            AncerBoltGrp23.DrawRectangle(Pen03, x - dTor / 2, AncerBoltPointY, dTor, L)
            If AncerType = 2 Then AncerBoltGrp23.DrawArc(New Pen(Color.Black, dTor), x, y - 2 * dTor, 4 * dTor, 4 * dTor, 0, 180)
            If AncerType = 3 Then AncerBoltGrp23.FillRectangle(Brush03, x - dTor / 2, y - dTor, 4 * dTor, dTor)
        Else
            DrawingBasePlate23(0, HolePictureBoxGrp23, Picture, 1, HoleStartPointX, HoleStartPointY, Brush15, Pen03, DoshDotPen04, "Yes")
            DrawColumn23(HolePictureBoxGrp23, Brush19, Brush19, Pen03, HoleStartPointX + xColumn, HoleStartPointY + dPlate - yColumn, 1, 0, 0)
            DrawAnchorBoltHole23(HolePictureBoxGrp23, Pen03, Pen08, Pen03, Pen08, HoleStartPointX, HoleStartPointY, 1)
        End If
        Picture.Invalidate()
    End Sub

    ''' <summary>
    ''' Dimensions the hole spacings in the hole picture: along axis 2 over the top row (AncerMode1
    ''' 0) or along axis 3 beside the left column (AncerMode1 1).
    ''' </summary>
    Public Sub DrawHoleDimension23(ByVal Picture As Object)
        Dim i As Integer
        Dim p() As Single
        Dim Fs, Inc, x, y As Single
        If HolePictureBoxGrp23 Is Nothing Or AncerMode = 2 Then Exit Sub
        PreParation_BasePlateHole(Picture)
        Fs = 7 / HolePictureBoxScale23
        Inc = 6 / HolePictureBoxScale23
        x = HoleStartPointX : y = HoleStartPointY
        If AncerMode1 = 0 Then
            p = HoleLine(Int(nXhole), bPlate, dxL, dxR, dxLR, yHoleCheckBox.Checked)
            For i = 0 To p.Length - 2
                DimensionH("", Str(Format(p(i + 1) - p(i), "0")), "", "Top", "Center", Fs, HolePictureBoxGrp23, Inc, 1, x + p(i), y, x + p(i + 1), y, FormatH)
            Next
        Else
            p = HoleLine(Int(nYhole), dPlate, dyT, dyB, dyTB, xHoleCheckBox.Checked)
            For i = 0 To p.Length - 2
                DimensionV("", Str(Format(p(i + 1) - p(i), "0")), "", "Left", "Center", Fs, HolePictureBoxGrp23, Inc, 1, x, y + p(i), x, y + p(i + 1), FormatV)
            Next
        End If
        Picture.Invalidate()
    End Sub
#End Region

#Region "Data views"
    ''' <summary>
    ''' Draws one plate (b by h, corner cuts b1/h1 top left and b2/h2 top right) fitted into a
    ''' picture, with its dimensions.
    ''' </summary>
    Sub DataPlate(ByVal Picture, ByVal b, ByVal h, ByVal b1, ByVal h1, ByVal b2, ByVal h2)
        Dim Grp As Graphics
        Dim Scale As Single
        If b <= 0 Or h <= 0 Then Exit Sub
        Scale = Min(Picture.Width / (1.6 * b), Picture.Height / (1.6 * h))
        Grp = ViewGraphics(Picture)
        MainPlate(Grp, Pen03, Brush19, Scale, (Picture.Width - Scale * b) / 2, (Picture.Height - Scale * h) / 2, b, h, b1, h1, b2, h2, 0, 0, 0, 0, 0, "Yes", "Yes")
        Grp.Dispose()
        Picture.Invalidate()
    End Sub
    Public Sub DataMainStiffner(ByVal Picture As Object)
        DataPlate(Picture, bs2, hs2, b1s2, h1s2, b2s2, h2s2)
        If ModeS3 = 1 And mkhControl2 = 2 Then Calculation()
    End Sub
    Public Sub DataStiffness2Left(ByVal Picture As Object)
        DataPlate(Picture, bp1s3, hp1s3, b1s3, h1s3, 0, 0)
        If ModeS2 = 1 And mkhControl2 = 2 Then Calculation()
    End Sub
    Public Sub DataStiffness2Right(ByVal Picture As Object)
        DataPlate(Picture, bp2s3, hp2s3, 0, 0, b2s3, h2s3)
        If ModeS2 = 1 And mkhControl2 = 2 Then Calculation()
    End Sub
    Public Sub DataEndStiffner2(ByVal Picture As Object)
        DataPlate(Picture, bp1s3b, hp1s3b, b1s3b, h1s3b, b2s3b, h2s3b)
        If ModeS2 = 1 And mkhControl2 = 2 Then Calculation()
    End Sub
    ''' <summary>
    ''' Mode 0 shows the plate in view 23 fitted into the picture, modes 1 and 2 the bearing
    ''' stresses in views 12 and 13.
    ''' </summary>
    Public Sub DataBasePlate23a(ByVal Picture As Object)
        DataBasePlate23(Picture, ModeBp13)
    End Sub
    Public Sub DataBasePlate23b(ByVal Picture As Object)
        DataBasePlate23(Picture, ModeBp12)
    End Sub
    Sub DataBasePlate23(ByVal Picture As Object, ByVal Mode As Object)
        Dim Grp As Graphics
        Dim Scale As Single
        If Mode <> 0 Then Picture.Image = Nothing
        If Mode = 1 Then StressBasePlate12(Picture)
        If Mode = 2 Then StressBasePlate13(Picture)
        If Mode = 0 And bPlate > 0 And dPlate > 0 Then
            Scale = Min(Picture.Width / (1.4 * bPlate), Picture.Height / (1.4 * dPlate))
            Grp = ViewGraphics(Picture)
            BasePlatView23(Grp, Picture, Scale, (Picture.Width - Scale * bPlate) / 2, (Picture.Height - Scale * dPlate) / 2, Brush19, Brush15, Pen03, DoshDotPen04, Pen03, Pen03, Pen04, Pen08, Pen03, Pen08, Pen08, 0, "Yes")
            Grp.Dispose()
            Picture.Invalidate()
        End If
    End Sub
#End Region
End Class
