' Draws angle dimensions: each sub scales the diameter d by DrawScale, draws an arc of that size
' centred on (xi, yi) from angle Start, then writes St, txt and Unit as one label at that centre.
' Both subs read the shared BeamAlpha1 for the sweep and to pick the label offset, so it must be
' set before a call. When BeamAlpha1 is zero, nothing is drawn. The H variant lifts the label for
' negative angles, while the V variant shifts it left.
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Module ModuleConnections


#Region "Angular Dimension"

    Public Sub DimensionAngelH(St, txt, Unit, TB, LCR, G, Increment, DrawScale, xi, yi, d, Start, Format)

        Dim font As System.Drawing.Font
        Dim myPen As Drawing.Pen
        Dim n As Integer
        Dim sweepAngle As Integer
        Dim x_pos, y_pos As Integer
        Dim labelText As String
        ' FontSize is shared module state and is overwritten here; for example, DrawScale 2 gives
        ' size 5, so n below is 5.
        FontSize = 10 / DrawScale
        font = New System.Drawing.Font("Microsoft Sans Seri", FontSize, Drawing.FontStyle.Bold)


        d = DrawScale * d
        ' The arc's bounding square has its top-left corner half a diameter up and left of the
        ' centre.
        x_pos = xi - d / 2
        y_pos = yi - d / 2


        If BeamAlpha1 > 0 Then
            ' GDI+ sweeps clockwise for positive angles, so BeamAlpha1 30 gives sweep -30, drawn
            ' counterclockwise.
            sweepAngle = -BeamAlpha1
            G.DrawArc(Pen08, x_pos, y_pos, d, d, Start, sweepAngle)
        End If

        If BeamAlpha1 < 0 Then
            sweepAngle = -BeamAlpha1
            G.DrawArc(Pen08, x_pos, y_pos, d, d, Start, sweepAngle)
        End If

        labelText = St + txt + Unit
        n = font.Size

        If BeamAlpha1 > 0 Then
            x_pos = CInt(xi)
            y_pos = CInt(yi)
            G.DrawString(labelText, font, Brush07, x_pos, y_pos, Format)
        End If


        If BeamAlpha1 < 0 Then
            x_pos = CInt(xi)
            ' With n 5, the label rises by 7.75, which CInt rounds to 8.
            y_pos = CInt(yi - (1.55 * n))
            G.DrawString(labelText, font, Brush07, x_pos, y_pos, Format)
        End If
        font.Dispose()
    End Sub

    Public Sub DimensionAngelV(St, txt, Unit, TB, LCR, G, Increment, DrawScale, xi, yi, d, Start, Format)

        Dim font As System.Drawing.Font
        Dim myPen As Drawing.Pen
        Dim n As Integer
        Dim sweepAngle As Integer
        Dim x_pos, y_pos As Integer
        Dim labelText As String
        FontSize = 10 / DrawScale
        font = New System.Drawing.Font("Microsoft Sans Seri", FontSize, Drawing.FontStyle.Bold)

        d = DrawScale * d
        x_pos = xi - d / 2
        y_pos = yi - d / 2


        If BeamAlpha1 > 0 Then
            sweepAngle = -BeamAlpha1
            G.DrawArc(Pen08, x_pos, y_pos, d, d, Start, sweepAngle)
        End If

        If BeamAlpha1 < 0 Then
            sweepAngle = -BeamAlpha1
            G.DrawArc(Pen08, x_pos, y_pos, d, d, Start, sweepAngle)
        End If

        labelText = St + txt + Unit
        n = font.Size

        If BeamAlpha1 > 0 Then
            ' The positive-angle label sits 1.75 font sizes left of the centre, and the
            ' negative-angle one only 0.25.
            x_pos = CInt(xi - (1.75 * n))
            y_pos = CInt(yi)
            G.DrawString(labelText, font, Brush07, x_pos, y_pos, Format)
        End If


        If BeamAlpha1 < 0 Then
            x_pos = CInt(xi - (0.25 * n))
            y_pos = CInt(yi)
            G.DrawString(labelText, font, Brush07, x_pos, y_pos, Format)
        End If
        font.Dispose()
    End Sub


#End Region
End Module
