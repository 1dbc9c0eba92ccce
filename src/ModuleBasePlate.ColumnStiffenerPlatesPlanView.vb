' Draws the column stiffener plates in plan view for the layout named by the wPlate string,
' working out each plate's top-left corner, width and height and passing them to MainPlate. Sizes
' come from the arguments and from module-level column values such as hPColumn, sPColumn, a11 and
' the hWbox/bFbox/tWbox fields. All of these are model units, multiplied by DrawScale to place
' them around the centre point (Xc, Yc). The branch strings are distinct, so at most one layout is
' drawn; any other wPlate value draws nothing.
Imports BaseClasses
Imports CalculationProcedure
Imports DrawingBase
Imports System.Runtime.InteropServices
Imports SharedModules
Imports System.Math
Imports CalculationProcedure.OverSelectVB6
Imports CalculationProcedure.Loading
Imports CalculationProcedure.GeometryAssembly
Imports CalculationProcedure.fixing
Imports CalculationProcedure.Materials
Imports CalculationProcedure.Plate
Imports CalculationProcedure.Stiffener
Imports CalculationProcedure.BoltsAssembly
Imports CalculationProcedure.Welding
Imports CalculationProcedure.SectionsCatalogue


Partial Module ModuleBasePlate



#Region "General Functions and Procedures"

   
   
    Public Sub DrawColumnStiffenerV2(ByVal ev As Object, ByVal Pen As Object, ByVal Brush As Object, _
                                      ByVal DrawScale As Object, ByVal Xc As Object, ByVal Yc As Object, _
                                     ByVal bSl As Object, ByVal b1Sl As Object, ByVal h1Sl As Object, _
                                      ByVal bSr As Object, ByVal b1Sr As Object, ByVal h1Sr As Object, _
                                      ByVal wPlate As Object, ByVal Dimension As Object)
        Dim yPlate, xPlate, hPlate As Single
        Dim sdist As Single
        ' sdist is a fixed 50-unit gap in model units between a web face and the nearest plate
        ' edge; other layouts scale it to 2.2*sdist (110) or 1.15*sdist (57.5).
        sdist = 50.0#
        hPlate = hPColumn - 2 * tPColumn

        If wPlate = "lwPlate" Then

            ' Subtracting half the scaled height centres the plates vertically on Yc.
            yPlate = Yc - DrawScale * hPlate / 2
            ' The left plate ends sPColumn/2 + sdist left of Xc; e.g. scale 1, Xc 500, sPColumn 10
            ' and bSl 100 give x 345 and a right edge at 445, 50 short of the web face at 495.
            xPlate = Xc - DrawScale * (sPColumn / 2 + bSl + sdist)
            ' The left plate puts b1Sl,h1Sl in the third and fourth value pairs with zeros
            ' elsewhere; the right plate mirrors this with b1Sr,h1Sr in the first and fourth.
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSl, hPlate, 0, 0, b1Sl, h1Sl, _
                      b1Sl, h1Sl, 0, 0, 0, "Yes", Dimension)

            xPlate = Xc + DrawScale * (sPColumn / 2 + sdist)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSr, hPlate, b1Sr, h1Sr, 0, 0, _
                      0, 0, b1Sr, h1Sr, 0, "Yes", Dimension)

        End If

        If wPlate = "rwPlate" Then

            ' rwPlate uses the same placement and arguments as lwPlate.
            yPlate = Yc - DrawScale * hPlate / 2
            xPlate = Xc - DrawScale * (sPColumn / 2 + bSl + sdist)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSl, hPlate, 0, 0, b1Sl, h1Sl, _
                      b1Sl, h1Sl, 0, 0, 0, "Yes", Dimension)

            xPlate = Xc + DrawScale * (sPColumn / 2 + sdist)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSr, hPlate, b1Sr, h1Sr, 0, 0, _
                      0, 0, b1Sr, h1Sr, 0, "Yes", Dimension)

        End If

        Dim bInner, bSl2, bSl3, bSr3 As Single
        ' bInner is the clear gap between two webs a11 apart; the 2IPE and 3IPE branches share it
        ' and the box branch replaces it.
        bInner = a11 - sPColumn

        If wPlate = "lrwPlate2IPE" Then


            yPlate = Yc - DrawScale * hPlate / 2
            xPlate = Xc - DrawScale * (bSl + a11 / 2 + 2.2 * sdist)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSl, hPlate, 0, 0, b1Sl, _
                      h1Sl, b1Sl, h1Sl, 0, 0, 0, "Yes", Dimension)

            ' The inner plate spans -a11/2 + sPColumn/2 to a11/2 - sPColumn/2 about Xc, filling
            ' the gap between webs centred at ±a11/2.
            xPlate = Xc - DrawScale * (a11 / 2 - sPColumn / 2)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bInner, hPlate, b1Sl, h1Sl, _
                      b1Sr, h1Sr, b1Sr, h1Sr, b1Sl, h1Sl, 0, "Yes", Dimension)

            xPlate = Xc + DrawScale * (a11 / 2 + 2.2 * sdist)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSr, hPlate, b1Sr, h1Sr, 0, _
                      0, 0, 0, b1Sr, h1Sr, 0, "Yes", Dimension)

        End If

        If wPlate = "lrwPlate3IPE" Then

            yPlate = Yc - DrawScale * hPlate / 2
            xPlate = Xc - DrawScale * (bSl + 2 * a11 / 3 + 2.2 * sdist)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSl, hPlate, 0, 0, b1Sl, _
                      h1Sl, b1Sl, h1Sl, 0, 0, 0, "Yes", Dimension)

            ' With three sections the webs sit at -a11, 0 and +a11, so the inner plates span
            ' -a11+sPColumn/2 to -sPColumn/2 and sPColumn/2 to a11-sPColumn/2. Only the second one
            ' receives Dimension; the first always gets "No".
            xPlate = Xc - DrawScale * (a11 / 2 + a11 / 2 - sPColumn / 2)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bInner, hPlate, b1Sl, h1Sl, _
                      b1Sr, h1Sr, b1Sr, h1Sr, b1Sl, h1Sl, 0, "Yes", "No")

            xPlate = Xc + DrawScale * (sPColumn / 2)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bInner, hPlate, b1Sl, h1Sl, _
                      b1Sr, h1Sr, b1Sr, h1Sr, b1Sl, h1Sl, 0, "Yes", Dimension)

            xPlate = Xc + DrawScale * (2 * a11 / 3 + 2.2 * sdist)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSr, hPlate, b1Sr, h1Sr, 0, _
                      0, 0, 0, b1Sr, h1Sr, 0, "Yes", Dimension)

        End If

        If wPlate = "lrwPlateBox" Then

            hPlate = hWboxIColumn
            If tWboxImColumn > 0 Then
                ' e.g. bFboxIColumn 400, tWboxImColumn 10 and tWboxIColumn 10 give 200 - 20 = 180
                ' per side.
                bInner = (bFboxIColumn / 2 - (tWboxImColumn / 2 + 3 * tWboxIColumn / 2))

                yPlate = Yc - DrawScale * hWboxIColumn / 2
                xPlate = Xc - DrawScale * (bInner + 1.15 * sdist)
                MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bInner, hPlate, b1Sr, h1Sr, _
                          b1Sl, h1Sl, b1Sl, h1Sl, b1Sr, h1Sr, 0, "Yes", Dimension)

                xPlate = Xc + DrawScale * (1.15 * sdist)
                MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bInner, hPlate, b1Sl, _
                          h1Sl, b1Sr, h1Sr, b1Sr, h1Sr, b1Sl, h1Sl, 0, "Yes", Dimension)
            Else
                ' With no middle web, a single plate of width bFboxIColumn - 3*tWboxIColumn is
                ' centred on Xc.
                bInner = bFboxIColumn - 3 * tWboxIColumn

                yPlate = Yc - DrawScale * hWboxIColumn / 2
                xPlate = Xc - DrawScale * bInner / 2
                MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bInner, hPlate, b1Sr, h1Sr, _
                          b1Sl, h1Sl, b1Sl, h1Sl, b1Sr, h1Sr, 0, "Yes", Dimension)
            End If
        End If

        If wPlate = "lrwPlateI" Then
            hPlate = hWboxIColumn

            yPlate = Yc - DrawScale * hPlate / 2
            ' The plates sit sdist beyond each face of a web of thickness tWboxImColumn.
            xPlate = Xc - DrawScale * (bSl + tWboxImColumn / 2 + sdist)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSl, hPlate, 0, 0, b1Sl, _
                      h1Sl, b1Sl, h1Sl, 0, 0, 0, "Yes", Dimension)

            xPlate = Xc + DrawScale * (tWboxImColumn / 2 + sdist)
            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSr, hPlate, b1Sr, h1Sr, 0, _
                      0, 0, 0, b1Sr, h1Sr, 0, "Yes", Dimension)

        End If

        If wPlate = "lrwPlatePlusI" Then
            ' The plus layout draws one square plate centred on (Xc, Yc), with a side of half the
            ' web depth less half the middle thickness; e.g. 400 and 10 give 195. bSl3 = bSr3 is
            ' half the difference between hWboxIColumn and bFboxIColumn, e.g. 100 for 400 and 200.
            hPlate = hWboxIColumn / 2 - tWboxImColumn / 2
            bSl2 = hPlate
            bSl3 = (hWboxIColumn - bFboxIColumn) / 2
            bSr3 = bSl3

            yPlate = Yc - DrawScale * bSl2 / 2
            xPlate = Xc - DrawScale * hPlate / 2

            MainPlate(ev, Pen, Brush, DrawScale, xPlate, yPlate, bSl2, hPlate, bSl3, bSr3, b1Sl, h1Sl, b1Sl, h1Sl, b1Sl, h1Sl, _
                  0, "Yes", Dimension)

        End If


    End Sub

#End Region

End Module
