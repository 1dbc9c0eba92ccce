' Five routines each repaint one section view of connection type 23 on a given surface: the
' column, then beams 1 to 4. Each gets a new Graphics from the surface, clears it and scales it
' uniformly so a dX by dY area fits at the given zoom. It then draws a grid through the centre of
' the visible area and hands that same centre to the element's own draw routine. Finally it draws
' an axis marker in a lower corner and disposes the Graphics. The column view also overlays
' stiffener plates for each beam whose beam and plate checkboxes are both ticked. Nothing is
' stored between calls.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

#Region "Column"
#Region "Column Section 23 - Bolted Plate"
    ''' <summary>
    ''' Draws the column section, then the bottom stiffeners and then the top stiffeners for each
    ''' active beam, all centred on the visible area.
    ''' </summary>
    Public Sub ColumnSection_Draw23(ByVal DrawPlatForm, ByVal dX, ByVal dY, ByVal Zoom)

        ' The smaller of the two ratios is used so the whole dX by dY area fits both ways. For
        ' example, a 400 by 300 surface with dX 800, dY 400 and Zoom 1 gives 0.5 and 0.75, so the
        ' scale is 0.5.
        Dim wScale As Single = (Zoom * DrawPlatForm.Width) / dX
        Dim hScale As Single = (Zoom * DrawPlatForm.Height) / dY
        Dim myScale As Single = Math.Min(wScale, hScale)
        Dim myG As Graphics
        myG = DrawPlatForm.CreateGraphics()
        myG.Clear(Color.Azure)
        ' From here on every coordinate is in model units, not pixels.
        myG.ScaleTransform(myScale, myScale)
        Dim Width, Height As Single
        ' This is the visible size in model units. In the example above, 400 / 0.5 = 800 wide and
        ' 300 / 0.5 = 600 high, so the centre is at (400, 300).
        Width = DrawPlatForm.Width / myScale
        Height = DrawPlatForm.Height / myScale

        Dim X0Temp As Single
        Dim Y0Temp As Single
        X0Temp = Width / 2
        Y0Temp = Height / 2
        ' The grid is drawn before any section, so the sections paint over it.
        DrawChessLine(myG, DrawPlatForm, MainModule.Pen17, myScale, X0Temp, Y0Temp)
        Dim Col_x As Single
        Dim Col_y As Single
        Col_x = (Width / 2)
        Col_y = (Height / 2)

        ' The column is drawn first, so the stiffener plates drawn below sit on top of it.
        DrawColumnSection23Vertical(myG, Brush02, Pen03, Col_x, Col_y, myScale, 0, 0, "No")
        ' Bottom plates come from the Plate5 checkboxes. Each call passes only the matching beam's
        ' bottom-plate dimensions, and it runs only when that beam's own checkbox is also ticked.
        If RightBeam1CheckBox.Checked = True Then

            If Plate5Beam1CheckBox.Checked = True Then _
        DrawColumnStiffener23Vertical(myG, Brush11, Pen03, Col_x, Col_y, myScale, 0, 0, "No", bSCBottomBeam1Left, b1SCBottomBeam1Left, h1SCBottomBeam1Left, bSCBottomBeam1Right, b1SCBottomBeam1Right, h1SCBottomBeam1Right, t1SCBottomBeam1Right, "Bottom")
        End If
        If LeftBeam2CheckBox.Checked = True Then
            If Plate5Beam2CheckBox.Checked = True Then _
            DrawColumnStiffener23Vertical(myG, Brush11, Pen03, Col_x, Col_y, myScale, 0, 0, "No", bSCBottomBeam2Left, b1SCBottomBeam2Left, h1SCBottomBeam2Left, bSCBottomBeam2Right, b1SCBottomBeam2Right, h1SCBottomBeam2Right, t1SCBottomBeam2Right, "Bottom")
        End If
        If TopBeam3CheckBox.Checked = True Then
            If Plate5Beam3CheckBox.Checked = True Then _
            DrawColumnStiffener23Vertical(myG, Brush11, Pen03, Col_x, Col_y, myScale, 0, 0, "No", bSCBottomBeam3Left, b1SCBottomBeam3Left, h1SCBottomBeam3Left, bSCBottomBeam3Right, b1SCBottomBeam3Right, h1SCBottomBeam3Right, t1SCBottomBeam3Right, "Bottom")
        End If
        If BottomBeam4CheckBox.Checked = True Then
            If Plate5Beam4CheckBox.Checked = True Then _
            DrawColumnStiffener23Vertical(myG, Brush11, Pen03, Col_x, Col_y, myScale, 0, 0, "No", bSCBottomBeam4Left, b1SCBottomBeam4Left, h1SCBottomBeam4Left, bSCBottomBeam4Right, b1SCBottomBeam4Right, h1SCBottomBeam4Right, t1SCBottomBeam4Right, "Bottom")
        End If
        ' Top plates come from the Plate4 checkboxes. They are drawn after every bottom plate,
        ' using that beam's top-plate dimensions.
        If RightBeam1CheckBox.Checked = True Then
            If Plate4Beam1CheckBox.Checked = True Then _
            DrawColumnStiffener23Vertical(myG, Brush11, Pen03, Col_x, Col_y, myScale, 0, 0, "No", bSCTopBeam1Left, b1SCTopBeam1Left, h1SCTopBeam1Left, bSCTopBeam1Right, b1SCTopBeam1Right, h1SCTopBeam1Right, t1SCTopBeam1Right, "Top")
        End If
        If LeftBeam2CheckBox.Checked = True Then
            If Plate4Beam2CheckBox.Checked = True Then _
            DrawColumnStiffener23Vertical(myG, Brush11, Pen03, Col_x, Col_y, myScale, 0, 0, "No", bSCTopBeam2Left, b1SCTopBeam2Left, h1SCTopBeam2Left, bSCTopBeam2Right, b1SCTopBeam2Right, h1SCTopBeam2Right, t1SCTopBeam2Right, "Top")
        End If
        If TopBeam3CheckBox.Checked = True Then
            If Plate4Beam3CheckBox.Checked = True Then _
            DrawColumnStiffener23Vertical(myG, Brush11, Pen03, Col_x, Col_y, myScale, 0, 0, "No", bSCTopBeam3Left, b1SCTopBeam3Left, h1SCTopBeam3Left, bSCTopBeam3Right, b1SCTopBeam3Right, h1SCTopBeam3Right, t1SCTopBeam3Right, "Top")
        End If
        If BottomBeam4CheckBox.Checked = True Then
            If Plate4Beam4CheckBox.Checked = True Then _
            DrawColumnStiffener23Vertical(myG, Brush11, Pen03, Col_x, Col_y, myScale, 0, 0, "No", bSCTopBeam4Left, b1SCTopBeam4Left, h1SCTopBeam4Left, bSCTopBeam4Right, b1SCTopBeam4Right, h1SCTopBeam4Right, t1SCTopBeam4Right, "Top")
        End If

        ' The marker's position is given from the surface's own height less 10. Its last three
        ' arguments are 3, 2, 1 here, while the beam views pass other values.
        LocalCoordinationAxis1(myG, DrawPlatForm, 7, DrawPlatForm.height - 10, 3, 2, 1)
        ' Each call creates its own Graphics, so it must be released here. Otherwise every redraw
        ' would leave a handle open.
        myG.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the same scaling, centring and grid steps as the column view, but draws only beam 1 and
    ''' no stiffeners. Brush02 is passed for both brush arguments.
    ''' </summary>
    Public Sub Beam1Section_Draw23(ByVal DrawPlatForm, ByVal dX, ByVal dY, ByVal Zoom)

        Dim wScale As Single = (Zoom * DrawPlatForm.Width) / dX
        Dim hScale As Single = (Zoom * DrawPlatForm.Height) / dY
        Dim myScale As Single = Math.Min(wScale, hScale)
        Dim myG As Graphics
        myG = DrawPlatForm.CreateGraphics()
        myG.Clear(Color.Azure)
        myG.ScaleTransform(myScale, myScale)
        Dim Width, Height As Single
        Width = DrawPlatForm.Width / myScale
        Height = DrawPlatForm.Height / myScale

        Dim X0Temp As Single
        Dim Y0Temp As Single
        X0Temp = Width / 2
        Y0Temp = Height / 2
        DrawChessLine(myG, DrawPlatForm, MainModule.Pen17, myScale, X0Temp, Y0Temp)
        Dim Col_x As Single
        Dim Col_y As Single
        Col_x = (Width / 2)
        Col_y = (Height / 2)
        DrawBeam1Vertical23(myG, Brush02, Brush02, Pen03, Col_x, Col_y, myScale, 0, 0)

        ' The column view passes 3, 2, 1 as the last three arguments; this view passes 1, 2, 1.
        LocalCoordinationAxis1(myG, DrawPlatForm, 7, DrawPlatForm.Height - 10, 1, 2, 1)
        myG.Dispose()
    End Sub
    ''' <summary>
    ''' Same as the beam 1 view, but for beam 2. Its axis marker is placed from the right edge
    ''' (width less 10) through LocalCoordinationAxis2.
    ''' </summary>
    Public Sub Beam2Section_Draw23(ByVal DrawPlatForm, ByVal dX, ByVal dY, ByVal Zoom)

        Dim wScale As Single = (Zoom * DrawPlatForm.Width) / dX
        Dim hScale As Single = (Zoom * DrawPlatForm.Height) / dY
        Dim myScale As Single = Math.Min(wScale, hScale)
        Dim myG As Graphics
        myG = DrawPlatForm.CreateGraphics()
        myG.Clear(Color.Azure)
        myG.ScaleTransform(myScale, myScale)
        Dim Width, Height As Single
        Width = DrawPlatForm.Width / myScale
        Height = DrawPlatForm.Height / myScale

        Dim X0Temp As Single
        Dim Y0Temp As Single
        X0Temp = Width / 2
        Y0Temp = Height / 2
        DrawChessLine(myG, DrawPlatForm, MainModule.Pen17, myScale, X0Temp, Y0Temp)
        Dim Col_x As Single
        Dim Col_y As Single
        Col_x = (Width / 2)
        Col_y = (Height / 2)
        DrawBeam2Vertical23(myG, Brush02, Brush02, Pen03, Col_x, Col_y, myScale, 0, 0)

        ' Both corner offsets are measured from the surface's width and height, so the marker sits
        ' in the bottom right corner.
        LocalCoordinationAxis2(myG, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 1, 2, 1)
        myG.Dispose()
    End Sub
    ''' <summary>
    ''' Same as the beam 1 view, for beam 3. The marker sits at the lower left, and the middle axis
    ''' argument changes from 2 to 3.
    ''' </summary>
    Public Sub Beam3Section_Draw23(ByVal DrawPlatForm, ByVal dX, ByVal dY, ByVal Zoom)

        Dim wScale As Single = (Zoom * DrawPlatForm.Width) / dX
        Dim hScale As Single = (Zoom * DrawPlatForm.Height) / dY
        Dim myScale As Single = Math.Min(wScale, hScale)
        Dim myG As Graphics
        myG = DrawPlatForm.CreateGraphics()
        myG.Clear(Color.Azure)
        myG.ScaleTransform(myScale, myScale)
        Dim Width, Height As Single
        Width = DrawPlatForm.Width / myScale
        Height = DrawPlatForm.Height / myScale

        Dim X0Temp As Single
        Dim Y0Temp As Single
        X0Temp = Width / 2
        Y0Temp = Height / 2
        DrawChessLine(myG, DrawPlatForm, MainModule.Pen17, myScale, X0Temp, Y0Temp)
        Dim Col_x As Single
        Dim Col_y As Single
        Col_x = (Width / 2)
        Col_y = (Height / 2)
        DrawBeam3Vertical23(myG, Brush02, Brush02, Pen03, Col_x, Col_y, myScale, 0, 0)

        LocalCoordinationAxis1(myG, DrawPlatForm, 7, DrawPlatForm.Height - 10, 1, 3, 1)
        myG.Dispose()
    End Sub
    ''' <summary>
    ''' Same as the beam 2 view, for beam 4. The marker sits at the lower right through
    ''' LocalCoordinationAxis2, with the middle axis argument 3 as in the beam 3 view.
    ''' </summary>
    Public Sub Beam4Section_Draw23(ByVal DrawPlatForm, ByVal dX, ByVal dY, ByVal Zoom)

        Dim wScale As Single = (Zoom * DrawPlatForm.Width) / dX
        Dim hScale As Single = (Zoom * DrawPlatForm.Height) / dY
        Dim myScale As Single = Math.Min(wScale, hScale)
        Dim myG As Graphics
        myG = DrawPlatForm.CreateGraphics()
        myG.Clear(Color.Azure)
        myG.ScaleTransform(myScale, myScale)
        Dim Width, Height As Single
        Width = DrawPlatForm.Width / myScale
        Height = DrawPlatForm.Height / myScale

        Dim X0Temp As Single
        Dim Y0Temp As Single
        X0Temp = Width / 2
        Y0Temp = Height / 2
        DrawChessLine(myG, DrawPlatForm, MainModule.Pen17, myScale, X0Temp, Y0Temp)
        Dim Col_x As Single
        Dim Col_y As Single
        Col_x = (Width / 2)
        Col_y = (Height / 2)
        DrawBeam4Vertical23(myG, Brush02, Brush02, Pen03, Col_x, Col_y, myScale, 0, 0)

        LocalCoordinationAxis2(myG, DrawPlatForm, DrawPlatForm.width - 10, DrawPlatForm.Height - 10, 1, 3, 1)
        myG.Dispose()
    End Sub
#End Region

#End Region

End Class
