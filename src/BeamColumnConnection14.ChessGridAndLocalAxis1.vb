' Draws a background grid and a small local axis marker onto a form's drawing surface. Grid lines
' sweep outward from a centre point in both directions. The marker draws onto a supplied Graphics,
' or, when Code is 1, onto one it creates and disposes itself.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub DrawChessLine(ByVal ev, ByVal PlatForm, ByVal pen, ByVal Scale, ByVal xCenter, ByVal yCenter)
        Dim xMax As Single, yMax As Single
        Dim GridStep As Single
        Dim k, Kc, Ns, Ts
        yMax = PlatForm.Height / Scale
        xMax = PlatForm.Width / Scale
        ' The step grows with Scale while the bounds shrink: Scale 2 on an 800-wide surface gives
        ' xMax 400 and a step of 100.
        GridStep = 50 * Scale


        For k = xCenter To xMax Step GridStep
            ev.DrawLine(pen, k, 0, k, yMax)
        Next k
        For Kc = xCenter To 0 Step -GridStep
            ev.DrawLine(pen, Kc, 0, Kc, yMax)
        Next Kc
        For Ns = yCenter To yMax Step GridStep
            ev.DrawLine(pen, 0, Ns, xMax, Ns)
        Next Ns
        For Ts = yCenter To 0 Step -GridStep
            ev.DrawLine(pen, 0, Ts, xMax, Ts)
        Next Ts
    End Sub
    Public Sub LocalCoordinationAxis1(ByVal ev, ByVal DrawPlatForm, ByVal x, ByVal y, ByVal t1, ByVal t2, ByVal Code)
        Dim BrownPen As New Pen(System.Drawing.Color.Brown, 1)
        Dim BlackPen As New Pen(System.Drawing.Color.Black, 1)
        ' With Code 1 the passed ev is ignored and this method owns the new Graphics until it is
        ' disposed below.
        If Code = 1 Then
            ev = DrawPlatForm.CreateGraphics
        End If

        ev.DrawRectangle(BrownPen, x - 5, y - 5, 10, 10)

        ' The axes start at the square's edge, and the vertical one runs upward because screen y
        ' decreases.
        ev.DrawLine(BlackPen, x + 5, y, x + 35, y)
        ev.DrawLine(BlackPen, x, y - 35, x, y - 5)

        ' Each arrowhead is a triangle whose tip sits 45 from the centre.
        ev.DrawLine(BlackPen, x + 45, y, x + 35, y - 3)
        ev.DrawLine(BlackPen, x + 45, y, x + 35, y + 3)
        ev.DrawLine(BlackPen, x + 35, y - 3, x + 35, y + 3)

        ev.DrawLine(BlackPen, x, y - 45, x + 3, y - 35)
        ev.DrawLine(BlackPen, x, y - 45, x - 3, y - 35)
        ev.DrawLine(BlackPen, x + 3, y - 35, x - 3, y - 35)

        ev.DrawString(t1, oFont1, Brush03, x - 5, y - 60)
        ev.DrawString(t2, oFont1, Brush03, x + 45, y - 8)
        BrownPen.Dispose()
        BlackPen.Dispose()
        If Code = 1 Then
            ev.Dispose()
        End If
    End Sub
End Class
