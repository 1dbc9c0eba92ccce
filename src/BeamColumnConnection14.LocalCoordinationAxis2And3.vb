' Draws a small axis glyph at (x, y): a brown 10-pixel square with two black arrows and the labels
' t1 and t2. LocalCoordinationAxis2 points its arrows left and up, and LocalCoordinationAxis3
' points them left and down. When Code is 1, each method draws on a Graphics it creates from
' DrawPlatForm and disposes itself; otherwise it draws on the Graphics passed in as ev. Both use
' the class fields oFont1 and Brush03.
Option Strict Off
Option Explicit On

Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    '[15.06.2013] 
    '---------------------------------------------------
    Sub LocalCoordinationAxis2(ByVal ev, ByVal DrawPlatForm, ByVal x, ByVal y, ByVal t1, ByVal t2, ByVal Code)
        Dim BrownPen As Pen = New Pen(Drawing.Color.Brown, 1)
        Dim BlackPen As Pen = New Pen(Drawing.Color.Black, 1)

        ' For any other Code, ev must already be a Graphics, because it is used as given and left
        ' undisposed.
        If Code = 1 Then
            ev = DrawPlatForm.CreateGraphics()
        End If

        ev.DrawRectangle(BrownPen, x - 5, y - 5, 10, 10)
        ev.DrawLine(BlackPen, x - 35, y, x - 5, y)
        ev.DrawLine(BlackPen, x, y - 35, x, y - 5)
        ' These three lines draw a closed arrowhead whose tip at x-45 sits 10 pixels beyond the
        ' shaft end at x-35.
        ev.DrawLine(BlackPen, x - 45, y, x - 35, y - 3)
        ev.DrawLine(BlackPen, x - 45, y, x - 35, y + 3)
        ev.DrawLine(BlackPen, x - 35, y - 3, x - 35, y + 3)
        ev.DrawLine(BlackPen, x, y - 45, x + 3, y - 35)
        ev.DrawLine(BlackPen, x, y - 45, x - 3, y - 35)
        ev.DrawLine(BlackPen, x + 3, y - 35, x - 3, y - 35)
        ev.DrawString(t1, oFont1, Brush03, x - 5, y - 60)
        ev.DrawString(t2, oFont1, Brush03, x - 55, y - 8)
        BrownPen.Dispose()
        BlackPen.Dispose()
        If Code = 1 Then ev.Dispose()
    End Sub

    '[19.06.2013] 
    '---------------------------------------------------
    Sub LocalCoordinationAxis3(ByVal ev, ByVal DrawPlatForm, ByVal x, ByVal y, ByVal t1, ByVal t2, ByVal Code)
        Dim BrownPen As Pen = New Pen(Drawing.Color.Brown, 1)
        Dim BlackPen As Pen = New Pen(Drawing.Color.Black, 1)

        If Code = 1 Then
            ev = DrawPlatForm.CreateGraphics()
        End If

        ev.DrawRectangle(BrownPen, x - 5, y - 5, 10, 10)
        ev.DrawLine(BlackPen, x - 5, y, x - 35, y)
        ' Because screen y grows downward, this shaft runs from y+5 to y+35, below the square.
        ev.DrawLine(BlackPen, x, y + 35, x, y + 5)
        ev.DrawLine(BlackPen, x - 45, y, x - 35, y - 3)
        ev.DrawLine(BlackPen, x - 45, y, x - 35, y + 3)
        ev.DrawLine(BlackPen, x - 35, y - 3, x - 35, y + 3)
        ev.DrawLine(BlackPen, x, y + 45, x + 3, y + 35)
        ev.DrawLine(BlackPen, x, y + 45, x - 3, y + 35)
        ev.DrawLine(BlackPen, x + 3, y + 35, x - 3, y + 35)
        ' t1 is drawn below the downward arrow tip at y+45.
        ev.DrawString(t1, oFont1, Brush03, x - 5, y + 45)
        ev.DrawString(t2, oFont1, Brush03, x - 56, y - 8)
        BrownPen.Dispose()
        BlackPen.Dispose()
        If Code = 1 Then ev.Dispose()

    End Sub

End Class
