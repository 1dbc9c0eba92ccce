Imports System.Math

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A bearing diagram under the plate from x to x + Length: f1 at the start and f2 at the end,
    ''' drawn downward from y, the larger one 30 units times Scale deep, filled with Brush, with both
    ''' values written.
    ''' </summary>
    Public Sub DrawHorizontalStress(ByVal ev, ByVal e, ByVal f1, ByVal f2, ByVal DrawScale, ByVal Pen, ByVal FontScale, ByVal Brush, _
                                    ByVal x, ByVal y, ByVal Length, ByVal Scale, ByVal LR, ByVal Format)
        Dim v1 As Single = Val(f1)
        Dim v2 As Single = Val(f2)
        Dim vm As Single = Max(Abs(v1), Abs(v2))
        If vm = 0 Then vm = 1
        Dim h1 As Single = 30 * Scale * v1 / vm
        Dim h2 As Single = 30 * Scale * v2 / vm
        Dim fnt As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        Dim Pt As Point() = {New Point(x, y), New Point(x + Length, y), New Point(x + Length, y + h2), New Point(x, y + h1)}
        ev.FillPolygon(Brush, Pt)
        ev.DrawPolygon(Pen, Pt)
        For i As Single = 0 To Length Step 6
            ev.DrawLine(Pen, x + i, y, x + i, y + h1 + (h2 - h1) * i / Length)
        Next
        If v1 <> 0 Then ev.DrawString(Str(f1) & " Kg/Cm2", fnt, Brush03, x, y + h1, Format)
        If v2 <> 0 Then ev.DrawString(Str(f2) & " Kg/Cm2", fnt, Brush03, x + Length, y + h2, Format)
    End Sub

    ''' <summary>
    ''' Bending stress across a section h high standing on y at x: zero at the neutral axis Yvar
    ''' above y, f at the farther face, the other face in proportion; Direction puts the far face's
    ''' side to the right (1) or to the left (-1).
    ''' </summary>
    Public Sub DrawVerticalStress(ByVal ev, ByVal f, ByVal nRib, ByVal Yvar, ByVal h, ByVal DrawScale, ByVal FontScale, ByVal Pen, ByVal Brush, _
                                  ByVal x, ByVal y, ByVal Direction, ByVal LR, ByVal Format, ByVal St1, ByVal St2)
        Dim far As Single = Max(Yvar, h - Yvar)
        If far = 0 Then Exit Sub
        Dim wTop As Single = Direction * 30 * DrawScale * (h - Yvar) / far
        Dim wBot As Single = -Direction * 30 * DrawScale * Yvar / far
        Dim fnt As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        ev.DrawLine(Pen, x, y, x, y - h)
        ev.DrawLine(Pen, x, y - h, x + wTop, y - h)
        ev.DrawLine(Pen, x + wTop, y - h, x + wBot, y)
        ev.DrawLine(Pen, x + wBot, y, x, y)
        ev.DrawLine(Pen03, x - 5, y - Yvar, x + 5, y - Yvar)
        If h - Yvar >= Yvar Then
            ev.DrawString(St1 & Str(Int(f)) & St2, fnt, Brush, x + wTop, y - h, Format)
        Else
            ev.DrawString(St1 & Str(Int(f)) & St2, fnt, Brush, x + wBot, y, Format)
        End If
    End Sub

    ''' <summary>
    ''' The axial load P as an arrow down onto (x, y), with its value.
    ''' </summary>
    Public Sub DrawPointLoad123c1(ByVal ev, ByVal DrawPlatForm, ByVal P, ByVal DrawScale, ByVal Pen, ByVal FontScale, ByVal Brush, _
                                  ByVal x, ByVal y, ByVal Direction, ByVal Format)
        Dim fnt As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        DrawArrow(ev, Pen, x, y + Direction * 60, x, y)
        ev.DrawString("P=" & Str(Strings.Format(P, "0")) & " Kg", fnt, Brush, x, y + Direction * 60, Format)
    End Sub

    ''' <summary>
    ''' The axial load P at the eccentricity e (mm) of a column off the plate's centre, with both.
    ''' </summary>
    Public Sub DrawPointLoad123a1(ByVal ev, ByVal DrawPlatForm, ByVal e, ByVal P, ByVal DrawScale, ByVal Pen, ByVal FontScale, ByVal Brush, _
                                  ByVal x, ByVal y, ByVal Direction, ByVal Format)
        Dim fnt As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        DrawPointLoad123c1(ev, DrawPlatForm, P, DrawScale, Pen, FontScale, Brush, x, y, Direction, Format)
        ev.DrawString("e=" & Str(Strings.Format(e, "0")) & " mm", fnt, Brush, x, y + Direction * 40, Format)
    End Sub

    ''' <summary>
    ''' The axial load P with the moment M22 about the column, as an arc arrow turning with e's sign.
    ''' </summary>
    Public Sub DrawPointLoad123d1(ByVal ev, ByVal DrawPlatForm, ByVal e, ByVal P, ByVal DrawScale, ByVal Pen, ByVal FontScale, ByVal Brush, _
                                  ByVal x, ByVal y, ByVal Direction, ByVal Format)
        DrawPointLoad123b1(ev, e, P, DrawScale, Pen, FontScale, Brush, x, y, Direction, Format)
    End Sub

    ''' <summary>
    ''' The axial load P with a moment, drawn as an arc arrow round its point: clockwise for a
    ''' positive e, which bears on the far end.
    ''' </summary>
    Public Sub DrawPointLoad123b1(ByVal ev, ByVal e, ByVal P, ByVal DrawScale, ByVal Pen, ByVal FontScale, ByVal Brush, _
                                  ByVal x, ByVal y, ByVal Direction, ByVal Format)
        Dim fnt As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        DrawPointLoad123c1(ev, ev, P, DrawScale, Pen, FontScale, Brush, x, y, Direction, Format)
        Dim yc As Single = y + Direction * 30
        ev.DrawArc(Pen, x - 15, yc - 15, 30, 30, 200, 140)
        If e >= 0 Then
            DrawArrow(ev, Pen, x + 11, yc - 10, x + 14, yc - 5)
        Else
            DrawArrow(ev, Pen, x - 11, yc - 10, x - 14, yc - 5)
        End If
        ev.DrawString(If(P = 0, "M", "M , e=" & Str(Strings.Format(e, "0")) & " mm"), fnt, Brush, x + 18, yc, Format)
    End Sub

    ''' <summary>
    ''' The anchor bolt tension T as an arrow down from (x, y), its value on the Side given.
    ''' </summary>
    Public Sub DrawPointLoad123t(ByVal ev, ByVal e, ByVal T, ByVal DrawScale, ByVal Pen, ByVal FontScale, ByVal Brush, _
                                 ByVal x, ByVal y, ByVal Direction, ByVal Side, ByVal Format)
        Dim fnt As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        DrawArrow(ev, Pen, x, y, x, y - Direction * 40)
        ev.DrawString("T=" & Str(Strings.Format(T, "#.0")) & " Kg", fnt, Brush, x + Side * 4, y - Direction * 30, Format)
    End Sub

    ''' <summary>
    ''' The shear V named Name as a horizontal arrow onto (x, y) from the Direction side.
    ''' </summary>
    Public Sub DrawShearLoad(ByVal ev, ByVal DrawPlatForm, ByVal Name, ByVal V, ByVal DrawScale, ByVal Pen, ByVal FontScale, ByVal Brush, _
                             ByVal x, ByVal y, ByVal Direction, ByVal Format)
        Dim fnt As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        DrawArrow(ev, Pen, x + Direction * 50 * DrawScale, y, x, y)
        ev.DrawString(Name & "=" & Str(Abs(V)) & " Kg", fnt, Brush, x + Direction * 50 * DrawScale, y - 2 * FontScale, Format)
    End Sub

    Private Sub DrawArrow(ByVal ev, ByVal Pen, ByVal xi, ByVal yi, ByVal xj, ByVal yj)
        Dim L As Single = Sqrt((xj - xi) ^ 2 + (yj - yi) ^ 2)
        If L = 0 Then Exit Sub
        Dim ux As Single = (xj - xi) / L
        Dim uy As Single = (yj - yi) / L
        ev.DrawLine(Pen, xi, yi, xj, yj)
        ev.DrawLine(Pen, xj, yj, xj - 6 * ux + 3 * uy, yj - 6 * uy - 3 * ux)
        ev.DrawLine(Pen, xj, yj, xj - 6 * ux - 3 * uy, yj - 6 * uy + 3 * ux)
    End Sub

End Class
