Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Partial Module ModuleConnections
    ''' <summary>
    ''' Plate width read for the two plate lines; it is only read in this file, so a caller must set
    ''' it before drawing.
    ''' </summary>
    Public bFPlateBeam1 As Single
    ''' <summary>
    ''' Shared scratch offset; after a call it is left holding sP / 2 + tW.
    ''' </summary>
    Public t2 As Single
    Public Sub DrawBeamIPBIPE23V(ByVal ev As Object, ByVal DrawPlatForm As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal xc As Object, ByVal yc As Object, ByVal bP As Object, ByVal sP As Object, ByVal tW As Object, ByVal tF As Object, ByVal bF As Object, ByVal Length As Object, ByVal K As Object, ByVal Alpha As Object, ByVal DrawScale As Object)
        'This is for the I and IPE/M   section
        Dim bsl, bsr, bslb, bsrb, hslt, hsrt, hslm, hsrm, hsllm, hsrlm, hsllb, hsrrb As Point
        Dim p() As Point
        Dim xpt1, xpt2, xpt3, xpt4, xpt5, xpt6, xpt7, xpt8, xpt9, xpt10, xpt11, xpt12 As Single
        Dim ypt1, ypt2, ypt3, ypt4, ypt5, ypt6, ypt7, ypt8, ypt9, ypt10, ypt11, ypt12 As Single
        'first draw the beam section.....
        Dim Krad As Single 'beam half web dimension
        Dim Krad1 As Single 'beam half flange dimension
        ' Krad and Krad1 are equal: the break spans 2*Krad each side of xc and rises or falls by
        ' Krad, while Length, xc and yc are used unscaled.
        Krad = K * DrawScale
        Krad1 = K * DrawScale
        bP = bP * DrawScale
        bF = bF * DrawScale
        tF = tF * DrawScale
        xpt1 = xc - bP / 2
        ypt1 = (yc - Length / 2)
        bsl = New Point(xpt1, ypt1)
        xpt2 = xc - 2 * Krad
        ypt2 = (yc - Length / 2)
        bslb = New Point(xpt2, ypt2)
        xpt3 = (xc - Krad)
        ypt3 = (yc - Length / 2 - Krad)
        hslt = New Point(xpt3, ypt3)
        xpt4 = (xc + Krad)
        ypt4 = (yc - Length / 2 + Krad)
        hslm = New Point(xpt4, ypt4)
        xpt5 = (xc + 2 * Krad)
        ypt5 = (yc - Length / 2)
        hsrt = New Point(xpt5, ypt5)
        xpt6 = (xc + bP / 2)
        ypt6 = (yc - Length / 2)
        bsr = New Point(xpt6, ypt6)
        xpt7 = xc + bP / 2
        ypt7 = (yc + Length / 2)
        bsrb = New Point(xpt7, ypt7)
        xpt8 = (xc + 2 * Krad1)
        ypt8 = (yc + Length / 2)
        hsrm = New Point(xpt8, ypt8)
        xpt9 = (xc + Krad1)
        ypt9 = (yc + Length / 2 + Krad1)
        hsrlm = New Point(xpt9, ypt9)
        xpt10 = (xc - Krad1)
        ypt10 = (yc + Length / 2 - Krad1)
        hsllm = New Point(xpt10, ypt10)
        xpt11 = (xc - 2 * Krad1)
        ypt11 = (yc + Length / 2)
        hsllb = New Point(xpt11, ypt11)
        xpt12 = xc - bP / 2
        ypt12 = (yc + Length / 2)
        hsrrb = New Point(xpt12, ypt12)
        ' Order runs across the top through the break, down the right side, back across the bottom
        ' through the mirrored break, then up the left side.
        p = New Point() {bsl, bslb, hslt, hslm, hsrt, bsr, bsrb, hsrm, hsrlm, _
        hsllm, hsllb, hsrrb}
        ev.FillPolygon(Brush, p)
        ev.DrawPolygon(Pen, p)
        'now draw the slab in the middle
        t2 = (sP / 2)
        xpt1 = (xc - t2)

        ' End points follow the break outline: within Krad of centre the diagonal gives top - t2,
        ' between Krad and 2*Krad the outer leg gives top - (2*Krad - t2), and beyond that the
        ' edge is flat; e.g. Krad=10, t2=15 gives top - 5.
        If t2 <= Krad Then
            ypt1 = (yc - Length / 2 - t2)
            ypt2 = (yc + Length / 2 - t2)
        ElseIf t2 >= 2 * Krad Then
            ypt1 = (yc - Length / 2)
            ypt2 = (yc + Length / 2)
        Else
            ypt1 = (yc - Length / 2 - (2 * Krad - t2))
            ypt2 = (yc + Length / 2 - (2 * Krad - t2))
        End If
        ev.DrawLine(DoshPen18, xpt1, ypt1, xpt1, ypt2)
        xpt1 = (xc + t2)
        ' The right face mirrors the left, because there the top diagonal slopes downward, so the
        ' offsets are added.
        If t2 <= Krad1 Then
            ypt1 = (yc - Length / 2 + t2)
            ypt2 = (yc + Length / 2 + t2)
        ElseIf t2 >= 2 * Krad1 Then
            ypt1 = (yc - Length / 2)
            ypt2 = (yc + Length / 2)
        Else
            ypt1 = (yc - Length / 2 + (2 * Krad1 - t2))
            ypt2 = (yc + Length / 2 + (2 * Krad1 - t2))
        End If
        ev.DrawLine(DoshPen18, xpt1, ypt1, xpt1, ypt2)
        ' This line sits a web thickness tW beyond the left slab face, and no matching right line
        ' is drawn.
        t2 = ((sP / 2) + tW)
        xpt1 = (xc - t2)

        If t2 <= Krad Then
            ypt1 = (yc - Length / 2 - t2)
            ypt2 = (yc + Length / 2 - t2)
        ElseIf t2 >= 2 * Krad Then
            ypt1 = (yc - Length / 2)
            ypt2 = (yc + Length / 2)
        Else
            ypt1 = (yc - Length / 2 - (2 * Krad - t2))
            ypt2 = (yc + Length / 2 - (2 * Krad - t2))
        End If
        ev.DrawLine(DoshPen18, xpt1, ypt1, xpt1, ypt2)

        ' Plate lines run straight over the full Length and ignore the break mark; bFPlateBeam1 is
        ' used unscaled.
        If tF > 0 And bF > 0 Then
            'draw the plate on the beam hsr
            xpt1 = xc + bFPlateBeam1 / 2
            ypt1 = (yc - Length / 2)
            ypt2 = (yc + Length / 2)
            ev.DrawLine(Pen, xpt1, ypt1, xpt1, ypt2)

            xpt1 = xc - bFPlateBeam1 / 2
            ev.DrawLine(Pen, xpt1, ypt1, xpt1, ypt2)
        End If


    End Sub

End Module
