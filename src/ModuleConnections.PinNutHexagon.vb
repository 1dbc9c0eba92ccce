' Draws a nut symbol centred on (xc, yc): the bolt diameter is scaled, then a flat-topped regular
' hexagon is filled and outlined, and a small cross and a circle of the scaled bolt diameter are
' drawn over it. Each call overwrites the module-level BoltSize.
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Drawing.Text
Imports System.Drawing.Imaging

Partial Module ModuleConnections
    Public BoltSize As Single


    Public Sub DrawPinNut(ByVal ev, ByVal DrawPlatForm, ByVal DrawScale, ByVal xc, ByVal yc, ByVal Pen, ByVal Brush, ByVal BoltDiameter, ByVal Body)
        'get the diameter of the bolts and use it to compute for the length of the bolt shaft
        BoltDiameter *= DrawScale
        ' BoltSize is the hexagon's corner-to-corner width, 2.25 scaled diameters.
        BoltSize = 2.25 * BoltDiameter
        Dim p As Point()
        Dim L As Single = 0.25 * BoltSize
        ' 0.433 is about √3/4, the half-height of a regular hexagon whose corners sit BoltSize/2
        ' from the centre; a scaled diameter of 8 gives BoltSize 18, L 4.5 and W about 7.79.
        Dim W As Single = 0.433 * BoltSize
        Dim PL As New Point() 'left
        Dim PR As New Point()
        Dim PT As New Point() 'top
        Dim PM As New Point() 'mid

        Dim PA As New Point() 'most
        Dim PB As New Point() 'most

        Dim BoltRect As Rectangle

        Dim xl, yl, xr, yr, xt, yt, xm, ym As Single
        Dim xa, ya, xb, yb As Single

        'line mark 1
        xl = xc - L
        yl = yc - W
        xr = xc + L
        yr = yc - W
        xt = xc + 2 * L
        yt = yc
        xm = xc + L
        ym = yc + W
        'line mark 2
        xa = xc - L
        ya = yc + W
        xb = xc - 2 * L
        yb = yc

        'part 1
        PL = New Point(CInt(xl), CInt(yl))
        PR = New Point(CInt(xr), CInt(yr))
        PT = New Point(CInt(xt), CInt(yt))
        PM = New Point(CInt(xm), CInt(ym))

        PA = New Point(CInt(xa), CInt(ya))
        PB = New Point(CInt(xb), CInt(yb))

        ' The vertices run in order around the hexagon, starting at the top-left, so the outline
        ' does not cross itself.
        p = {PL, PR, PT, PM, PA, PB}
        'Base line
        ev.FillPolygon(Brush, p)
        ev.DrawPolygon(Pen, p)
        'shaft
        ev.DrawLine(Pen04, xc - L / 2, yc, xc + L / 2, yc)
        ev.DrawLine(Pen04, xc, yc - L / 2, xc, yc + L / 2)
        'draw the bolt
        BoltRect = New Rectangle(xc - BoltDiameter / 2, yc - BoltDiameter / 2, BoltDiameter, BoltDiameter)
        ev.DrawEllipse(DoshPen18, BoltRect)
    End Sub

End Module
