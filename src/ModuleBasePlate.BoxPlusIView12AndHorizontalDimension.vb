' Draws scaled plate cross-sections, a plain box and a plus-I shape, each centred horizontally on
' xc with its top Length above yc. A positive FontScale fills with the module's Brush01 and adds a
' dimension of b along the top edge through DimensionH. Zero fills with the caller's Brush.
' Outlines are drawn in every case.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module ModuleBasePlate
    Public Sub DrawBox12(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, _
                          ByVal xc, ByVal yc, ByVal b, ByVal Length, _
                          ByVal DrawScale, ByVal FontScale)

        Dim x As Single
        Dim y As Single

        ' Only width b is scaled by DrawScale; Length is used as given. A negative FontScale takes
        ' neither branch, so the box is only outlined.
        x = xc - (DrawScale * b / 2)
        y = yc - Length

        If FontScale > 0 Then


            ev.FillRectangle(Brush01, x, y, DrawScale * b, Length)


            DimensionH("", Str(b), "", _
                        "Top", "Center", FontScale, ev, InCrement, DrawScale, _
           x, y, x + (DrawScale * b), y, FormatH)


        End If

        If FontScale = 0 Then
            ev.FillRectangle(Brush, x, y, DrawScale * b, Length)
        End If
        ev.DrawRectangle(Pen, x, y, DrawScale * b, Length)

    End Sub
    Public Sub DrawPlusI12(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, _
                           ByVal xc, ByVal yc, ByVal b, ByVal tF, ByVal bF, ByVal Length, _
                           ByVal DrawScale, ByVal FontScale)

        Dim dx As Single
        Dim w As Single
        Dim x As Single
        Dim y As Single

        x = xc - (DrawScale * b / 2)
        y = yc - Length

        If FontScale = 0 Then
            ev.FillRectangle(Brush, x, y, DrawScale * b, Length)
        End If

        If FontScale > 0 Then

            ev.FillRectangle(Brush01, x, y, DrawScale * b, Length)


            DimensionH("", Str(b), "", _
                       "Top", "Center", FontScale, ev, InCrement, DrawScale, _
           x, y, x + (DrawScale * b), y, FormatH)

        End If

        ' Outlines a flange strip of width tF at each side edge, then the web between them.
        ev.DrawRectangle(Pen, x, y, DrawScale * tF, Length)

        ev.DrawRectangle(Pen, x + (DrawScale * (b - tF)), y, DrawScale * tF, Length)

        ev.DrawRectangle(Pen, x + (DrawScale * tF), y, DrawScale * (b - (2 * tF)), Length)

        ' Uses the module-level bColumn. Since dx + w/2 = DrawScale*b/2, this rectangle is always
        ' centred. For example, b=300, bColumn=200 and bF=100 give dx=50 and w=200 before scaling.
        dx = DrawScale * (bColumn - bF) / 2
        w = DrawScale * (b - bColumn + bF)
        ev.DrawRectangle(Pen, x + dx, y, w, Length)


    End Sub
    Public Sub DimensionH(ByVal St, ByVal txt, ByVal Unit, ByVal TB, ByVal LCR, _
                          ByVal FontScale, ByVal G, ByVal Increment, ByVal DrawScale, _
                          ByVal xi, ByVal yi, ByVal xj, ByVal yj, ByVal Format)

        Dim fs As Single
        Dim DimFont As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        Dim DimText As String
        Dim x As Single
        Dim y As Single

        ' Extension lines span Increment/2 to 3*Increment/2 above each end. The dimension line
        ' sits Increment above and overshoots each end by Increment/2, with diagonal ticks at both
        ' ends.
        G.DrawLine(Pen08, xi, yi - Increment / 2, xi, yi - 3 * Increment / 2)
        G.DrawLine(Pen08, xj, yj - Increment / 2, xj, yj - 3 * Increment / 2)
        G.DrawLine(Pen08, xi - Increment / 2, yi - Increment, xj + Increment / 2, yj - Increment)
        G.DrawLine(Pen08, xi + Increment / 4, yi - Increment - Increment / 4, xi - Increment / 4, yi - Increment + Increment / 4)
        G.DrawLine(Pen08, xj + Increment / 4, yj - Increment - Increment / 4, xj - Increment / 4, yj - Increment + Increment / 4)

        fs = DimFont.Size
        DimText = St + txt + Unit

        ' If LCR matches none of the three values, x stays 0.
        If LCR = "Left" Then x = xi - 0.8 * Len(DimText) * fs
        If LCR = "Right" Then x = xj - 0.15 * Len(DimText) * fs
        If LCR = "Center" Then
            ' Str adds a leading space to positive numbers, so Str(300) has length 4. With xi=0,
            ' xj=100 and size 10, x = (100-40)/2 = 30.
            x = xi + (Math.Abs(xj - xi) - Len(DimText) * fs) / 2
        End If

        If TB = "Top" Then y = yi - 2 * Increment + 2
        If TB = "Bottom" Then y = yi - Increment
        If TB = "Center" Then
            ' Centre placement overrides the Left/Right x, so the text sits beside the end point.
            If LCR = "Left" Then x = xi - 0.75 * fs
            If LCR = "Right" Then x = xj + 0.75 * fs
            y = yi - 1.5 * Increment
        End If

        G.DrawString(DimText, DimFont, Brush07, x, y, Format)
        DimFont.Dispose()

    End Sub


End Module
