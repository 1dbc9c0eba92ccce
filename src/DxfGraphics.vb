''' <summary>
''' Stands in for the Graphics that the drawing routines draw on (their ev and Grp are untyped) and writes
''' what they draw to file number 1 as DXF entities: lines, outlines and rectangles as LINEs, ellipses as
''' CIRCLEs, arcs as ARCs, strings as TEXT. y is turned upward; fills draw nothing.
''' </summary>
Public Class DxfGraphics

    Sub Entity(ByVal Name, ByVal ParamArray CodeValue())
        PrintLine(1, "0" & vbCrLf & Name & vbCrLf & "8" & vbCrLf & "0")
        For i As Integer = 0 To UBound(CodeValue) Step 2
            PrintLine(1, CodeValue(i) & vbCrLf & Trim(Str(CSng(CodeValue(i + 1)))))
        Next
    End Sub

    Sub DrawLine(ByVal Pen, ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Entity("LINE", 10, x1, 20, -y1, 11, x2, 21, -y2)
    End Sub
    Sub DrawLine(ByVal Pen, ByVal p1, ByVal p2)
        DrawLine(Pen, p1.X, p1.Y, p2.X, p2.Y)
    End Sub
    Sub DrawPolygon(ByVal Pen, ByVal Points)
        For i As Integer = 0 To UBound(Points)
            DrawLine(Pen, Points(i), Points((i + 1) Mod (UBound(Points) + 1)))
        Next
    End Sub
    Sub DrawRectangle(ByVal Pen, ByVal x, ByVal y, ByVal w, ByVal h)
        DrawPolygon(Pen, {New PointF(x, y), New PointF(x + w, y), New PointF(x + w, y + h), New PointF(x, y + h)})
    End Sub
    Sub DrawRectangle(ByVal Pen, ByVal r)
        DrawRectangle(Pen, r.X, r.Y, r.Width, r.Height)
    End Sub
    Sub DrawEllipse(ByVal Pen, ByVal x, ByVal y, ByVal w, ByVal h)
        Entity("CIRCLE", 10, x + w / 2, 20, -y - h / 2, 40, w / 2)
    End Sub
    Sub DrawEllipse(ByVal Pen, ByVal r)
        DrawEllipse(Pen, r.X, r.Y, r.Width, r.Height)
    End Sub
    Sub DrawArc(ByVal Pen, ByVal x, ByVal y, ByVal w, ByVal h, ByVal StartAngle, ByVal SweepAngle)
        Entity("ARC", 10, x + w / 2, 20, -y - h / 2, 40, w / 2, 50, -StartAngle - Math.Max(SweepAngle, 0), 51, -StartAngle - Math.Min(SweepAngle, 0))
    End Sub
    Sub DrawString(ByVal s, ByVal Font, ByVal Brush, ByVal x, ByVal y, Optional ByVal Format = Nothing)
        Entity("TEXT", 10, x, 20, -y - Font.Size, 40, Font.Size)
        PrintLine(1, "1" & vbCrLf & s)
    End Sub
    Sub FillPolygon(ByVal ParamArray Any())
    End Sub
    Sub FillRectangle(ByVal ParamArray Any())
    End Sub
    Sub FillEllipse(ByVal ParamArray Any())
    End Sub

End Class
