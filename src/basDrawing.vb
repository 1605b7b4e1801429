Option Explicit On
Imports System.Drawing.Drawing2D


''' <summary>
''' Draws markers, rectangles, circles, arcs, polygons, polylines and text onto a Graphics from
''' model coordinates whose Y axis points up. Every routine multiplies model values by the scale
''' factor bairitu and negates Y, so positive model coordinates land at negative device Y, and the
''' Graphics transform decides where they appear. The DrawGraph routines and DrawAreaLeftTopPoint
''' only pick colours and pass through to the general routines.
''' </summary>
Module basDrawing
    Public Sub DrawAreaLeftTopPoint(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal x As Double, ByVal y As Double)
        ' Marks the point with DrawPoint's fixed-size dot, outlined and filled in white.
        DrawPoint(Objg, bairitu, x, y, Pens.White, Brushes.White)
    End Sub

    Public Sub DrawGraphPaintPolygon(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal point() As Drawing.Point)
        ' An empty array draws nothing.
        If point.Count = 0 Then Exit Sub

        DrawPolygon(Objg, bairitu, New Pen(DRAW_GRAPH_PAINTCOLOR, 1), New SolidBrush(DRAW_GRAPH_PAINTCOLOR), point)
    End Sub
    Public Sub DrawGraphLine(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal point() As Drawing.Point)

        DrawLines(Objg, bairitu, New Pen(DRAW_GRAPH_PAINTCOLOR, 1), point)
    End Sub

    Public Sub DrawRectangle(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal x As Double, ByVal y As Double _
                        , ByVal width As Double, ByVal height As Double, ByVal penColor As Pen, ByVal brushColor As Brush)

        ' (x, y) is the lower-left corner in model space, so the upper edge y + height becomes the
        ' device top after negation. Example: x=1, y=2, width=3, height=4, bairitu=10 gives
        ' Rectangle(10, -60, 30, 40).
        Dim left, top As Double
        left = x
        top = y + height
        Dim rect As Rectangle = New Rectangle(left * bairitu, -top * bairitu, width * bairitu, height * bairitu)
        Objg.FillRectangle(brushColor, rect)
        Objg.DrawRectangle(penColor, rect)
    End Sub

    Public Sub DrawCircle(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal x As Double, ByVal y As Double, ByVal r As Double, ByVal penColor As Pen, ByVal brushColor As Brush, ByVal startangle As Single, ByVal endangle As Single)

        Dim rect As Rectangle
        Dim left, top As Double
        left = x - r
        top = y + r
        rect = New Rectangle(left * bairitu, -top * bairitu, r * 2 * bairitu, r * 2 * bairitu)
        ' Only an exact 0 to 360 request draws a filled circle; any other pair draws an unfilled
        ' arc with sweep endangle minus startangle, so 30 and 90 give a 60-degree sweep, measured
        ' in device space, where positive angles run clockwise on screen.
        If startangle = 0 And endangle = 360 Then
            Objg.DrawArc(penColor, rect, startangle, endangle)
            Objg.FillEllipse(brushColor, rect)
        Else
            Objg.DrawArc(penColor, rect, startangle, endangle - startangle)

        End If
    End Sub

    Public Sub DrawPoint(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal x As Double, ByVal y As Double, ByVal penColor As Pen, ByVal brushColor As Brush)

        ' The radius is 2 device pixels and is not scaled, so only the centre moves with bairitu:
        ' x=1.5, y=2, bairitu=10 gives Rectangle(13, -22, 4, 4).
        Dim r As Integer = 2
        Dim rect As Rectangle
        Dim left, top As Double
        left = x * bairitu - r
        top = y * bairitu + r
        rect = New Rectangle(left, -top, r * 2, r * 2)
        Objg.DrawArc(penColor, rect, 0, 360)
        Objg.FillEllipse(brushColor, rect)

    End Sub

    Public Sub DrawPolygon(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal penColor As Pen, ByVal brushColor As Brush, ByVal point() As Drawing.Point)
        Dim i As Integer
        Dim resultPoint() As Drawing.Point
        ' Cloning the array of Point structures leaves the caller's points untouched; scaled
        ' values go back into Integer fields, so they are rounded.
        resultPoint = point.Clone
        For i = 0 To UBound(resultPoint)
            resultPoint(i).X = resultPoint(i).X * bairitu
            resultPoint(i).Y = (0 - resultPoint(i).Y) * bairitu
        Next
        Objg.DrawPolygon(penColor, resultPoint)
        Objg.FillPolygon(brushColor, resultPoint)
    End Sub

    Public Sub DrawLines(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal pen As Pen, ByVal point() As Drawing.Point)
        Dim i As Integer
        Dim resultPoint() As Drawing.Point
        resultPoint = point.Clone
        For i = 0 To UBound(resultPoint)
            resultPoint(i).X = resultPoint(i).X * bairitu
            resultPoint(i).Y = (0 - resultPoint(i).Y) * bairitu
        Next
        Objg.DrawLines(pen, resultPoint)
    End Sub

    Public Sub DrawLine(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal pen As Pen, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal X2 As Integer, ByVal Y2 As Integer)
        Dim Pnt1, Pnt2 As Drawing.Point
        Pnt1.X = X1 * bairitu
        Pnt1.Y = (0 - Y1) * bairitu
        Pnt2.X = X2 * bairitu
        Pnt2.Y = (0 - Y2) * bairitu
        Objg.DrawLine(pen, Pnt1, Pnt2)
    End Sub

    Public Sub DrawString(ByVal Objg As System.Drawing.Graphics, ByVal bairitu As Double, ByVal strValue As String, ByVal fnt As Font, ByVal Color As Brush, ByVal X1 As Integer, ByVal Y1 As Integer, Optional ByVal ofsetX As Double = 0, Optional ByVal ofsetY As Double = 0)
        Dim Pnt1 As Drawing.Point
        ' The anchor sits 5 pixels right of and 8 pixels above the scaled point, and ofsetX/ofsetY
        ' shift it further right and up in unscaled pixels; X1=10, Y1=5, bairitu=2 with no offsets
        ' gives (25, -18).
        Pnt1.X = X1 * bairitu + 5 + ofsetX
        Pnt1.Y = (0 - Y1) * bairitu - 8 - ofsetY
        Objg.DrawString(strValue, fnt, Color, Pnt1)

    End Sub

End Module
