' Draws a plan view of a boxed section: a plate of width bP and height Length, centred on (xc,
' yc), is filled and outlined with a zigzag break mark cut into its top and bottom edges. Four
' vertical lines are then drawn with MainModule.DoshPen18. Two mark the web faces at xc ± tW/2,
' and their ends follow the zigzag. The other two mark the box inner faces, set tWbox in from each
' side.
Imports System.Drawing.Drawing2D
Partial Module ModuleConnections

    '================================================================================
    ' Draw Double Boxed Column Plan (2 x I) HxB
    '================================================================================
    Public Sub DrawBeamBox23V(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, _
                     ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal tW As Object, ByVal tWbox As Object, _
                     ByVal tF As Object, ByVal bF As Object, ByVal Length As Object, ByVal Alpha As Object, _
                    ByVal DrawScale As Object, ByVal cPlate As Object)
        Dim DoshL As Single
        Dim DoshW As Single
        Dim p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12 As Point
        Dim mPoints() As Point
        Dim cLW As Single

        ' DoshL and DoshW are the break-mark size D: the zigzag spans xc-2D to xc+2D and rises or
        ' falls by D. Of the sizes, only bP, bF and tF are scaled below; Length, tW and tWbox are
        ' used as passed.
        DoshL = 10 * DrawScale
        DoshW = 10 * DrawScale
        bP = bP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale

        'Points within plate - Plate Centre
        '----------------------------------
        Dim mP1x As Single = xc - bP / 2
        Dim mP1y As Single = yc - Length / 2
        ' Point takes integers, so each Single coordinate is rounded when the point is built.
        p1 = New Point(mP1x, mP1y)
        Dim mP2x As Single = xc - 2 * DoshL
        Dim mP2y As Single = yc - Length / 2
        p2 = New Point(mP2x, mP2y)
        Dim mP3x As Single = xc - DoshL
        Dim mP3y As Single = yc - Length / 2 - DoshL
        p3 = New Point(mP3x, mP3y)
        Dim mP5x As Single = xc + DoshL
        Dim mP5y As Single = yc - Length / 2 + DoshL
        p5 = New Point(mP5x, mP5y)
        Dim mP4x As Single = xc + 2 * DoshL
        Dim mP4y As Single = yc - Length / 2
        p4 = New Point(mP4x, mP4y)
        Dim mP6x As Single = xc + bP / 2
        Dim mP6y As Single = yc - Length / 2
        p6 = New Point(mP6x, mP6y)
        '
        Dim mP7x As Single = xc + bP / 2
        Dim mP7y As Single = yc + Length / 2
        p7 = New Point(mP7x, mP7y)
        '
        Dim mP8x As Single = xc + 2 * DoshW
        Dim mP8y As Single = yc + Length / 2
        p8 = New Point(mP8x, mP8y)
        Dim mP9x As Single = xc + DoshW
        Dim mP9y As Single = yc + Length / 2 + DoshW
        p9 = New Point(mP9x, mP9y)
        Dim mP10x As Single = xc - DoshW
        Dim mP10y As Single = yc + Length / 2 - DoshW
        p10 = New Point(mP10x, mP10y)
        Dim mP11x As Single = xc - 2 * DoshW
        Dim mP11y As Single = yc + Length / 2
        p11 = New Point(mP11x, mP11y)
        Dim mP12x As Single = xc - bP / 2
        Dim mP12y As Single = yc + Length / 2
        p12 = New Point(mP12x, mP12y)
        '------------------------------
        mPoints = {p1, p2, p3, p5, p4, p6, p7, p8, p9, p10, p11, p12}
        ev.FillPolygon(Brush, mPoints)
        ev.DrawPolygon(Pen, mPoints)

        '-----------------------------
        ' Draw Left Connection Lines
        '-----------------------------
        cLW = tW / 2
        mP1x = xc - cLW
        ' Each end is placed on the zigzag. Within D of the centre, the middle slope gives an
        ' offset of cLW. Beyond 2D the edge is flat. In between, the outer slope gives 2D - cLW.
        ' Example: D=10 and tW=30 give cLW=15, so both ends sit 5 above the plain edges.
        If cLW <= DoshL Then
            mP1y = yc - Length / 2 - cLW
            mP2y = yc + Length / 2 - cLW
        ElseIf cLW >= 2 * DoshL Then
            mP1y = yc - Length / 2
            mP2y = yc + Length / 2
        Else
            mP1y = yc - Length / 2 - (2 * DoshL - cLW)
            mP2y = yc + Length / 2 - (2 * DoshL - cLW)
        End If
        ev.DrawLine(MainModule.DoshPen18, mP1x, mP1y, mP1x, mP2y)
        '-----------------------------
        ' Draw Right Connection Lines
        '-----------------------------
        mP1x = xc + cLW
        ' This mirrors the left case: at xc + cLW the middle slope runs the other way, so the
        ' offsets are added.
        If cLW <= DoshW Then
            mP1y = yc - Length / 2 + cLW
            mP2y = yc + Length / 2 + cLW
        ElseIf cLW >= 2 * DoshW Then
            mP1y = yc - Length / 2
            mP2y = yc + Length / 2
        Else
            mP1y = yc - Length / 2 + (2 * DoshW - cLW)
            mP2y = yc + Length / 2 + (2 * DoshW - cLW)
        End If
        ev.DrawLine(MainModule.DoshPen18, mP1x, mP1y, mP1x, mP2y)
        '-----------------------------------------------------
        mP1x = xc - bP / 2 + tWbox
        mP1y = yc - Length / 2
        mP2y = yc + Length / 2
        ev.DrawLine(MainModule.DoshPen18, mP1x, mP1y, mP1x, mP2y)
        '-----------------------------------------------------
        mP1x = xc + bP / 2 - tWbox
        mP1y = yc - Length / 2
        mP2y = yc + Length / 2
        ev.DrawLine(MainModule.DoshPen18, mP1x, mP1y, mP1x, mP2y)
    End Sub

End Module
