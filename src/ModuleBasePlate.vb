' Holds program-wide shared state as public module fields: column and plate dimensions, drawing
' measurements, pen and offset values, two images and four text formats, all readable and writable
' from anywhere in the project.
Partial Module ModuleBasePlate
    'Column
    Public HightColumn As Single
    Public xColumn, yColumn As Single
    Public bColumn, hColumn As Single
    Public sPColumn As Single
    Public tPColumn, rPColumn, bPColumn, hPColumn As Single
    Public a11, a21 As Single
    Public bFPlateColumn, tFPlateColumn, hWPlateColumn, tWPlateColumn As Single
    Public bFboxIColumn, tFboxIColumn, hWboxIColumn, tWboxIColumn, tWboxImColumn As Single
    Public bs2, hs2, ts2, b1s2, h1s2, b2s2, h2s2 As Single

    'Drawing Base Plate variables
    Public r1L, r2L, e1L, distL2, distL3 As Single
    Public aa1L, ss1L, rr1L, rr2L, ee1L, aa2L, ss2L, rr3L, rr4L, ee2L As Single
    'Drawing Variables
    Public PenWidth As Single
    Public ClassC, ClassR As Single
    Public deltaX, deltaY As Single
    ''' <summary>
    ''' Both images stay Nothing until some code assigns them.
    ''' </summary>
    Public GoodImage, BadImage As Image
    ''' <summary>
    ''' Each StringFormat is created once, when the module initializes, and is shared, so changing
    ''' one changes it for every user.
    ''' </summary>
    Public FormatV As New StringFormat()
    Public FormatH As New StringFormat()
    Public FormatF As New StringFormat()
    Public FormatC As New StringFormat()
    Public tss, lt, at, wt, dx, dy As Single
End Module
