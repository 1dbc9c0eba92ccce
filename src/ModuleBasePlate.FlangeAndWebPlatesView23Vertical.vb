' Draws the flange and web plates of a vertical view around a centre point (xc, yc), each as a
' filled and outlined rectangle scaled by DrawScale, with weld marks added through Welding_1 and
' Welding_2. Flanges sit hP/2 above and below the centre, and webs sit sP/2 left or right of it.
' Weld reach and weld size are fixed fractions of the plate thickness. Welding_2 is called before
' each fill, so the plate paints over any part of it that overlaps.
Option Explicit On

Imports System.Math
Partial Module ModuleBasePlate

    'Module Variables
#Region "Basic Geometry Functions"

    Public Sub DrawFPlateV(ByVal ev, ByVal Pen, ByVal Br, ByVal xc, _
        ByVal yc, ByVal bF, ByVal tF, ByVal hP, ByVal DrawScale, ByVal Weld)
        ' Zero or negative width or thickness draws nothing.
        If bF > 0 And tF > 0 Then
            Dim x, y, weldLength, weldSize As Single
            x = xc - DrawScale * (bF) / 2
            ' Example: yc=300, hP=100, tF=10, DrawScale=2 gives y=180, so the top plate's lower
            ' face lands at 200, hP/2 above the centre.
            y = yc - DrawScale * (hP / 2 + tF)
            ' For tF=12, the welds reach 6 past the plate, and the weld size is 2.
            weldLength = tF / 2
            weldSize = tF / 6
            Call Welding_2(ev, Pen16, DrawScale * weldSize, x - (DrawScale * weldLength), y - (DrawScale * weldLength), _
                 DrawScale * (bF + 2 * (weldLength)), DrawScale * (weldLength + tF), Weld, 45)
            ev.fillRectangle(Br, x, y, DrawScale * bF, DrawScale * tF)
            ev.DrawRectangle(Pen, x, y, DrawScale * bF, DrawScale * tF)
            ' These points are the top plate's lower corners, facing the gap between the two
            ' flanges.
            Call Welding_1(ev, Pen, x, y + DrawScale * tF, tF, DrawScale, 3, Weld)
            Call Welding_1(ev, Pen, x + DrawScale * bF, y + DrawScale * tF, tF, DrawScale, 4, Weld)
            ' The bottom plate's upper face sits hP/2 below the centre, mirroring the top plate.
            y = yc + DrawScale * (hP / 2)
            Call Welding_2(ev, Pen16, DrawScale * weldSize, x - (DrawScale * weldLength), y, _
                  DrawScale * (bF + 2 * (weldLength)), DrawScale * (weldLength + tF), Weld, 45)
            ev.fillRectangle(Br, x, y, DrawScale * bF, DrawScale * tF)
            ev.DrawRectangle(Pen, x, y, DrawScale * bF, DrawScale * tF)
            Call Welding_1(ev, Pen, x, y, tF, DrawScale, 1, Weld)
            Call Welding_1(ev, Pen, x + DrawScale * bF, y, tF, DrawScale, 2, Weld)

        End If

    End Sub

    Public Sub DrawWPlateV(ByVal ev, ByVal Pen, ByVal Br, ByVal xc, ByVal yc, ByVal tW, ByVal hW, ByVal sP, ByVal DrawScale, ByVal wPlate, ByVal Weld)
        Dim x, y, weldLength, weldSize As Single
        weldLength = tW / 2
        weldSize = tW / 6
        If hW > 0 And tW > 0 Then
            ' Only the exact strings "lwPlate" and "rwPlate" draw a plate; any other value draws
            ' nothing.
            If wPlate = "lwPlate" Then
                x = xc - DrawScale * (sP / 2 + (tW))
                y = yc - DrawScale * (hW / 2)
                ' The weld box starts weldLength left of and above the plate and is tW+weldLength
                ' wide, so it stops at the plate's inner face.
                Call Welding_2(ev, Pen16, DrawScale * weldSize, x - (DrawScale * weldLength), y - (DrawScale * weldLength), _
                     DrawScale * (tW + weldLength), DrawScale * (hW + 2 * (weldLength)), Weld, 45)
                ev.fillRectangle(Br, x, y, DrawScale * tW, DrawScale * hW)
                ev.DrawRectangle(Pen, x, y, DrawScale * tW, DrawScale * hW)
            End If
            If wPlate = "rwPlate" Then
                x = xc + DrawScale * (sP / 2)
                y = yc - DrawScale * (hW / 2)
                Call Welding_2(ev, Pen16, DrawScale * weldSize, x, y - (DrawScale * weldLength), _
                    DrawScale * (tW + weldLength), DrawScale * (hW + 2 * (weldLength)), Weld, 45)
                ev.fillRectangle(Br, x, y, DrawScale * tW, DrawScale * hW)
                ev.DrawRectangle(Pen, x, y, DrawScale * tW, DrawScale * hW)
            End If
        End If

    End Sub

#End Region

End Module
