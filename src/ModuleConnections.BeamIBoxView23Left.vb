' Draws a left-hand view of an I-beam that ends in a box stiffener and link plates, using the
' Graphics-style object passed in as ev. The routine first scales the section sizes and the notch
' length by DrawScale. It then builds corner points, draws the plate and weld outlines, fills the
' beam profile, and finally draws the flange lines. Besides its parameters, it reads and writes
' several values that are not declared in the method (lx, x15 to y20, t2, Beam3l2, Beam3XGap,
' Space1Left, bBeam1, DoshPen18).
Partial Module ModuleConnections


    ''' <summary>
    ''' The parameters carry no type, so they are late-bound Objects, and arithmetic on them is
    ''' resolved at run time. xc and yc are the break end of the beam on its centreline, and START =
    ''' xc + Length is the far end.
    ''' </summary>
    Public Sub DrawBeamIBox23HL(ByVal ev, ByVal DrawPlatForm, ByVal Pen, ByVal Brush, ByVal xc, ByVal yc, ByVal bP, ByVal sP, ByVal tW, ByVal Length, ByVal K, ByVal Alpha, ByVal DrawScale)


        Dim Krad1 As Single
        Dim Krad As Single

        ' K becomes the break-line offset in drawing units. Because bP, sP and tW are passed
        ' ByVal, rescaling them here changes only the local copies.
        Krad = CSng(K * DrawScale)
        Krad1 = CSng(K * DrawScale)
        bP = bP * DrawScale
        sP = sP * DrawScale
        tW = tW * DrawScale
        Dim l2 As Single = DrawScale * Beam3l2
        ' lx is assigned, not declared, here, so its value outlives this call.
        lx = CSng(DrawScale * (Beam3XGap + Space1Left))
        Dim START As Single = xc + Length

        Dim BoltYPosTop As Single
        Dim BoltYPosBot As Single

        'Added to work out from centreline
        BoltYPosTop = yc - sP / 2

        'Stiffener weld line works from centreline of bolt group
        Dim x1Top, StartNewTop, StartNewBotT, y1Top As Single
        ' Stiffener line x. For example, with START = 200, bBeam1 = 100 and lx = 30, x1Top = 200 -
        ' 50 + 30 = 180.
        x1Top = START - bBeam1 / 2 + lx
        y1Top = BoltYPosTop
        StartNewTop = x1Top
        BoltYPosBot = yc + sP / 2
        StartNewBotT = START
        Dim y1Bot As Single
        y1Bot = BoltYPosBot

        'Notch line - works horizontal from top 
        Dim x1Ntop, y1Ntop As Single
        ' The notch starts l2 back from START. With l2 = 40 and START = 200, x1Ntop = 160.
        x1Ntop = START - l2
        y1Ntop = y1Top

        Dim StartNewtop2 As Single = x1Ntop

        Dim ycT As Single = yc - bP / 2
        Dim xcLT, ycLT As Single
        xcLT = xc
        ycLT = ycT

        Dim xcTL, xcBL, ycTL, ycBL As Single
        xcTL = xc
        ' These four points form the zigzag break symbol at xc, offset by Krad and 2·Krad either
        ' side of the centreline.
        ycTL = yc - (2 * Krad)
        xcBL = xc + Krad
        ycBL = yc - Krad

        Dim xcTR, xcBR, ycTR, ycBR As Single
        xcTR = xc - Krad
        ycTR = yc + Krad
        xcBR = xc
        ycBR = yc + 2 * Krad

        Dim xcLB, ycB, xcRB, ycRB, xcRT, ycRT As Single

        xcLB = xc
        ycB = yc + bP / 2

        xcRB = StartNewtop2
        ycRB = ycB

        xcRT = x1Ntop
        ycRT = yc + sP / 2

        ' These are set before the clamp below, so Pt15 and Pt16 keep the unclamped START - l2.
        x15 = START - l2
        y15 = ycT
        x16 = x15
        y16 = ycRB
        x17 = START
        y17 = ycT
        x18 = START
        y18 = ycRB
        x19 = x1Top
        y19 = ycT
        x20 = x1Top
        y20 = ycRB

        ' Stops the notch from passing the stiffener line. With l2 = 10, x1Ntop = 190 > 180, so
        ' the notch x and both notch-side profile points move to 180.
        If x1Ntop > x1Top Then
            x1Ntop = x1Top
            StartNewtop2 = x1Top
            xcRT = x1Top
            xcRB = x1Top
        End If
        '
        '
        '   DRAW 
        '
        Dim Pt1, Pt1T, Pt1B, Pt1Nxt, Pt1NB, Pt2, Pt3, Pt4, Pt5, Pt6, Pt7, PtS, Pt9, Pt10 As Point
        Dim Pt15, Pt16, Pt17, Pt18, Pt19, Pt20 As Point

        Pt1 = New Point(START, BoltYPosTop)
        Pt1T = New Point(x1Top, y1Top)
        Pt1B = New Point(StartNewTop, BoltYPosBot)
        Pt2 = New Point(StartNewBotT, y1Bot)
        Pt1Nxt = New Point(x1Ntop, y1Ntop)
        Pt1NB = New Point(StartNewtop2, ycT)
        Pt3 = New Point(xcLT, ycLT)

        Pt7 = New Point(xcTL, ycTL)
        Pt9 = New Point(xcBL, ycBL)
        PtS = New Point(xcTR, ycTR)
        Pt10 = New Point(xcBR, ycBR)
        Pt4 = New Point(xcLB, ycB)
        Pt6 = New Point(xcRB, ycRB)
        Pt5 = New Point(xcRT, ycRT)

        Pt15 = New Point(x15, y15)
        Pt16 = New Point(x16, y16)
        Pt17 = New Point(x17, y17)
        Pt18 = New Point(x18, y18)
        Pt19 = New Point(x19, y19)
        Pt20 = New Point(x20, y20)
        ev.DrawLine(DoshPen18, Pt15, Pt16)

        '
        '  weld to stiffener bottom
        '

        Dim Outline3(3) As Point
        Outline3(0) = Pt18
        Outline3(1) = Pt6
        Outline3(2) = Pt1NB
        Outline3(3) = Pt17
        ' Region between the notch edge and START, across the full section depth.
        ev.DrawPolygon(DoshPen18, Outline3)

        Dim Outline7(7) As Point
        Outline7(0) = Pt1NB
        Outline7(1) = Pt3
        Outline7(2) = Pt7
        Outline7(3) = Pt9
        Outline7(4) = PtS
        Outline7(5) = Pt10
        Outline7(6) = Pt4
        Outline7(7) = Pt6
        ' Beam profile, from the notch edge along the top flange, down the break zigzag, and back
        ' along the bottom flange. It is filled first so that the outline stays visible on top.
        ev.FillPolygon(Brush, Outline7)
        ev.DrawPolygon(Pen, Outline7)


        'Draws outline of top link plate
        Dim Outline(3) As Point
        Outline(0) = Pt1
        Outline(1) = Pt1T
        Outline(2) = Pt1B
        Outline(3) = Pt2
        ev.DrawPolygon(DoshPen18, Outline)

        'Draws outline of bottom link plate
        Dim Outline2(3) As Point
        Outline2(0) = Pt19
        Outline2(1) = Pt1NB
        Outline2(2) = Pt6
        Outline2(3) = Pt20
        ev.FillPolygon(Brush, Outline2)
        ev.DrawPolygon(Pen, Outline2)

        'Draw Box Stiffener Notches
        Dim OutlineSt1(3) As Point
        ' Notch outline, from the stiffener line at ±sP/2 to the notch x.
        OutlineSt1(0) = Pt1T
        OutlineSt1(1) = Pt1Nxt
        OutlineSt1(2) = Pt5
        OutlineSt1(3) = Pt1B
        ev.DrawPolygon(Pen, OutlineSt1)

        '
        '  Draw beam
        '
        Dim yLine, xStart, xEnd As Single

        ' t2 is half of sP and sets where the two lines sit, above and below the centreline.
        t2 = sP / 2

        yLine = yc - t2
        ' Ends the line where it meets the break edge at y = yc - t2. With K = 10 and t2 = 15,
        ' xEnd = xc + 5. With t2 = 5 it is also xc + 5, and with t2 = 25 it is xc.
        If t2 <= Krad Then
            xStart = x1Ntop
            xEnd = xcLT + (sP / 2)
        ElseIf t2 >= 2 * Krad Then
            xStart = x1Ntop
            xEnd = xcLT
        Else
            xStart = x1Ntop
            xEnd = xcLT + (2 * Krad - t2)


        End If

        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        yLine = yc + t2
        ' Mirror of the upper case, with the offsets subtracted because the zigzag bends the other
        ' way below the centreline.
        If t2 <= Krad1 Then
            xStart = x1Ntop
            xEnd = xcLT - (sP / 2)
        ElseIf t2 >= 2 * Krad1 Then
            xStart = x1Ntop
            xEnd = xcLT
        Else
            xStart = x1Ntop
            xEnd = xcLT - (2 * Krad - t2)
        End If

        ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

        ' Nothing is drawn when tW is zero or negative. The lines at tW inside each flange face
        ' span three x ranges, and only the part between the stiffener line and the notch uses
        ' Pen.
        If tW > 0 Then        'tW= Extra thickness below bottom of beam flange
            yLine = yc - bP / 2 + tW
            xStart = x1Ntop
            xEnd = xcLT
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = StartNewBotT
            xEnd = StartNewTop
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x1Top
            xEnd = x1Ntop
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)

            '   Bottom flange shape
            yLine = yc + bP / 2 - tW
            xStart = x1Ntop
            xEnd = xcLT
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = StartNewBotT
            xEnd = StartNewTop
            ev.DrawLine(DoshPen18, xStart, yLine, xEnd, yLine)

            xStart = x1Top
            xEnd = x1Ntop
            ev.DrawLine(Pen, xStart, yLine, xEnd, yLine)
        End If

    End Sub
End Module
