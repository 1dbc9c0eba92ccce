Partial Module ModuleConnections

#Region "Column Stiffeners"

    ''' <summary>
    ''' Draws the column stiffeners in plan view at DrawScale around the column centre (Xc, Yc).
    ''' Nothing is drawn when t is zero or negative, or when TypeColumn matches no layout.
    ''' </summary>
    Sub DrawColumnStiffenerV(ByVal ev, ByVal Pen, ByVal Brush, ByVal DrawScale, ByVal Xc, ByVal Yc, ByVal bSl, ByVal b1Sl, ByVal h1Sl, ByVal bSr, ByVal b1Sr, ByVal h1Sr, ByVal t, ByVal TypeColumn, ByVal Dimension)
        ' Positions are converted to drawing units here, while plate sizes go to MainPlate
        ' unscaled together with DrawScale.
        Dim xStart As Single, yStart As Single, wPlateHeight As Single, e As Single, d As Single

        ' t only gates drawing; it is not passed on to MainPlate.
        If t > 0 Then
            ' e is the clearance kept between each plate edge and the adjacent web or flange,
            ' applied on both sides.
            e = 4

            wPlateHeight = ModuleBasePlate.hPColumn - 2.0! * ModuleBasePlate.tPColumn - 2.0! * e

            ' Left stiffener
            ' Check column type
            If TypeColumn = "IPB" Then
                yStart = Yc - DrawScale * (ModuleBasePlate.hPColumn / 2.0! - ModuleBasePlate.tPColumn - e)
                ' The left plate ends e short of the web face at sPColumn/2, so its left edge lies
                ' a further bSl out.
                xStart = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2.0! + bSl + e)
                ' Of the four corner-cut pairs, the left plate fills the second and third and the
                ' right plate the first and fourth, giving mirrored cuts.
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, bSl, wPlateHeight, 0, 0, b1Sl, h1Sl, _
                    b1Sl, h1Sl, 0, 0, 0, "Yes", Dimension)
                ' Unlike the left side, the right plate's offset also adds tWPlateColumn.
                xStart = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2.0! + ModuleBasePlate.tWPlateColumn + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, bSr, wPlateHeight, b1Sr, h1Sr, 0, 0, _
                    0, 0, b1Sr, h1Sr, 0, "Yes", Dimension)
            End If
            ' Width of a plate filling the gap between two webs a11 apart, less the web
            ' half-thicknesses and a clearance at each end; Box and PlusI overwrite it.
            d = ModuleBasePlate.a11 - ModuleBasePlate.sPColumn - 2.0! * e
            If TypeColumn = "2IPE" Then
                yStart = Yc - DrawScale * (ModuleBasePlate.hPColumn / 2.0! - ModuleBasePlate.tPColumn - e)
                ' Outer plates sit beyond the two sections centred at plus and minus a11/2.
                xStart = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2.0! + ModuleBasePlate.tWPlateColumn + bSl + ModuleBasePlate.a11 / 2.0! + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, bSl, wPlateHeight _
                       , 0, 0, b1Sl, h1Sl, b1Sl, h1Sl, 0, 0, 0, "Yes", Dimension)

                xStart = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2.0! + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 / 2.0! + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, bSr, wPlateHeight, b1Sr, h1Sr _
                       , 0, 0, 0, 0, b1Sr, h1Sr, 0, "Yes", Dimension)

                yStart = Yc - DrawScale * (ModuleBasePlate.hPColumn / 2.0! - ModuleBasePlate.tPColumn - e)
                ' The centre plate starts at Xc - a11/2 + sPColumn/2 + e; for a11 200, sPColumn 10
                ' and e 4 that is Xc - 91, and width d = 182 ends it at Xc + 91, symmetric.
                xStart = Xc - DrawScale * (ModuleBasePlate.a11 / 2.0! - ModuleBasePlate.sPColumn / 2.0! - e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                       , b1Sl, h1Sl, b1Sr, h1Sr, b1Sr, h1Sr, b1Sl, h1Sl, 0, "Yes", Dimension)
            End If


            If TypeColumn = "3IPE" Then
                yStart = Yc - DrawScale * (ModuleBasePlate.hPColumn / 2.0! - ModuleBasePlate.tPColumn - e)
                ' The sections sit at -a11, 0 and +a11, and the outer plates lie beyond the two
                ' end ones.
                xStart = Xc - DrawScale * (ModuleBasePlate.sPColumn / 2.0! + ModuleBasePlate.tWPlateColumn + bSl + ModuleBasePlate.a11 + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, bSl, wPlateHeight _
                        , 0, 0, b1Sl, h1Sl, b1Sl, h1Sl, 0, 0, 0, "Yes", Dimension)
                xStart = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2.0! + ModuleBasePlate.tWPlateColumn + ModuleBasePlate.a11 + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, bSr, wPlateHeight, b1Sr, h1Sr _
                        , 0, 0, 0, 0, b1Sr, h1Sr, 0, "Yes", Dimension)
                ' Two inner plates of width d fill the gaps on either side of the middle section,
                ' each e clear of both webs.
                xStart = Xc - DrawScale * (ModuleBasePlate.a11 - ModuleBasePlate.sPColumn / 2.0! - e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                        , b1Sl, h1Sl, b1Sr, h1Sr, b1Sr, h1Sr, b1Sl, h1Sl, 0, "Yes", Dimension)
                xStart = Xc + DrawScale * (ModuleBasePlate.sPColumn / 2.0! + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                        , b1Sl, h1Sl, b1Sr, h1Sr, b1Sr, h1Sr, b1Sl, h1Sl, 0, "Yes", Dimension)
            End If

            If TypeColumn = "Box" Then
                ' Plates start e from hWboxIColumn/2 with no flange thickness subtracted, unlike
                ' the rolled-section layouts.
                wPlateHeight = ModuleBasePlate.hWboxIColumn - 2.0! * e
                ' A positive tWboxImColumn means a middle web, which splits the interior into two
                ' plates.
                If ModuleBasePlate.tWboxImColumn > 0 Then
                    ' Each half runs from e inside the line bFboxIColumn/2 - 3·tWboxIColumn/2 to e
                    ' short of the middle web, so the left one ends at Xc - tWboxImColumn/2 - e.
                    d = ModuleBasePlate.bFboxIColumn / 2.0! - (ModuleBasePlate.tWboxImColumn / 2.0! + 3.0! * ModuleBasePlate.tWboxIColumn / 2.0! + 2.0! * e)
                    yStart = Yc - DrawScale * (ModuleBasePlate.hWboxIColumn / 2.0! - e)
                    xStart = Xc - DrawScale * (ModuleBasePlate.bFboxIColumn / 2.0! - 3.0! * ModuleBasePlate.tWboxIColumn / 2.0! - e)
                    Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                        , b1Sr, h1Sr, b1Sl, h1Sl, b1Sl, h1Sl, b1Sr, h1Sr, 0, "Yes", Dimension)

                    ' Mirror of the left plate, with the Sl and Sr corner-cut pairs swapped.
                    xStart = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2.0! + e)
                    Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                        , b1Sl, h1Sl, b1Sr, h1Sr, b1Sr, h1Sr, b1Sl, h1Sl, 0, "Yes", Dimension)
                Else
                    ' With no middle web, a single plate spans the whole interior between the
                    ' outer web lines.
                    d = ModuleBasePlate.bFboxIColumn - (3.0! * ModuleBasePlate.tWboxIColumn + 2.0! * e)
                    yStart = Yc - DrawScale * (ModuleBasePlate.hWboxIColumn / 2.0! - e)
                    xStart = Xc - DrawScale * (ModuleBasePlate.bFboxIColumn / 2.0! - 3.0! * ModuleBasePlate.tWboxIColumn / 2.0! - e)
                    Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                        , b1Sr, h1Sr, b1Sl, h1Sl, b1Sl, h1Sl, b1Sr, h1Sr, 0, "Yes", Dimension)
                End If
            End If
            If TypeColumn = "I" Then
                wPlateHeight = ModuleBasePlate.hWboxIColumn - 2.0! * e
                yStart = Yc - DrawScale * (ModuleBasePlate.hWboxIColumn / 2.0! - e)
                ' The two plates flank the web of thickness tWboxImColumn, each kept e from it.
                xStart = Xc - DrawScale * (bSl + ModuleBasePlate.tWboxImColumn / 2.0! + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, bSl, wPlateHeight _
                      , 0, 0, b1Sl, h1Sl, b1Sl, h1Sl, 0, 0, 0, "Yes", Dimension)

                xStart = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2.0! + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, bSr, wPlateHeight, b1Sr, h1Sr _
                        , 0, 0, 0, 0, b1Sr, h1Sr, 0, "Yes", Dimension)
            End If

            If TypeColumn = "PlusI" Then
                ' Four square plates whose side is half the web depth less half the middle web and
                ' two clearances; for hWboxIColumn 400 and tWboxImColumn 10 this gives 200 - 5 - 8
                ' = 187.
                wPlateHeight = ModuleBasePlate.hWboxIColumn / 2.0! - ModuleBasePlate.tWboxImColumn / 2.0! - 2.0! * e
                d = wPlateHeight
                Dim bl As Single
                Dim hl As Single
                ' Equal-leg corner cut; with bFboxIColumn 200 in the example above it is (400 -
                ' 200 - 8)/2 = 96.
                bl = (ModuleBasePlate.hWboxIColumn - ModuleBasePlate.bFboxIColumn - 2.0! * e) / 2.0!
                hl = bl
                yStart = Yc - DrawScale * (ModuleBasePlate.hWboxIColumn / 2.0! - e)
                xStart = Xc - DrawScale * (d + ModuleBasePlate.tWboxImColumn / 2.0! + e)
                ' Each quadrant puts the bl cut in a different slot (first here, then fourth,
                ' second and third), while the other slots take b1Sl and h1Sl.
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                        , bl, hl, b1Sl, h1Sl, b1Sl, h1Sl, b1Sl, h1Sl, 0, "Yes", Dimension)
                ' The bottom row starts tWboxImColumn/2 + e from the centre line, the same gap at
                ' which a top-row plate of height d ends.
                yStart = Yc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2.0! + e)
                xStart = Xc - DrawScale * (d + ModuleBasePlate.tWboxImColumn / 2.0! + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                        , b1Sl, h1Sl, b1Sl, h1Sl, b1Sl, h1Sl, bl, hl, 0, "Yes", Dimension)

                yStart = Yc - DrawScale * (ModuleBasePlate.hWboxIColumn / 2.0! - e)
                xStart = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2.0! + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                        , b1Sl, h1Sl, bl, hl, b1Sl, h1Sl, b1Sl, h1Sl, 0, "Yes", Dimension)

                yStart = Yc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2.0! + e)
                xStart = Xc + DrawScale * (ModuleBasePlate.tWboxImColumn / 2.0! + e)
                Call ModuleBasePlate.MainPlate(ev, Pen, Brush, DrawScale, xStart, yStart, d, wPlateHeight _
                        , b1Sl, h1Sl, b1Sl, h1Sl, bl, hl, b1Sl, h1Sl, 0, "Yes", Dimension)

            End If

        End If
    End Sub
#End Region
End Module
