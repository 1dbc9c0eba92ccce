' Draws a point marker centred on Xc, Yc, where n chooses a solid cross, dash-dot axis lines sized
' by lx and ly, or both together.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Text



Partial Module ModuleConnections


    ''' <summary>
    ''' Inside PointMark12 the lx parameter hides this field, so that method neither reads nor
    ''' changes it.
    ''' </summary>
    Public lx As Single

    Public Sub PointMark12(ByVal ev As Object, ByVal DrawScale As Object, ByVal Xc As Object, ByVal Yc As Object, ByVal lx As Object, ByVal ly As Object, ByVal Axis As Object, ByVal n As Object)
        '/v/v///////////////////
        'point mark
        '/^/^///////////////////
        Dim L As Single
        Dim X1 As Single
        Dim Y1 As Single
        Dim X2 As Single
        Dim Y2 As Single
        ' Values of n other than 1, 2 or 3 draw nothing. Each cross arm reaches 12 times DrawScale
        ' from the centre, so with DrawScale 0.5 and Xc 100 the horizontal arm runs from 94 to
        ' 106.
        If n = 1 Then

            L = 12 * DrawScale
            X1 = Xc - L
            X2 = Xc + L
            Y1 = Yc - L
            Y2 = Yc + L
            ev.DrawLine(Pen04, X1, Yc, X2, Yc)
            ev.DrawLine(Pen04, Xc, Y1, Xc, Y2)

        End If

        If n = 2 Then
            X1 = Xc - DrawScale * lx
            X2 = Xc + DrawScale * lx
            Y1 = Yc - DrawScale * ly
            Y2 = Yc + DrawScale * ly

            ' Only the exact strings "X", "Y" and "XY" draw lines, and any other Axis value leaves
            ' this mark empty.
            If Axis = "X" Then
                ev.DrawLine(DoshDotPen04, X1, Yc, X2, Yc)
            End If


            If Axis = "Y" Then
                ev.DrawLine(DoshDotPen04, Xc, Y1, Xc, Y2)
            End If
            If Axis = "XY" Then
                ev.DrawLine(DoshDotPen04, X1, Yc, X2, Yc)
                ev.DrawLine(DoshDotPen04, Xc, Y1, Xc, Y2)
            End If

        End If
        If n = 3 Then
            X1 = Xc - DrawScale * lx
            X2 = Xc + DrawScale * lx
            Y1 = Yc - DrawScale * ly
            Y2 = Yc + DrawScale * ly

            If Axis = "X" Then
                ev.DrawLine(DoshDotPen04, X1, Yc, X2, Yc)
            End If


            If Axis = "Y" Then
                ev.DrawLine(DoshDotPen04, Xc, Y1, Xc, Y2)
            End If
            If Axis = "XY" Then
                ev.DrawLine(DoshDotPen04, X1, Yc, X2, Yc)
                ev.DrawLine(DoshDotPen04, Xc, Y1, Xc, Y2)
            End If
            ' The axis lines are drawn first, so the Pen08 cross is painted over them wherever
            ' they overlap.
            L = 12 * DrawScale
            X1 = Xc - L
            X2 = Xc + L
            Y1 = Yc - L
            Y2 = Yc + L
            ev.DrawLine(Pen08, X1, Yc, X2, Yc)
            ev.DrawLine(Pen08, Xc, Y1, Xc, Y2)
        End If

        '//^//////////////////


    End Sub
   

End Module
