' Draws a scaled angle-leg rectangle centred vertically on yC and, when BankData(15) is 1,
' overlays a grid of bolt circles spaced evenly between edge distances kept in module-level
' fields, which must be set before the sub is called.
Imports System.Math
Imports SteelConnections2012.MainModule


Partial Module ModuleConnections

    ''' <summary>
    ''' BoltDiameter and the edge distances below are used as drawing units directly; unlike the
    ''' sub's size arguments, they are never multiplied by DrawScale.
    ''' </summary>
    Public BoltDiameter As Single
    Public nBoltX1 As Single
    Public nBoltY1 As Single
    Public dXleft1 As Single
    Public dXright1 As Single
    Public dYtop1 As Single
    Public dYbottom1 As Single

    Public stepX As Single
    Public stepY As Single
    Public Sub DrawLCenterV13Right2(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xC, ByVal yC, ByVal Pen, ByVal Brush, ByVal aL, ByVal sL, ByVal r1, ByVal r2, ByVal e1, ByVal dist)
        aL = DrawScale * aL : sL = DrawScale * sL : r1 = DrawScale * r1 : r2 = DrawScale * r2 : e1 = DrawScale * e1 : dist = DrawScale * dist


        y = yC - dist / 2
        x = xC
        ev.fillRectangle(Brush, x, y, aL, dist)
        ev.DrawRectangle(Pen, x, y, aL, dist)
        ev.DrawRectangle(Pen, x, y, sL, dist)
        ev.DrawRectangle(Pen, x, y, CSng(1.15 * sL), dist)
        ev.DrawRectangle(Pen, x, y, CSng(1.55 * sL), dist)

        If BankData(15) = 1 Then 'z=1 , short part side left
            ' For example, aL=100, edges 10 and 10, three bolts: stepX=40, bolts at 10, 50, 90;
            ' one bolt gives step 0 at the left edge.
            If nBoltX1 > 1 Then stepX = (aL - (dXleft1 + dXright1)) / (nBoltX1 - 1) Else stepX = 0
            If nBoltY1 > 1 Then stepY = (dist - (dYtop1 + dYbottom1)) / (nBoltY1 - 1) Else stepY = 0

            Dim xBolt, yBolt As Single

            For iX As Single = 1 To nBoltX1

                ' Subtracting half the diameter centres each circle on its bolt point.
                xBolt = xC + dXleft1 + (iX - 1) * stepX - BoltDiameter / 2

                For iY As Single = 1 To nBoltY1

                    yBolt = yC - dist / 2 + dYtop1 + (iY - 1) * stepY - BoltDiameter / 2

                    ev.FillEllipse(Brush02, xBolt, yBolt, BoltDiameter, BoltDiameter)
                    ev.DrawEllipse(Pen08, xBolt, yBolt, BoltDiameter, BoltDiameter)

                Next
            Next

        End If

    End Sub


End Module
