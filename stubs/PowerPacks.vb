' Stand-in for the Visual Basic PowerPacks shapes (Microsoft.VisualBasic.PowerPacks), which can't be had here.
' A ShapeContainer is a control that fills its parent, paints the parent's back colour and then its
' shapes, and passes a click on its own area to the topmost shape under the mouse.
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    Public Class ShapeContainer : Inherits Control
        Private ReadOnly mShapes As New ShapeCollection(Me)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Selectable, False)
            Dock = DockStyle.Fill
        End Sub

        ' The first shape of the list is the topmost one, as with a control collection.
        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return mShapes
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i As Integer = mShapes.Items.Count - 1 To 0 Step -1
                If mShapes.Items(i).Visible Then mShapes.Items(i).Draw(e.Graphics)
            Next
        End Sub

        Private Function ShapeAt(ByVal p As Point) As Shape
            For Each s As Shape In mShapes.Items
                If s.Visible AndAlso s.HitTest(p) Then Return s
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim s As Shape = ShapeAt(e.Location)
            Dim c As Cursor = Cursors.Default
            If s IsNot Nothing AndAlso s.ShapeEnabled AndAlso s.ShapeCursor IsNot Nothing Then c = s.ShapeCursor
            If Cursor IsNot c Then Cursor = c
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button <> MouseButtons.Left Then Exit Sub
            Dim s As Shape = ShapeAt(e.Location)
            If s IsNot Nothing AndAlso s.ShapeEnabled Then s.RaiseClick(e)
        End Sub
    End Class

    Public Class ShapeCollection
        Private ReadOnly mOwner As ShapeContainer
        Friend ReadOnly Items As New List(Of Shape)

        Friend Sub New(ByVal owner As ShapeContainer)
            mOwner = owner
        End Sub

        ''' <summary>
        ''' Only AddRange exists in this stub, whereas the PowerPacks ShapeCollection also offers
        ''' Add, Remove, Clear and indexing, so code that uses those members will not build against
        ''' it.
        ''' </summary>
        Public Sub AddRange(ByVal shapes() As Shape)
            For Each s As Shape In shapes
                Items.Add(s)
                s.Owner = mOwner
            Next
            mOwner.Invalidate()
        End Sub
    End Class

    Public MustInherit Class Shape
        Private mBorderColor As Color = Color.Black
        Private mBorderWidth As Integer = 1
        Private mVisible As Boolean = True
        Friend Owner As ShapeContainer

        Public Property Name As String = ""

        Public Property BorderColor As Color
            Get
                Return mBorderColor
            End Get
            Set(ByVal value As Color)
                mBorderColor = value
                Repaint()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return mBorderWidth
            End Get
            Set(ByVal value As Integer)
                mBorderWidth = value
                Repaint()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                Repaint()
            End Set
        End Property

        Protected Sub Repaint()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(ByVal g As Graphics)

        ''' <summary>
        ''' In this stub only RectangleShape overrides this, so a LineShape is never hit: it changes
        ''' no cursor and takes no click. In PowerPacks a LineShape can be clicked like any other
        ''' shape.
        ''' </summary>
        Friend Overridable Function HitTest(ByVal p As Point) As Boolean
            Return False
        End Function

        Friend Overridable ReadOnly Property ShapeEnabled As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overridable ReadOnly Property ShapeCursor As Cursor
            Get
                Return Nothing
            End Get
        End Property

        Friend Overridable Sub RaiseClick(ByVal e As EventArgs)
        End Sub
    End Class

    Public Class LineShape : Inherits Shape
        Private mX1, mY1, mX2, mY2 As Integer

        Public Property X1 As Integer
            Get
                Return mX1
            End Get
            Set(ByVal value As Integer)
                mX1 = value
                Repaint()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return mY1
            End Get
            Set(ByVal value As Integer)
                mY1 = value
                Repaint()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return mX2
            End Get
            Set(ByVal value As Integer)
                mX2 = value
                Repaint()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return mY2
            End Get
            Set(ByVal value As Integer)
                mY2 = value
                Repaint()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(pen, mX1, mY1, mX2, mY2)
            End Using
        End Sub
    End Class

    ' The border is drawn centred on the rectangle from Location to Location + Size.
    Public Class RectangleShape : Inherits Shape
        Private mBounds As New Rectangle(0, 0, 75, 23)
        Private mBackColor As Color = SystemColors.Control
        Private mBackStyle As BackStyle = BackStyle.Transparent
        Private mCornerRadius As Integer
        Private mEnabled As Boolean = True

        ''' <summary>
        ''' Click is declared only on RectangleShape in this stub, while PowerPacks declares Click
        ''' and the other mouse events on the Shape base class, so all of its shapes have them.
        ''' </summary>
        Public Event Click As EventHandler

        Public Property Tag As Object
        Public Property Cursor As Cursor

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(ByVal value As Boolean)
                mEnabled = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                mBackColor = value
                Repaint()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return mBackStyle
            End Get
            Set(ByVal value As BackStyle)
                mBackStyle = value
                Repaint()
            End Set
        End Property

        Public Property CornerRadius As Integer
            Get
                Return mCornerRadius
            End Get
            Set(ByVal value As Integer)
                mCornerRadius = value
                Repaint()
            End Set
        End Property

        Public Property Location As Point
            Get
                Return mBounds.Location
            End Get
            Set(ByVal value As Point)
                mBounds.Location = value
                Repaint()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return mBounds.Size
            End Get
            Set(ByVal value As Size)
                mBounds.Size = value
                Repaint()
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return mBounds.X
            End Get
            Set(ByVal value As Integer)
                mBounds.X = value
                Repaint()
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return mBounds.Y
            End Get
            Set(ByVal value As Integer)
                mBounds.Y = value
                Repaint()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return mBounds.Width
            End Get
            Set(ByVal value As Integer)
                mBounds.Width = value
                Repaint()
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return mBounds.Height
            End Get
            Set(ByVal value As Integer)
                mBounds.Height = value
                Repaint()
            End Set
        End Property

        Private Function Outline() As GraphicsPath
            Dim path As New GraphicsPath()
            Dim r As Rectangle = mBounds
            Dim d As Integer = Math.Min(mCornerRadius * 2, Math.Min(r.Width, r.Height))
            If d <= 0 Then
                path.AddRectangle(r)
            Else
                path.AddArc(r.X, r.Y, d, d, 180, 90)
                path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                path.CloseFigure()
            End If
            Return path
        End Function

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using path As GraphicsPath = Outline()
                If mBackStyle = BackStyle.Opaque Then
                    Using brush As New SolidBrush(mBackColor)
                        g.FillPath(brush, path)
                    End Using
                End If
                If BorderWidth > 0 Then
                    Using pen As New Pen(BorderColor, BorderWidth)
                        g.DrawPath(pen, path)
                    End Using
                End If
            End Using
        End Sub

        ' Anywhere inside the outer edge counts, filled or not.
        Friend Overrides Function HitTest(ByVal p As Point) As Boolean
            Dim half As Integer = BorderWidth \ 2
            Dim r As Rectangle = mBounds
            r.Inflate(half, half)
            Return p.X >= r.Left AndAlso p.X <= r.Right AndAlso p.Y >= r.Top AndAlso p.Y <= r.Bottom
        End Function

        Friend Overrides ReadOnly Property ShapeEnabled As Boolean
            Get
                Return mEnabled
            End Get
        End Property

        Friend Overrides ReadOnly Property ShapeCursor As Cursor
            Get
                Return Cursor
            End Get
        End Property

        Friend Overrides Sub RaiseClick(ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class

End Namespace
