' Draws the stiffener plates inside a column cross-section by working out each plate's corner and
' size, then passing them to MainPlate. The layout depends on the column type. The reference point
' (Xc, Yc) is shifted by each dimension times DrawScale. The column sizes come from module-level
' values such as hPColumn, tPColumn, sPColumn, a11 and the box fields, so these must be set before
' the call. For IPB columns, the value of BeamColumnConnection14's rotation control also moves the
' plates.
Partial Module ModuleConnections

    Public Sub DrawColumnStiffenerH(ByVal ev As Object, ByVal Pen As Object, ByVal Brush As Object, ByVal DrawScale As Object, ByVal Xc As Object,
    ByVal Yc As Object, ByVal bSl As Object, ByVal b1Sl As Object, ByVal h1Sl As Object, ByVal tSl As Object, ByVal bSr As Object,
    ByVal b1Sr As Object, ByVal h1Sr As Object, ByVal tSr As Object, ByVal TypeColumn As Object, ByVal Dimension As Object)

        Dim c As Single
        Dim ex As Single, ey As Single, eg As Single, eh As Single

        ' Clearance of 4 kept between every plate edge and the flange or web it faces.
        Dim e As Single = 4 / 1

        Dim ho As Single
        ho = hPColumn - (2 * tPColumn) - (2 * e)

        'H profile
        If TypeColumn = "IPB" Then

            ' Centres the plate length ho on Xc.
            ex = Xc - (DrawScale * ho / 2)

            ' A thickness of zero skips the plate.
            If tSr > 0 Then 'Right Stiffener
                ' At 0 degrees the web plate thickness tWPlateColumn is added on the right side;
                ' at 180 degrees it moves to the left side.
                If BeamColumnConnection14.Rotate23NumericUpDown180.Value = 0 Then
                    ey = Yc - (DrawScale * (bSr + sPColumn / 2 + tWPlateColumn + e))
                End If
                If BeamColumnConnection14.Rotate23NumericUpDown180.Value = 180 Then
                    ey = Yc - (DrawScale * (bSr + sPColumn / 2 + e))
                End If
                ' The right plate passes zeros in the first four cut slots and its own h1Sr/b1Sr
                ' in the last four; the left plate reverses this.
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, bSr, 0, 0, 0, 0, h1Sr, b1Sr, h1Sr, b1Sr, tSr, "Yes", "No")
            End If
            If tSl > 0 Then 'Left Stiffener
                If BeamColumnConnection14.Rotate23NumericUpDown180.Value = 0 Then
                    ey = Yc + (DrawScale * (sPColumn / 2 + e))
                End If
                If BeamColumnConnection14.Rotate23NumericUpDown180.Value = 180 Then
                    ey = Yc + (DrawScale * (sPColumn / 2 + tWPlateColumn + e))
                End If
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, bSl, h1Sl, b1Sl, h1Sl, b1Sl, 0, 0, 0, 0, tSl, "Yes", "No")
            End If
        End If
        ' Clear width between two webs a11 apart, less one web thickness and both clearances. It
        ' is used by 2IPE and 3IPE, and BOX overwrites it.
        c = a11 - sPColumn - (2 * e)
        'Two I profile
        If TypeColumn = "2IPE" Then
            ex = Xc - (DrawScale * ho / 2)
            If tSr > 0 Then 'Right Stiffener
                ey = Yc - (DrawScale * (sPColumn / 2 + tWPlateColumn + bSr + a11 / 2 + e))
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, bSr, 0, 0, 0, 0, h1Sr, b1Sr, h1Sr, b1Sr, tSr, "Yes", "No")
            End If
            If tSl > 0 Then 'Left Stiffener
                ey = Yc + (DrawScale * (sPColumn / 2 + tWPlateColumn + a11 / 2 + e))
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, bSl, h1Sl, b1Sl, h1Sl, b1Sl, 0, 0, 0, 0, tSl, "Yes", "No")
            End If
            ' Middle plate between the two sections, with cut values from both sides and thickness
            ' 0.
            ey = Yc - (DrawScale * (a11 / 2 - sPColumn / 2 - e))
            MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, c, h1Sr, b1Sr, h1Sr, b1Sr, h1Sl, b1Sl, h1Sl, b1Sl, 0, "Yes", "No")
        End If
        If TypeColumn = "3IPE" Then
            ' Equals Xc - DrawScale*ho/2, because hPColumn/2 - tPColumn - e is ho/2.
            ex = Xc - DrawScale * ((hPColumn / 2) - tPColumn - e)
            If tSr > 0 Then 'Right Stiffener 
                ey = Yc - (DrawScale * (sPColumn / 2 + tWPlateColumn + bSr + a11 + e))
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, bSr, 0, 0, 0, 0, h1Sr, b1Sr, h1Sr, b1Sr, tSr, "Yes", "No")
            End If
            If tSl > 0 Then 'Left Stiffener
                ey = Yc + (DrawScale * (sPColumn / 2 + tWPlateColumn + a11 + e))
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, bSl, h1Sl, b1Sl, h1Sl, b1Sl, 0, 0, 0, 0, tSl, "Yes", "No")
            End If
            ' For three sections, two inner plates of width c fill the gaps on either side of the
            ' middle section.
            ey = Yc - DrawScale * (a11 - (sPColumn / 2) - e)
            MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, c, h1Sr, b1Sr, h1Sr, b1Sr, h1Sr, b1Sr, h1Sr, b1Sr, 0, "Yes", "No")
            ey = Yc + DrawScale * (sPColumn / 2 + e)
            MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, c, h1Sl, b1Sl, h1Sl, b1Sl, h1Sl, b1Sl, h1Sl, b1Sl, 0, "Yes", "No")
        End If
        'Box profile
        If TypeColumn = "BOX" Then 'BOX
            ' Box plate length is the web depth less both clearances.
            ho = hWboxIColumn - 2 * e
            If tWboxImColumn > 0 Then
                ' With a middle web there are two cells. For bF 400, tW 10, tWm 12: c = 200 - (6 +
                ' 15 + 8) = 171.
                c = bFboxIColumn / 2 - (tWboxImColumn / 2 + 3 * tWboxIColumn / 2 + 2 * e)
                ex = Xc - (DrawScale * (hWboxIColumn / 2 - e))
                ey = Yc - (DrawScale * (bFboxIColumn / 2 - 3 * tWboxIColumn / 2 - e))
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, c, h1Sr, b1Sr, h1Sr, b1Sr, h1Sl, b1Sl, h1Sl, b1Sl, 0, "Yes", "No")
                ey = Yc + DrawScale * (tWboxImColumn / 2 + e)
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, c, h1Sl, b1Sl, h1Sl, b1Sl, h1Sr, b1Sr, h1Sr, b1Sr, 0, "Yes", "No")
            Else
                ' Without a middle web a single plate spans the full inside width.
                c = bFboxIColumn - (3 * tWboxIColumn + 2 * e)
                ex = Xc - (DrawScale * (hWboxIColumn / 2 - e))
                ey = Yc - (DrawScale * (bFboxIColumn / 2 - 3 * tWboxIColumn / 2 - e))
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, c, h1Sl, b1Sl, h1Sl, b1Sl, h1Sr, b1Sr, h1Sr, b1Sr, 0, "Yes", "No")
            End If
        End If
        'Single I profile
        ho = hWboxIColumn - 2 * e
        If TypeColumn = "I" Then
            ex = Xc - (DrawScale * ho / 2)
            If tSr > 0 Then 'Rightstiffener
                ey = Yc - (DrawScale * (bSr + tWboxImColumn / 2 + e))
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, bSr, 0, 0, 0, 0, h1Sr, b1Sr, h1Sr, b1Sr, tSr, "Yes", "No")
            End If
            If tSl > 0 Then 'Leftstiffener
                ey = Yc + (DrawScale * (tWboxImColumn / 2 + e))
                MainPlate(ev, Pen, Brush, DrawScale, ex, ey, ho, bSl, h1Sl, b1Sl, h1Sl, b1Sl, 0, 0, 0, 0, tSl, "Yes", "No")
            End If
        End If
        If TypeColumn = "PlusI" Then
            ' Four quadrant plates, each square with side c = ho. For hW 400, tWm 12: 200 - 6 - 8
            ' = 186.
            ho = hWboxIColumn / 2 - tWboxImColumn / 2 - (2 * e)
            c = ho
            ' Cut size eg is half of hW - bF - 2e. For hW 400, bF 200: (400 - 200 - 8)/2 = 96.
            eg = (hWboxIColumn - bFboxIColumn - 2 * e) / 2
            eh = eg
            ey = Yc - (DrawScale * (hWboxIColumn / 2 - e))
            ex = Xc - (DrawScale * (c + tWboxImColumn / 2 + e))
            ' The eg/eh pair takes a different slot pair in each of the four calls, one per
            ' quadrant. All other cut slots get b1Sl/h1Sl.
            MainPlate(ev, Pen, Brush, DrawScale, ex, ey, c, ho, eg, eh, b1Sl, h1Sl, b1Sl, h1Sl, b1Sl, h1Sl, 0, "Yes", "No")
            ey = Yc + DrawScale * (tWboxImColumn / 2 + e)
            ex = Xc - (DrawScale * (c + tWboxImColumn / 2 + e))
            MainPlate(ev, Pen, Brush, DrawScale, ex, ey, c, ho, b1Sl, h1Sl, b1Sl, h1Sl, b1Sl, h1Sl, eg, eh, 0, "Yes", "No")
            ey = Yc - (DrawScale * (hWboxIColumn / 2 - e))
            ' The right-hand quadrants start just past the middle web's half-thickness plus the
            ' clearance.
            ex = Xc + DrawScale * (tWboxImColumn / 2 + e)
            MainPlate(ev, Pen, Brush, DrawScale, ex, ey, c, ho, b1Sl, h1Sl, eg, eh, b1Sl, h1Sl, b1Sl, h1Sl, 0, "Yes", "No")
            ey = Yc + DrawScale * (tWboxImColumn / 2 + e)
            ex = Xc + DrawScale * (tWboxImColumn / 2 + e)
            MainPlate(ev, Pen, Brush, DrawScale, ex, ey, c, ho, b1Sl, h1Sl, b1Sl, h1Sl, eg, eh, b1Sl, h1Sl, 0, "Yes", "No")
        End If

    End Sub

End Module
