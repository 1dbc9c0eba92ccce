Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Public Sub DrawChessLine(ByVal ev, ByVal PlatForm, ByVal pen, ByVal Scale, ByVal xCenter, ByVal yCenter)
        Dim x As Single, y As Single
        Dim n As Single
        Dim k, Kc, Ns, Ts
        ' Scale must be nonzero: n is zero at Scale 0 and the loops never end. With Scale 2 and
        ' width 800, x is 400 and lines are 100 apart.
        y = PlatForm.Height / Scale
        x = PlatForm.Width / Scale
        n = 50 * Scale


        ' The loops run outward both ways from the centre, so a grid line always passes through
        ' xCenter and yCenter.
        For k = xCenter To x Step n
            ev.DrawLine(pen, k, 0, k, y)
        Next k
        For Kc = xCenter To 0 Step -n
            ev.DrawLine(pen, Kc, 0, Kc, y)
        Next Kc
        For Ns = yCenter To y Step n
            ev.DrawLine(pen, 0, Ns, x, Ns)
        Next Ns
        For Ts = yCenter To 0 Step -n
            ev.DrawLine(pen, 0, Ts, x, Ts)
        Next Ts
    End Sub
    Public Sub LocalCoordinationAxis1(ByVal ev, ByVal DrawPlatForm, ByVal x, ByVal y, ByVal t1, ByVal t2, ByVal Code)
        Dim BPen As New Pen(System.Drawing.Color.Brown, 1)
        Dim Pen1t As New Pen(System.Drawing.Color.Black, 1)
        ' Code 1 ignores the passed ev and draws directly on DrawPlatForm.
        If Code = 1 Then
            ev = DrawPlatForm.CreateGraphics
        End If

        ev.DrawRectangle(BPen, x - 5, y - 5, 10, 10)

        ev.DrawLine(Pen1t, x + 5, y, x + 35, y)
        ' Screen y grows downward, so this axis points up. Shafts end at 35, where the arrowhead
        ' bases sit, and the tips are at 45.
        ev.DrawLine(Pen1t, x, y - 35, x, y - 5)

        ev.DrawLine(Pen1t, x + 45, y, x + 35, y - 3)
        ev.DrawLine(Pen1t, x + 45, y, x + 35, y + 3)
        ev.DrawLine(Pen1t, x + 35, y - 3, x + 35, y + 3)

        ev.DrawLine(Pen1t, x, y - 45, x + 3, y - 35)
        ev.DrawLine(Pen1t, x, y - 45, x - 3, y - 35)
        ev.DrawLine(Pen1t, x + 3, y - 35, x - 3, y - 35)

        ev.DrawString(t1, oFont1, Brush03, x - 5, y - 60)
        ev.DrawString(t2, oFont1, Brush03, x + 45, y - 8)
        BPen.Dispose()
        Pen1t.Dispose()
        If Code = 1 Then
            ev.Dispose()
        End If
    End Sub
End Class
