' Draws a base plate thickness sheet: dimensions are drawn first at the StartX23/StartY23 origin,
' then the two stiffener toolbar toggles pick which plate-and-stiffener drawing goes at
' StartX/StartY.
Option Explicit On
Imports System.Runtime.InteropServices
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    Private stateValue As Integer

#Region "For Drawing"


    Sub PrintBasePlateTicknesWithMainAndSecondaryStiffner(ByVal grp, _
                                                          ByVal Drawscale, _
                                                          ByVal StartX23, _
                                                          ByVal StartY23, _
                                                          ByVal StartX, _
                                                          ByVal StartY)

        ' The dimension text always uses a font scale of 10, whatever Drawscale is.
        FontScale = 10

        'Start to draw dimension

        StartPointDrawX = StartX23 : StartPointDrawY = StartY23
        ' Dimensions are drawn before the plate, using their own origin rather than StartX/StartY.
        CalDimension03(grp, StartPointDrawX, StartPointDrawY, Drawscale, FontScale)


        ' The four If blocks cover every combination of the two toggles, so exactly one drawing
        ' routine runs; with neither checked, the main and secondary stiffener layout is drawn.
        If LeftAndRigthStiffnerToolStripButtonEn.Checked = False And _
           TopAndBottomStiffnerToolStripButtonEn.Checked = False Then
            PrintBasePlateTicknesMainAndSeconderyStiffner(grp, StartX, StartY)
        End If


        If LeftAndRigthStiffnerToolStripButtonEn.Checked = True And _
           TopAndBottomStiffnerToolStripButtonEn.Checked = False Then
            PrintBasePlateTicknesEndLeftAndRightStiffner(grp, StartX, StartY)
        End If

        If LeftAndRigthStiffnerToolStripButtonEn.Checked = False And _
           TopAndBottomStiffnerToolStripButtonEn.Checked = True Then
            PrintBasePlateTicknesEndTopAndBottomStiffner(grp, StartX, StartY)
        End If

        ' Both toggles checked draws stiffeners on all four sides.
        If LeftAndRigthStiffnerToolStripButtonEn.Checked = True And _
           TopAndBottomStiffnerToolStripButtonEn.Checked = True Then
            PrintBasePlateTicknesEndLeftAndRightAndTopAndBottomStiffner(grp, StartX, StartY)
        End If

    End Sub


#End Region


End Class
