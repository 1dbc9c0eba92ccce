' Beam and view fields of the connection screen, declared like their column twins in ModuleBasePlate.
Partial Module ModuleConnections
    ' Beam 1
    Public a1LAngleBottomBeam1, a1LAngleTopBeam1, a1LAngleWebBeam1, AngleLengthBottomBeam1, AngleLengthTopBeam1, AngleWebLengthBeam1, bBeam1, b1BottomBeam1, b1pBeam1, b1Sbeam1 As Single
    ''' <summary>
    ''' Declared at module level, so every partial file of ModuleConnections reads and writes these
    ''' fields directly, with no instance; each holds 0 until some code assigns it, and the drawing
    ''' routines read them at draw time rather than taking them as parameters.
    ''' </summary>
    Public b1SCBottomBeam1Left, b1SCBottomBeam1Right, b1SCBeam1Left, b1SCBeam1Right, b1SCTopBeam1Left, b1SCTopBeam1Right, b1TopBeam1, b2BottomBeam1, b2Sbeam1, b2TopBeam1 As Single
    Public bFboxIBeam1, bPBeam1, bSCBottomBeam1Left, bSCBottomBeam1Right, bSCBeam1Left, bSCBeam1Right, bSCTopBeam1Left, bSCTopBeam1Right, e1LAngleBottomBeam1, e1LAngleTopBeam1 As Single
    Public e1LAngleWebBeam1, GapXBeam1, hBeam1, h1pBeam1, h1Sbeam1, h1SCBottomBeam1Left, h1SCBottomBeam1Right, h1SCBeam1Left, h1SCBeam1Right, h1SCTopBeam1Left As Single
    Public h1SCTopBeam1Right, h2Sbeam1, hPBeam1, hWboxIBeam1, hWPlateBeam1, LBeam1, L1BottomBeam1, L1TopBeam1, L2BottomBeam1, L2TopBeam1 As Single
    Public L3BottomBeam1, L3TopBeam1, LBottomPlate0Beam1, LevelYBeam1, LTopPlate1Beam1, n1Sbeam1, r1LAngleBottomBeam1, r1LAngleTopBeam1, r1LAngleWebBeam1, r2LAngleBottomBeam1 As Single
    Public r2LAngleTopBeam1, r2LAngleWebBeam1, rPBeam1, s1LAngleBottomBeam1, s1LAngleTopBeam1, s1LAngleWebBeam1, sPBeam1, Beam1StartPintX12, Beam1StartPintX13, Beam1StartPintX23 As Single
    Public Beam1StartPintY12, Beam1StartPintY13, Beam1StartPintY23, t1BottomBeam1, t1pBeam1, t1Sbeam1, t1SCBottomBeam1Left, t1SCBottomBeam1Right, t1SCBeam1Left, t1SCBeam1Right As Single
    Public t1SCTopBeam1Left, t1SCTopBeam1Right, t1TopBeam1, tFboxIBeam1, tFPlateBeam1, tPBeam1, tWboxIBeam1, tWboxImBeam1, tWPlateBeam1 As Single
    ' Beam 2
    Public a1LAngleBottomBeam2, a1LAngleTopBeam2, a1LAngleWebBeam2, AngleLengthBottomBeam2, AngleLengthTopBeam2, AngleWebLengthBeam2, bBeam2, b1BottomBeam2, b1pBeam2, b1Sbeam2 As Single
    ''' <summary>
    ''' DrawBeamIBox23HR, which draws beam 2 to the right of the column, reads its notch length and
    ''' gap from the shared Beam2l1, Beam2XGap and Space1Right declared further down, and not from
    ''' any Beam2-suffixed field in this block.
    ''' </summary>
    Public b1SCBottomBeam2Left, b1SCBottomBeam2Right, b1SCBeam2Left, b1SCBeam2Right, b1SCTopBeam2Left, b1SCTopBeam2Right, b1TopBeam2, b2BottomBeam2, b2Sbeam2, b2TopBeam2 As Single
    Public bFboxIBeam2, bFPlateBeam2, bPBeam2, bSCBottomBeam2Left, bSCBottomBeam2Right, bSCBeam2Left, bSCBeam2Right, bSCTopBeam2Left, bSCTopBeam2Right, e1LAngleBottomBeam2 As Single
    Public e1LAngleTopBeam2, e1LAngleWebBeam2, GapXBeam2, hBeam2, h1pBeam2, h1Sbeam2, h1SCBottomBeam2Left, h1SCBottomBeam2Right, h1SCBeam2Left, h1SCBeam2Right As Single
    Public h1SCTopBeam2Left, h1SCTopBeam2Right, h2Sbeam2, hPBeam2, hWboxIBeam2, hWPlateBeam2, LBeam2, L1BottomBeam2, L1TopBeam2, L2BottomBeam2 As Single
    Public L2TopBeam2, L3BottomBeam2, L3TopBeam2, LBottomPlate0Beam2, LevelYBeam2, LTopPlate1Beam2, n1Sbeam2, r1LAngleBottomBeam2, r1LAngleTopBeam2, r1LAngleWebBeam2 As Single
    Public r2LAngleBottomBeam2, r2LAngleTopBeam2, r2LAngleWebBeam2, rPBeam2, s1LAngleBottomBeam2, s1LAngleTopBeam2, s1LAngleWebBeam2, sPBeam2, Beam2StartPintX12, Beam2StartPintX13 As Single
    Public Beam2StartPintX23, Beam2StartPintY12, Beam2StartPintY13, Beam2StartPintY23, t1BottomBeam2, t1pBeam2, t1Sbeam2, t1SCBottomBeam2Left, t1SCBottomBeam2Right, t1SCBeam2Left As Single
    Public t1SCBeam2Right, t1SCTopBeam2Left, t1SCTopBeam2Right, t1TopBeam2, tFboxIBeam2, tFPlateBeam2, tPBeam2, tWboxIBeam2, tWboxImBeam2, tWPlateBeam2 As Single
    ' Beam 3
    Public a1LAngleBottomBeam3, a1LAngleTopBeam3, a1LAngleWebBeam3, AngleLengthBottomBeam3, AngleLengthTopBeam3, AngleWebLengthBeam3, bBeam3, b1BottomBeam3, b1pBeam3, b1Sbeam3 As Single
    ''' <summary>
    ''' DrawBeamIBox23HL, which draws the beam to the left of the column, likewise takes its notch
    ''' length and gap from the shared Beam3l2, Beam3XGap and Space1Left, and not from this block.
    ''' </summary>
    Public b1SCBottomBeam3Left, b1SCBottomBeam3Right, b1SCBeam3Left, b1SCBeam3Right, b1SCTopBeam3Left, b1SCTopBeam3Right, b1TopBeam3, b2BottomBeam3, b2Sbeam3, b2TopBeam3 As Single
    Public bFboxIBeam3, bFPlateBeam3, bPBeam3, bSCBottomBeam3Left, bSCBottomBeam3Right, bSCBeam3Left, bSCBeam3Right, bSCTopBeam3Left, bSCTopBeam3Right, e1LAngleBottomBeam3 As Single
    Public e1LAngleTopBeam3, e1LAngleWebBeam3, GapXBeam3, hBeam3, h1pBeam3, h1Sbeam3, h1SCBottomBeam3Left, h1SCBottomBeam3Right, h1SCBeam3Left, h1SCBeam3Right As Single
    Public h1SCTopBeam3Left, h1SCTopBeam3Right, h2Sbeam3, hPBeam3, hWboxIBeam3, hWPlateBeam3, LBeam3, L1BottomBeam3, L1TopBeam3, L2BottomBeam3 As Single
    Public L2TopBeam3, L3BottomBeam3, L3TopBeam3, LBottomPlate0Beam3, LevelYBeam3, LTopPlate1Beam3, n1Sbeam3, r1LAngleBottomBeam3, r1LAngleTopBeam3, r1LAngleWebBeam3 As Single
    Public r2LAngleBottomBeam3, r2LAngleTopBeam3, r2LAngleWebBeam3, rPBeam3, s1LAngleBottomBeam3, s1LAngleTopBeam3, s1LAngleWebBeam3, sPBeam3, Beam3StartPintX12, Beam3StartPintX13 As Single
    Public Beam3StartPintX23, Beam3StartPintY12, Beam3StartPintY13, Beam3StartPintY23, t1BottomBeam3, t1pBeam3, t1Sbeam3, t1SCBottomBeam3Left, t1SCBottomBeam3Right, t1SCBeam3Left As Single
    Public t1SCBeam3Right, t1SCTopBeam3Left, t1SCTopBeam3Right, t1TopBeam3, tFboxIBeam3, tFPlateBeam3, tPBeam3, tWboxIBeam3, tWboxImBeam3, tWPlateBeam3 As Single
    ' Beam 4
    Public a1LAngleBottomBeam4, a1LAngleTopBeam4, a1LAngleWebBeam4, AngleLengthBottomBeam4, AngleLengthTopBeam4, AngleWebLengthBeam4, bBeam4, b1BottomBeam4, b1pBeam4, b1Sbeam4 As Single
    ''' <summary>
    ''' These stay Single, but the drawing routines turn Single coordinates into Integer Point
    ''' values, so fractional sizes are kept here yet round to whole pixels on screen.
    ''' </summary>
    Public b1SCBottomBeam4Left, b1SCBottomBeam4Right, b1SCBeam4Left, b1SCBeam4Right, b1SCTopBeam4Left, b1SCTopBeam4Right, b1TopBeam4, b2BottomBeam4, b2Sbeam4, b2TopBeam4 As Single
    Public bFboxIBeam4, bFPlateBeam4, bPBeam4, bSCBottomBeam4Left, bSCBottomBeam4Right, bSCBeam4Left, bSCBeam4Right, bSCTopBeam4Left, bSCTopBeam4Right, e1LAngleBottomBeam4 As Single
    Public e1LAngleTopBeam4, e1LAngleWebBeam4, GapXBeam4, hBeam4, h1pBeam4, h1Sbeam4, h1SCBottomBeam4Left, h1SCBottomBeam4Right, h1SCBeam4Left, h1SCBeam4Right As Single
    Public h1SCTopBeam4Left, h1SCTopBeam4Right, h2Sbeam4, hPBeam4, hWboxIBeam4, hWPlateBeam4, LBeam4, L1BottomBeam4, L1TopBeam4, L2BottomBeam4 As Single
    Public L2TopBeam4, L3BottomBeam4, L3TopBeam4, LBottomPlate0Beam4, LevelYBeam4, LTopPlate1Beam4, n1Sbeam4, r1LAngleBottomBeam4, r1LAngleTopBeam4, r1LAngleWebBeam4 As Single
    Public r2LAngleBottomBeam4, r2LAngleTopBeam4, r2LAngleWebBeam4, rPBeam4, s1LAngleBottomBeam4, s1LAngleTopBeam4, s1LAngleWebBeam4, sPBeam4, Beam4StartPintX12, Beam4StartPintX13 As Single
    Public Beam4StartPintX23, Beam4StartPintY12, Beam4StartPintY13, Beam4StartPintY23, t1BottomBeam4, t1pBeam4, t1Sbeam4, t1SCBottomBeam4Left, t1SCBottomBeam4Right, t1SCBeam4Left As Single
    Public t1SCBeam4Right, t1SCTopBeam4Left, t1SCTopBeam4Right, t1TopBeam4, tFboxIBeam4, tFPlateBeam4, tPBeam4, tWboxIBeam4, tWboxImBeam4, tWPlateBeam4 As Single
    ' Shared by the beams and views
    Public a01, a02, a03, a04, a22, a33, a44, Beam2h1, Beam3h2, Beam3h3 As Single
    ''' <summary>
    ''' Beam2l1, Beam3l2, Space1Left and Space1Right hold model units, and each drawing routine
    ''' scales them by DrawScale itself. Example: Beam2l1 = 120 and DrawScale = 0.5 put the notch
    ''' face at x5 = xc + 60 in DrawBeamIBox23HR, which clamps it back to x2 if it lands left of the
    ''' weld line; Beam3l2 places the left notch at START - l2 in the same way.
    ''' </summary>
    Public Beam2h4, hBeamMin, hsColumnStiffner, Beam2l1, Beam3l2, Beam3l3, Beam2l4, Space1Left, Space1Right, StartPointDrawX12 As Single
    ''' <summary>
    ''' Each gap is added to its side's space before scaling. Example: Beam3XGap = 20, Space1Left =
    ''' 10 and DrawScale = 0.5 give lx = 15, which moves the left stiffener weld line to START -
    ''' bBeam1 / 2 + 15; on the right, Beam2XGap + Space1Right gives x2 = xc + bBeam1 / 2 - lx.
    ''' </summary>
    Public StartPointDrawX13, StartPointDrawX23, StartPointDrawY12, StartPointDrawY13, StartPointDrawY23, Beam2XGap, Beam3XGap As Single
End Module
