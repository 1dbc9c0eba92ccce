' Draws vertical dimension marks onto a late-bound graphics object: extension ticks, a dimension
' line, slash marks at both ends and a bold label. DimensionV lays its label along the span, while
' DimensionVtxtH places a numeric label beside it. Both draw with the module's shared Pen08 and
' Brush07, and each disposes the font it creates before returning.
#Region "Imports"

Imports System
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Image
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

#End Region 'Imports directives

Partial Module ModuleBasePlate


#Region "Utility Subroutines"

    ''' <summary>
    ''' Every parameter is Object, so calls such as G.DrawLine and the arithmetic on coordinates are
    ''' resolved at run time.
    ''' </summary>
    Sub DimensionV(ByVal St As Object, _
                               ByVal txt As Object, _
                               ByVal Unit As Object, _
                               ByVal LR As Object, _
                               ByVal TCB As Object, _
                               ByVal FontScale As Object, _
                               ByVal G As Object, _
                               ByVal Increment As Object, _
                               ByVal DrawScale As Object, _
                               ByVal xi As Object, _
                               ByVal yi As Object, _
                               ByVal xj As Object, _
                               ByVal yj As Object, _
                               ByVal Format As Object)

        Dim fs As Single
        Dim Font As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)
        Dim DimText As String
        Dim yText As Single, xText As Single

        ' Ticks run from Increment/2 to 3*Increment/2 left of xi, and the dimension line sits at
        ' xi - Increment, overshooting each end by Increment/2.
        G.DrawLine(Pen08, xi - Increment / 2, yi, xi - 3 * Increment / 2, yi)
        G.DrawLine(Pen08, xi - Increment / 2, yj, xi - 3 * Increment / 2, yj)
        G.DrawLine(Pen08, xi - Increment, yi - Increment / 2, xi - Increment, yj + Increment / 2)
        G.DrawLine(Pen08, xi - 3 * Increment / 4, yi - Increment / 4, xi - 5 * Increment / 4, yi + Increment / 4)
        G.DrawLine(Pen08, xj - 3 * Increment / 4, yj - Increment / 4, xj - 5 * Increment / 4, yj + Increment / 4)

        fs = Font.Size

        ' With Object operands, + is resolved at run time; string values are concatenated.
        DimText = St + txt + Unit

        ' The text's extent is estimated as character count times font size. For example, with
        ' yi=100, yj=300, 10 characters and fs=8, Center gives 100 + (200 - 80)/2 = 160. If TCB or
        ' LR matches none of the names, that coordinate stays 0.
        If TCB = "Top" Then yText = yi - 0.8 * Len(DimText) * fs
        If TCB = "Bottom" Then yText = yj - 0.1 * Len(DimText) * fs
        If TCB = "Center" Then yText = yi + (Math.Abs(yj - yi) - (Len(DimText) * fs)) / 2

        If LR = "Left" Then xText = xi - 2 * Increment
        If LR = "Right" Then xText = xi - Increment
        G.DrawString(DimText, Font, Brush07, xText, yText, Format)
        Font.Dispose()
    End Sub


    Sub DimensionVtxtH(ByVal st As Object, _
                               ByVal txt As Object, _
                               ByVal FontScale As Object, _
                               ByVal k As Object, _
                               ByVal G As Object, _
                               ByVal Increment As Object, _
                               ByVal DrawScale As Object, _
                               ByVal xi As Object, _
                               ByVal yi As Object, _
                               ByVal xj As Object, _
                               ByVal yj As Object, _
                               ByVal Format As Object)

        Dim h As Single, yText As Single, xText As Single
        Dim Font As New Font("Microsoft Sans Seri", FontScale, FontStyle.Bold)

        G.DrawLine(Pen08, xi - Increment / 2, yi, xi - 3 * Increment / 2, yi)
        G.DrawLine(Pen08, xi - Increment / 2, yj, xi - 3 * Increment / 2, yj)
        G.DrawLine(Pen08, xi - Increment, yi - Increment / 2, xi - Increment, yj + Increment / 2)
        G.DrawLine(Pen08, xi - 3 * Increment / 4, yi - Increment / 4, xi - 5 * Increment / 4, yi + Increment / 4)
        G.DrawLine(Pen08, xj - 3 * Increment / 4, yj - Increment / 4, xj - 5 * Increment / 4, yj + Increment / 4)

        h = Font.Height
        ' The label is centred vertically on yi + DrawScale*txt/2. For example, yi=50,
        ' DrawScale=2, txt=40 and height 14 give 50 + 40 - 7 = 83.
        yText = yi + DrawScale * txt / 2 - h / 2
        xText = xi + k * Increment

        ' Str gives positive numbers a leading space, so a space separates st from the value.
        G.DrawString(st + Str(txt), Font, Brush07, xText, yText, Format)
        Font.Dispose()

    End Sub

#End Region 'Utility Subroutines

End Module
