' Part of the stand-in for FarPoint Spread (see FarPoint.vb): the grid control. FpSpread paints
' its first sheet itself (headers, cells, spans, borders, check boxes, buttons), scrolls it with
' real scroll bars, edits unlocked text cells in a text box, and turns the user's clicks and keys
' into CellClick, LeaveCell and ButtonClicked.
Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win.Spread

    Public Class FpSpread
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>A button cell or a check box cell was clicked (the check box has already toggled).</summary>
        Public Event ButtonClicked As EventHandler(Of EditorNotifyEventArgs)
        ''' <summary>A data cell was clicked, before the active cell moves to it.</summary>
        Public Event CellClick As EventHandler(Of CellClickEventArgs)
        ''' <summary>The user is moving the active cell to another cell.</summary>
        Public Event LeaveCell As EventHandler(Of LeaveCellEventArgs)

        Private Shared ReadOnly GridColor As Color = Color.FromArgb(208, 208, 208)
        Private Shared ReadOnly HeaderGridColor As Color = Color.FromArgb(160, 150, 130)
        Private Const WheelStep As Integer = 60

        Private ReadOnly mHScroll As New HorizontalScrollBar
        Private ReadOnly mVScroll As New VerticalScrollBar
        Private mShowH As Boolean
        Private mShowV As Boolean
        Private mBorderStyle As System.Windows.Forms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Private mHPolicy As ScrollBarPolicy = ScrollBarPolicy.AsNeeded
        Private mVPolicy As ScrollBarPolicy = ScrollBarPolicy.AsNeeded
        Private mSkin As SpreadSkin
        Private mInit As Integer
        Private mPressRow As Integer = -1
        Private mPressColumn As Integer = -1
        Private mEditor As TextBox
        Private mEditRow As Integer = -1
        Private mEditColumn As Integer = -1

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            Sheets = New SheetViewCollection(Me)
            mHScroll.Visible = False
            mVScroll.Visible = False
            AddHandler mHScroll.ValueChanged, AddressOf OnScrolled
            AddHandler mVScroll.ValueChanged, AddressOf OnScrolled
            Controls.Add(mHScroll)
            Controls.Add(mVScroll)
        End Sub

#Region "Properties"

        Public ReadOnly Property Sheets As SheetViewCollection

        ''' <summary>The sheet shown: the first one added.</summary>
        Public ReadOnly Property ActiveSheet As SheetView
            Get
                ' In this stub, ActiveSheet is read-only and is always the first sheet added. In
                ' Spread, ActiveSheet can also be set and follows ActiveSheetIndex, so any sheet
                ' of the collection can be the one shown and edited.
                Return If(Sheets.Count > 0, Sheets(0), Nothing)
            End Get
        End Property

        Public ReadOnly Property HorizontalScrollBar As HorizontalScrollBar
            Get
                Return mHScroll
            End Get
        End Property

        Public ReadOnly Property VerticalScrollBar As VerticalScrollBar
            Get
                Return mVScroll
            End Get
        End Property

        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
            Get
                Return mHPolicy
            End Get
            Set(ByVal value As ScrollBarPolicy)
                mHPolicy = value
                SheetChanged(Nothing, True)
            End Set
        End Property

        Public Property VerticalScrollBarPolicy As ScrollBarPolicy
            Get
                Return mVPolicy
            End Get
            Set(ByVal value As ScrollBarPolicy)
                mVPolicy = value
                SheetChanged(Nothing, True)
            End Set
        End Property

        Public Property BorderStyle As System.Windows.Forms.BorderStyle
            Get
                Return mBorderStyle
            End Get
            Set(ByVal value As System.Windows.Forms.BorderStyle)
                mBorderStyle = value
                SheetChanged(Nothing, True)
            End Set
        End Property

        ''' <summary>Gives the header, corner and default cell colours.</summary>
        Public Property Skin As SpreadSkin
            Get
                Return mSkin
            End Get
            Set(ByVal value As SpreadSkin)
                mSkin = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' NamedStyles and TitleInfo are only held here, and the painting never draws a title. In
        ''' Spread, TitleInfo puts a title area above the sheet.
        ''' </summary>
        Public ReadOnly Property NamedStyles As New NamedStyleCollection
        Public ReadOnly Property TitleInfo As New TitleInfo
        ''' <summary>
        ''' Nothing in this stub reads these flags, so setting them changes neither painting,
        ''' scrolling nor clicks. In Spread they govern such things as the cell note indicator and
        ''' whether the selection block stays shown when the control loses the focus.
        ''' </summary>
        Public Property CellNoteIndicatorVisible As Boolean = True
        Public Property RetainSelectionBlock As Boolean = True
        Public Property ScrollBarMaxAlign As Boolean = True
        Public Property ScrollBarShowMax As Boolean = True
        Public Property SelectionBlockOptions As SelectionBlockOptions
        Public Property MoveActiveOnFocus As Boolean = True

#End Region

#Region "Events"

        Protected Overridable Sub OnButtonClicked(ByVal e As EditorNotifyEventArgs)
            RaiseEvent ButtonClicked(Me, e)
        End Sub

        Protected Overridable Sub OnCellClick(ByVal e As CellClickEventArgs)
            RaiseEvent CellClick(Me, e)
        End Sub

        Protected Overridable Sub OnLeaveCell(ByVal e As LeaveCellEventArgs)
            RaiseEvent LeaveCell(Me, e)
        End Sub

#End Region

#Region "Initialisation and changes"

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            SheetChanged(Nothing, True)
        End Sub

        ''' <summary>Something in the sheet (Nothing: in the spread) changed; layout means sizes or counts.</summary>
        Friend Sub SheetChanged(ByVal sheet As SheetView, ByVal layout As Boolean)
            If mInit > 0 OrElse Sheets Is Nothing Then Return
            If sheet IsNot Nothing AndAlso sheet IsNot ActiveSheet Then Return
            If layout Then UpdateScrollBars()
            Invalidate()
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            SheetChanged(Nothing, True)
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            MyBase.OnEnabledChanged(e)
            EndEdit(True)
            Invalidate()
        End Sub

        Private Sub OnScrolled(ByVal sender As Object, ByVal e As EventArgs)
            EndEdit(True)
            Invalidate()
        End Sub

#End Region

#Region "Layout"

        ''' <summary>Where things are on screen for the current sheet, size and scroll position.</summary>
        Private Class Geometry
            ''' <summary>Left edge of each data column, counted from the first, then the right edge of the last.</summary>
            Public ColumnX As Integer()
            Public RowY As Integer()
            ''' <summary>Edges of the column header's rows and of the row header's columns.</summary>
            Public HeaderRowY As Integer()
            Public HeaderColumnX As Integer()
            ''' <summary>The part of the control that shows data cells.</summary>
            Public Data As Rectangle
            ''' <summary>Screen position of the first data cell's corner, scrolled.</summary>
            Public OriginX As Integer
            Public OriginY As Integer
            Public Border As Integer
        End Class

        Private Function BorderWidth() As Integer
            Select Case mBorderStyle
                Case System.Windows.Forms.BorderStyle.None : Return 0
                Case System.Windows.Forms.BorderStyle.FixedSingle : Return 1
                Case Else : Return 2
            End Select
        End Function

        Private Shared Function Edges(ByVal count As Integer, ByVal size As Func(Of Integer, Integer)) As Integer()
            Dim e(count) As Integer
            For i As Integer = 0 To count - 1
                e(i + 1) = e(i) + size(i)
            Next
            Return e
        End Function

        Private Function Measure(ByVal sheet As SheetView) As Geometry
            Dim geo As New Geometry
            geo.Border = BorderWidth()
            geo.ColumnX = Edges(sheet.ColumnCount, Function(i) sheet.Columns.WidthOf(i))
            geo.RowY = Edges(sheet.RowCount, Function(i) sheet.Rows.HeightOf(i))
            geo.HeaderRowY = Edges(If(sheet.ColumnHeader.Visible, sheet.ColumnHeader.RowCount, 0), Function(i) sheet.ColumnHeader.Rows.HeightOf(i))
            geo.HeaderColumnX = Edges(If(sheet.RowHeader.Visible, sheet.RowHeader.ColumnCount, 0), Function(i) sheet.RowHeader.Columns.WidthOf(i))
            Dim left As Integer = geo.Border + geo.HeaderColumnX(geo.HeaderColumnX.Length - 1)
            Dim top As Integer = geo.Border + geo.HeaderRowY(geo.HeaderRowY.Length - 1)
            Dim right As Integer = ClientSize.Width - geo.Border - If(mShowV, mVScroll.Width, 0)
            Dim bottom As Integer = ClientSize.Height - geo.Border - If(mShowH, mHScroll.Height, 0)
            geo.Data = New Rectangle(left, top, Math.Max(0, right - left), Math.Max(0, bottom - top))
            geo.OriginX = left - mHScroll.Value
            geo.OriginY = top - mVScroll.Value
            Return geo
        End Function

        ''' <summary>Shows the scroll bars as their policies and the sheet's size ask, and sets their ranges.</summary>
        Private Sub UpdateScrollBars()
            Dim sheet As SheetView = ActiveSheet
            Dim bw As Integer = BorderWidth()
            Dim totalW, totalH, headW, headH As Integer
            If sheet IsNot Nothing Then
                Dim geo As Geometry = Measure(sheet)
                totalW = geo.ColumnX(geo.ColumnX.Length - 1)
                totalH = geo.RowY(geo.RowY.Length - 1)
                headW = geo.HeaderColumnX(geo.HeaderColumnX.Length - 1)
                headH = geo.HeaderRowY(geo.HeaderRowY.Length - 1)
            End If
            Dim sbW As Integer = SystemInformation.VerticalScrollBarWidth
            Dim sbH As Integer = SystemInformation.HorizontalScrollBarHeight
            Dim viewW As Integer = ClientSize.Width - 2 * bw - headW
            Dim viewH As Integer = ClientSize.Height - 2 * bw - headH
            Dim showV As Boolean = Needed(mVPolicy, totalH, viewH)
            Dim showH As Boolean = Needed(mHPolicy, totalW, viewW)
            If showV AndAlso Not showH Then showH = Needed(mHPolicy, totalW, viewW - sbW)
            If showH AndAlso Not showV Then showV = Needed(mVPolicy, totalH, viewH - sbH)
            If showV Then viewW -= sbW
            If showH Then viewH -= sbH
            mShowV = showV
            mShowH = showH
            Fit(mVScroll, totalH, viewH)
            Fit(mHScroll, totalW, viewW)
            mVScroll.SetBounds(ClientSize.Width - bw - sbW, bw, sbW, Math.Max(0, ClientSize.Height - 2 * bw - If(showH, sbH, 0)))
            mHScroll.SetBounds(bw, ClientSize.Height - bw - sbH, Math.Max(0, ClientSize.Width - 2 * bw - If(showV, sbW, 0)), sbH)
            mVScroll.Visible = showV
            mHScroll.Visible = showH
        End Sub

        Private Shared Function Needed(ByVal policy As ScrollBarPolicy, ByVal total As Integer, ByVal view As Integer) As Boolean
            Select Case policy
                Case ScrollBarPolicy.Always : Return True
                Case ScrollBarPolicy.Never : Return False
                Case Else : Return total > view
            End Select
        End Function

        Private Shared Sub Fit(ByVal bar As ScrollBar, ByVal total As Integer, ByVal view As Integer)
            view = Math.Max(1, view)
            Dim last As Integer = Math.Max(0, total - view)
            If bar.Value > last Then bar.Value = last
            bar.Minimum = 0
            bar.Maximum = Math.Max(0, total - 1)
            bar.LargeChange = view
            bar.SmallChange = 20
            bar.Enabled = total > view
        End Sub

        Private Shared Sub ScrollTo(ByVal bar As ScrollBar, ByVal value As Integer)
            Dim last As Integer = Math.Max(0, bar.Maximum - bar.LargeChange + 1)
            bar.Value = Math.Max(0, Math.Min(last, value))
        End Sub

        ''' <summary>Scrolls so that the cell is in view.</summary>
        Private Sub ScrollIntoView(ByVal row As Integer, ByVal column As Integer)
            Dim sheet As SheetView = ActiveSheet
            If sheet Is Nothing OrElse Not sheet.Data.Contains(row, column) Then Return
            Dim geo As Geometry = Measure(sheet)
            If geo.RowY(row) < mVScroll.Value Then
                ScrollTo(mVScroll, geo.RowY(row))
            ElseIf geo.RowY(row + 1) > mVScroll.Value + geo.Data.Height Then
                ScrollTo(mVScroll, geo.RowY(row + 1) - geo.Data.Height)
            End If
            If geo.ColumnX(column) < mHScroll.Value Then
                ScrollTo(mHScroll, geo.ColumnX(column))
            ElseIf geo.ColumnX(column + 1) > mHScroll.Value + geo.Data.Width Then
                ScrollTo(mHScroll, geo.ColumnX(column + 1) - geo.Data.Width)
            End If
        End Sub

        ''' <summary>Screen rectangle of a cell, over all the cells it spans.</summary>
        Private Shared Function SpanBounds(ByVal area As CellArea, ByVal rowY As Integer(), ByVal columnX As Integer(),
                                           ByVal originX As Integer, ByVal originY As Integer, ByVal row As Integer, ByVal column As Integer) As Rectangle
            Dim d As CellData = area.Find(row, column)
            Dim row2 As Integer = row
            Dim column2 As Integer = column
            If d IsNot Nothing Then
                row2 = Math.Min(rowY.Length - 2, row + d.RowSpan - 1)
                column2 = Math.Min(columnX.Length - 2, column + d.ColumnSpan - 1)
            End If
            Return New Rectangle(originX + columnX(column), originY + rowY(row), columnX(column2 + 1) - columnX(column), rowY(row2 + 1) - rowY(row))
        End Function

        Private Shared Function IndexAt(ByVal edges As Integer(), ByVal offset As Integer) As Integer
            For i As Integer = 0 To edges.Length - 2
                If offset >= edges(i) AndAlso offset < edges(i + 1) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The data cell under a point (the first cell of a span), if any.</summary>
        Private Function HitTest(ByVal pt As Point, ByRef row As Integer, ByRef column As Integer) As Boolean
            Dim sheet As SheetView = ActiveSheet
            If sheet Is Nothing Then Return False
            Dim geo As Geometry = Measure(sheet)
            If Not geo.Data.Contains(pt) Then Return False
            row = IndexAt(geo.RowY, pt.Y - geo.OriginY)
            column = IndexAt(geo.ColumnX, pt.X - geo.OriginX)
            If row < 0 OrElse column < 0 Then Return False
            Dim span As CellData = sheet.Data.SpanAt(row, column)
            If span IsNot Nothing Then
                row = span.Row
                column = span.Column
            End If
            Return True
        End Function

#End Region

#Region "Painting"

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim sheet As SheetView = ActiveSheet
            Dim gray As Color = If(sheet IsNot Nothing AndAlso Not sheet.GrayAreaBackColor.IsEmpty, sheet.GrayAreaBackColor, SystemColors.ControlDark)
            Using b As New SolidBrush(gray)
                g.FillRectangle(b, ClientRectangle)
            End Using

            ' Only the active sheet is painted, and there is no sheet tab strip. In Spread, a
            ' spread with several sheets can show tabs for switching between them.
            If sheet IsNot Nothing Then
                Dim geo As Geometry = Measure(sheet)
                PaintArea(g, sheet.Data, geo.RowY, geo.ColumnX, geo.OriginX, geo.OriginY, geo.Data)
                If geo.HeaderRowY.Length > 1 Then
                    Dim clip As New Rectangle(geo.Data.X, geo.Border, geo.Data.Width, geo.Data.Y - geo.Border)
                    PaintArea(g, sheet.ColumnHeader.Area, geo.HeaderRowY, geo.ColumnX, geo.OriginX, geo.Border, clip)
                End If
                If geo.HeaderColumnX.Length > 1 Then
                    Dim clip As New Rectangle(geo.Border, geo.Data.Y, geo.Data.X - geo.Border, geo.Data.Height)
                    PaintArea(g, sheet.RowHeader.Area, geo.RowY, geo.HeaderColumnX, geo.Border, geo.OriginY, clip)
                End If
                If geo.HeaderRowY.Length > 1 AndAlso geo.HeaderColumnX.Length > 1 Then
                    Dim corner As New Rectangle(geo.Border, geo.Border, geo.Data.X - geo.Border, geo.Data.Y - geo.Border)
                    Dim style As NamedStyle = If(mSkin Is Nothing, Nothing, mSkin.CornerDefaultStyle)
                    Using b As New SolidBrush(If(style Is Nothing OrElse style.BackColor.IsEmpty, SystemColors.Control, style.BackColor))
                        g.FillRectangle(b, corner)
                    End Using
                    Using p As New Pen(HeaderGridColor)
                        g.DrawRectangle(p, corner.X, corner.Y, corner.Width - 1, corner.Height - 1)
                    End Using
                End If

                ' The active cell is framed while the spread has the focus.
                Dim row As Integer = sheet.ActiveRowIndex
                Dim column As Integer = sheet.ActiveColumnIndex
                If ContainsFocus AndAlso sheet.Data.Contains(row, column) Then
                    Dim b As Rectangle = SpanBounds(sheet.Data, geo.RowY, geo.ColumnX, geo.OriginX, geo.OriginY, row, column)
                    Dim state As Drawing2D.GraphicsState = g.Save()
                    g.SetClip(geo.Data, Drawing2D.CombineMode.Intersect)
                    Using p As New Pen(Color.Black, 2)
                        g.DrawRectangle(p, b.X + 1, b.Y + 1, b.Width - 2, b.Height - 2)
                    End Using
                    g.Restore(state)
                End If
            End If

            If mShowH AndAlso mShowV Then
                g.FillRectangle(SystemBrushes.Control, mVScroll.Left, mHScroll.Top, mVScroll.Width, mHScroll.Height)
            End If
            Select Case mBorderStyle
                Case System.Windows.Forms.BorderStyle.FixedSingle
                    ControlPaint.DrawBorder(g, ClientRectangle, Color.DimGray, ButtonBorderStyle.Solid)
                Case System.Windows.Forms.BorderStyle.Fixed3D
                    ControlPaint.DrawBorder3D(g, ClientRectangle, Border3DStyle.Sunken)
            End Select
            MyBase.OnPaint(e)
        End Sub

        ''' <summary>Paints the cells of a sheet or header inside clip; spans are drawn once, over the cells they cover.</summary>
        Private Sub PaintArea(ByVal g As Graphics, ByVal area As CellArea, ByVal rowY As Integer(), ByVal columnX As Integer(),
                              ByVal originX As Integer, ByVal originY As Integer, ByVal clip As Rectangle)
            Dim rows As Integer = rowY.Length - 1
            Dim columns As Integer = columnX.Length - 1
            If rows <= 0 OrElse columns <= 0 OrElse clip.Width <= 0 OrElse clip.Height <= 0 Then Return
            Dim covered(rows - 1, columns - 1) As Boolean
            For Each d As CellData In area.Spans()
                For r As Integer = d.Row To Math.Min(rows - 1, d.Row + d.RowSpan - 1)
                    For c As Integer = d.Column To Math.Min(columns - 1, d.Column + d.ColumnSpan - 1)
                        If r <> d.Row OrElse c <> d.Column Then covered(r, c) = True
                    Next
                Next
            Next
            Dim state As Drawing2D.GraphicsState = g.Save()
            g.SetClip(clip, Drawing2D.CombineMode.Intersect)
            For r As Integer = 0 To rows - 1
                If originY + rowY(r) >= clip.Bottom Then Exit For
                For c As Integer = 0 To columns - 1
                    If covered(r, c) Then Continue For
                    Dim bounds As Rectangle = SpanBounds(area, rowY, columnX, originX, originY, r, c)
                    If bounds.Width <= 0 OrElse bounds.Height <= 0 OrElse Not bounds.IntersectsWith(clip) Then Continue For
                    PaintCell(g, area, r, c, bounds)
                Next
            Next
            g.Restore(state)
        End Sub

        Private Function DefaultStyleOf(ByVal area As CellArea) As NamedStyle
            If mSkin Is Nothing Then Return Nothing
            If area.IsData Then Return mSkin.DefaultStyle
            If area Is area.Sheet.ColumnHeader.Area Then Return mSkin.ColumnHeaderDefaultStyle
            Return mSkin.RowHeaderDefaultStyle
        End Function

        Private Sub PaintCell(ByVal g As Graphics, ByVal area As CellArea, ByVal row As Integer, ByVal column As Integer, ByVal bounds As Rectangle)
            Dim sheet As SheetView = area.Sheet
            Dim d As CellData = area.Find(row, column)
            Dim style As NamedStyle = DefaultStyleOf(area)
            Dim locked As Boolean = area.LockedOf(row, column)

            Dim back As Color = area.BackColorOf(row, column)
            If back.IsEmpty AndAlso style IsNot Nothing Then back = style.BackColor
            If back.IsEmpty Then back = If(area.IsData, SystemColors.Window, SystemColors.Control)
            Using b As New SolidBrush(back)
                g.FillRectangle(b, bounds)
            End Using

            Dim fore As Color = If(d Is Nothing, Color.Empty, d.ForeColor)
            If area.IsData AndAlso locked AndAlso Not sheet.LockForeColor.IsEmpty Then fore = sheet.LockForeColor
            If fore.IsEmpty AndAlso style IsNot Nothing Then fore = style.ForeColor
            If fore.IsEmpty Then fore = If(area.IsData, SystemColors.WindowText, SystemColors.ControlText)
            Dim font As Font = If(d Is Nothing OrElse d.Font Is Nothing, Me.Font, d.Font)
            Dim h As CellHorizontalAlignment = area.HorizontalAlignmentOf(row, column)
            Dim v As CellVerticalAlignment = area.VerticalAlignmentOf(row, column)
            Dim value As Object = If(d Is Nothing, Nothing, d.Value)
            Dim cellType As BaseCellType = area.CellTypeOf(row, column)
            Dim pressed As Boolean = area.IsData AndAlso row = mPressRow AndAlso column = mPressColumn
            Dim active As Boolean = Enabled AndAlso Not locked

            If Not area.IsData Then
                DrawText(g, sheet.HeaderText(area, row, column), font, fore, bounds, h, v, True, False, False)
            ElseIf TypeOf cellType Is CheckBoxCellType Then
                DrawCheckBox(g, bounds, h, v, SheetView.IsChecked(value), active, pressed)
            ElseIf TypeOf cellType Is ButtonCellType Then
                DrawButton(g, DirectCast(cellType, ButtonCellType), SheetView.TextOf(value), font, bounds, active, pressed)
            Else
                Dim text As TextCellType = TryCast(cellType, TextCellType)
                Dim wrap As Boolean = text IsNot Nothing AndAlso text.WordWrap
                Dim vertical As Boolean = text IsNot Nothing AndAlso text.TextOrientation = TextOrientation.TextVertical
                Dim isNumber As Boolean = value IsNot Nothing AndAlso Not TypeOf value Is String AndAlso Not TypeOf value Is Boolean AndAlso IsNumeric(value)
                DrawText(g, SheetView.TextOf(value), font, fore, bounds, h, v, wrap, vertical, isNumber)
            End If

            Using p As New Pen(If(area.IsData, GridColor, HeaderGridColor))
                g.DrawLine(p, bounds.Right - 1, bounds.Top, bounds.Right - 1, bounds.Bottom - 1)
                g.DrawLine(p, bounds.Left, bounds.Bottom - 1, bounds.Right - 1, bounds.Bottom - 1)
            End Using
            If d IsNot Nothing AndAlso d.Border IsNot Nothing Then DrawBorder(g, d.Border, bounds)
        End Sub

        Private Shared Sub DrawText(ByVal g As Graphics, ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal bounds As Rectangle,
                                    ByVal h As CellHorizontalAlignment, ByVal v As CellVerticalAlignment,
                                    ByVal wrap As Boolean, ByVal vertical As Boolean, ByVal isNumber As Boolean)
            If String.IsNullOrEmpty(text) Then Return
            If vertical Then
                Dim chars As New List(Of String)
                For Each ch As Char In text
                    If ch <> vbCr AndAlso ch <> vbLf Then chars.Add(ch)
                Next
                text = String.Join(vbLf, chars)
            End If
            Using f As New StringFormat(), b As New SolidBrush(color)
                Select Case h
                    Case CellHorizontalAlignment.Center : f.Alignment = StringAlignment.Center
                    Case CellHorizontalAlignment.Right : f.Alignment = StringAlignment.Far
                    Case CellHorizontalAlignment.Left : f.Alignment = StringAlignment.Near
                    Case Else : f.Alignment = If(isNumber, StringAlignment.Far, StringAlignment.Near)
                End Select
                Select Case v
                    Case CellVerticalAlignment.Top : f.LineAlignment = StringAlignment.Near
                    Case CellVerticalAlignment.Bottom : f.LineAlignment = StringAlignment.Far
                    Case Else : f.LineAlignment = StringAlignment.Center
                End Select
                If Not wrap AndAlso Not vertical Then f.FormatFlags = StringFormatFlags.NoWrap
                f.Trimming = StringTrimming.None
                Dim r As Rectangle = Rectangle.Inflate(bounds, -2, -1)
                g.DrawString(text, font, b, New RectangleF(r.X, r.Y, r.Width, r.Height), f)
            End Using
        End Sub

        Private Shared Function Place(ByVal start As Integer, ByVal length As Integer, ByVal size As Integer, ByVal near As Boolean, ByVal far As Boolean) As Integer
            If near Then Return start + 3
            If far Then Return start + length - size - 4
            Return start + (length - size) \ 2
        End Function

        Private Shared Sub DrawCheckBox(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal h As CellHorizontalAlignment, ByVal v As CellVerticalAlignment,
                                        ByVal checked As Boolean, ByVal active As Boolean, ByVal pressed As Boolean)
            Const size As Integer = 13
            Dim x As Integer = Place(bounds.X, bounds.Width, size, h = CellHorizontalAlignment.Left, h = CellHorizontalAlignment.Right)
            Dim y As Integer = Place(bounds.Y, bounds.Height, size, v = CellVerticalAlignment.Top, v = CellVerticalAlignment.Bottom)
            Dim state As ButtonState = If(checked, ButtonState.Checked, ButtonState.Normal)
            If Not active Then state = state Or ButtonState.Inactive
            If pressed Then state = state Or ButtonState.Pushed
            ControlPaint.DrawCheckBox(g, x, y, size, size, state)
        End Sub

        Private Shared Sub DrawButton(ByVal g As Graphics, ByVal button As ButtonCellType, ByVal cellText As String, ByVal font As Font,
                                      ByVal bounds As Rectangle, ByVal active As Boolean, ByVal pressed As Boolean)
            Dim b As New Rectangle(bounds.X + 1, bounds.Y + 1, bounds.Width - 3, bounds.Height - 3)
            If b.Width <= 2 OrElse b.Height <= 2 Then Return
            Dim face As Color = If(button.ButtonColor.IsEmpty, SystemColors.Control, button.ButtonColor)
            If button.ButtonColor2.IsEmpty Then
                Using brush As New SolidBrush(face)
                    g.FillRectangle(brush, b)
                End Using
            Else
                Using brush As New Drawing2D.LinearGradientBrush(b, face, button.ButtonColor2, button.GradientMode)
                    g.FillRectangle(brush, b)
                End Using
            End If
            ControlPaint.DrawBorder3D(g, b, If(pressed, Border3DStyle.Sunken, Border3DStyle.Raised))
            Dim caption As String = If(String.IsNullOrEmpty(button.Text), cellText, button.Text)
            If pressed Then b.Offset(1, 1)
            DrawText(g, caption, font, If(active, SystemColors.ControlText, SystemColors.GrayText), b,
                     CellHorizontalAlignment.Center, CellVerticalAlignment.Center, False, False, False)
        End Sub

        Private Shared Sub DrawBorder(ByVal g As Graphics, ByVal border As ComplexBorder, ByVal b As Rectangle)
            Using p As New Pen(Color.Black)
                If IsLine(border.Left) Then g.DrawLine(p, b.Left, b.Top, b.Left, b.Bottom - 1)
                If IsLine(border.Top) Then g.DrawLine(p, b.Left, b.Top, b.Right - 1, b.Top)
                If IsLine(border.Right) Then g.DrawLine(p, b.Right - 1, b.Top, b.Right - 1, b.Bottom - 1)
                If IsLine(border.Bottom) Then g.DrawLine(p, b.Left, b.Bottom - 1, b.Right - 1, b.Bottom - 1)
            End Using
        End Sub

        Private Shared Function IsLine(ByVal side As ComplexBorderSide) As Boolean
            Return side IsNot Nothing AndAlso side.Style <> ComplexBorderSideStyle.None
        End Function

#End Region

#Region "Mouse and keyboard"

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Not ContainsFocus Then Focus()
            If e.Button <> MouseButtons.Left Then Return
            Dim row, column As Integer
            If HitTest(e.Location, row, column) Then PressCell(row, column)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Left OrElse mPressRow < 0 Then Return
            Dim row As Integer = -1
            Dim column As Integer = -1
            HitTest(e.Location, row, column)
            ReleaseCell(row, column)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim row, column As Integer
            If e.Button = MouseButtons.Left AndAlso HitTest(e.Location, row, column) AndAlso IsEditable(row, column) Then BeginEdit(Nothing)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            ScrollTo(mVScroll, mVScroll.Value - Math.Sign(e.Delta) * WheelStep)
        End Sub

        ''' <summary>
        ''' Does what a left click on a data cell does: CellClick, the move of the active cell (with
        ''' LeaveCell), then for an unlocked button or check box cell the push (toggle and ButtonClicked).
        ''' Nothing happens while the spread is disabled. Tests may call it (by reflection).
        ''' </summary>
        Friend Sub ClickCell(ByVal row As Integer, ByVal column As Integer)
            Dim sheet As SheetView = ActiveSheet
            If Not Enabled OrElse sheet Is Nothing OrElse Not sheet.Data.Contains(row, column) Then Return
            PressCell(row, column)
            ReleaseCell(row, column)
        End Sub

        Private Sub PressCell(ByVal row As Integer, ByVal column As Integer)
            EndEdit(True)
            OnCellClick(New CellClickEventArgs(row, column))
            MoveActiveCell(row, column)
            If IsPushable(row, column) Then
                mPressRow = row
                mPressColumn = column
                Invalidate()
            End If
        End Sub

        ''' <summary>Ends a press; a push when released on the pressed cell.</summary>
        Private Sub ReleaseCell(ByVal row As Integer, ByVal column As Integer)
            If mPressRow < 0 Then Return
            Dim hit As Boolean = row = mPressRow AndAlso column = mPressColumn
            mPressRow = -1
            mPressColumn = -1
            Invalidate()
            If hit AndAlso IsPushable(row, column) Then PushCell(row, column)
        End Sub

        ''' <summary>A check box toggles first; then ButtonClicked is raised for either kind.</summary>
        Private Sub PushCell(ByVal row As Integer, ByVal column As Integer)
            Dim sheet As SheetView = ActiveSheet
            If TypeOf sheet.Data.CellTypeOf(row, column) Is CheckBoxCellType Then
                Dim d As CellData = sheet.Data.Item(row, column)
                d.Value = Not SheetView.IsChecked(d.Value)
                sheet.Changed(False)
            End If
            OnButtonClicked(New EditorNotifyEventArgs(row, column))
        End Sub

        Private Function IsPushable(ByVal row As Integer, ByVal column As Integer) As Boolean
            Dim sheet As SheetView = ActiveSheet
            If Not Enabled OrElse sheet Is Nothing OrElse Not sheet.Data.Contains(row, column) OrElse sheet.Data.LockedOf(row, column) Then Return False
            Dim cellType As BaseCellType = sheet.Data.CellTypeOf(row, column)
            Return TypeOf cellType Is CheckBoxCellType OrElse TypeOf cellType Is ButtonCellType
        End Function

        Private Function IsEditable(ByVal row As Integer, ByVal column As Integer) As Boolean
            Dim sheet As SheetView = ActiveSheet
            If Not Enabled OrElse sheet Is Nothing OrElse Not sheet.Data.Contains(row, column) OrElse sheet.Data.LockedOf(row, column) Then Return False
            Dim cellType As BaseCellType = sheet.Data.CellTypeOf(row, column)
            Return cellType Is Nothing OrElse TypeOf cellType Is TextCellType OrElse TypeOf cellType Is GeneralCellType
        End Function

        Private Sub MoveActiveCell(ByVal row As Integer, ByVal column As Integer)
            Dim sheet As SheetView = ActiveSheet
            If row = sheet.ActiveRowIndex AndAlso column = sheet.ActiveColumnIndex Then Return
            OnLeaveCell(New LeaveCellEventArgs(sheet.ActiveRowIndex, sheet.ActiveColumnIndex, row, column))
            sheet.SetActiveCell(row, column)
            ScrollIntoView(row, column)
        End Sub

        ''' <summary>Moves the active cell by one row or column, stepping over spans.</summary>
        Private Sub MoveBy(ByVal rowStep As Integer, ByVal columnStep As Integer)
            Dim sheet As SheetView = ActiveSheet
            If sheet.RowCount = 0 OrElse sheet.ColumnCount = 0 Then Return
            Dim row As Integer = sheet.ActiveRowIndex
            Dim column As Integer = sheet.ActiveColumnIndex
            If row < 0 OrElse column < 0 Then
                row = 0
                column = 0
            Else
                Dim here As CellData = sheet.Data.SpanAt(row, column)
                If here IsNot Nothing AndAlso rowStep > 0 Then row = here.Row + here.RowSpan - 1
                If here IsNot Nothing AndAlso columnStep > 0 Then column = here.Column + here.ColumnSpan - 1
                row = Math.Max(0, Math.Min(sheet.RowCount - 1, row + rowStep))
                column = Math.Max(0, Math.Min(sheet.ColumnCount - 1, column + columnStep))
            End If
            Dim span As CellData = sheet.Data.SpanAt(row, column)
            If span IsNot Nothing Then
                row = span.Row
                column = span.Column
            End If
            MoveActiveCell(row, column)
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Dim sheet As SheetView = ActiveSheet
            If e.Handled OrElse sheet Is Nothing Then Return
            Dim row As Integer = sheet.ActiveRowIndex
            Dim column As Integer = sheet.ActiveColumnIndex
            Select Case e.KeyCode
                Case Keys.Up : MoveBy(-1, 0)
                Case Keys.Down : MoveBy(1, 0)
                Case Keys.Left : MoveBy(0, -1)
                Case Keys.Right : MoveBy(0, 1)
                Case Keys.Space
                    If Not IsPushable(row, column) Then Return
                    PushCell(row, column)
                Case Keys.F2
                    If Not IsEditable(row, column) Then Return
                    BeginEdit(Nothing)
                Case Else
                    Return
            End Select
            e.Handled = True
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Dim sheet As SheetView = ActiveSheet
            If e.Handled OrElse sheet Is Nothing OrElse Char.IsControl(e.KeyChar) Then Return
            If IsEditable(sheet.ActiveRowIndex, sheet.ActiveColumnIndex) Then
                BeginEdit(e.KeyChar.ToString())
                e.Handled = True
            End If
        End Sub

#End Region

#Region "Editing"

        ''' <summary>Opens a text box over the active cell; initial replaces the cell's text (Nothing: keep it).</summary>
        Private Sub BeginEdit(ByVal initial As String)
            Dim sheet As SheetView = ActiveSheet
            Dim row As Integer = sheet.ActiveRowIndex
            Dim column As Integer = sheet.ActiveColumnIndex
            If Not IsEditable(row, column) Then Return
            ScrollIntoView(row, column)
            If mEditor Is Nothing Then
                mEditor = New TextBox With {.BorderStyle = System.Windows.Forms.BorderStyle.None, .Visible = False}
                AddHandler mEditor.KeyDown, AddressOf OnEditorKeyDown
                AddHandler mEditor.LostFocus, AddressOf OnEditorLostFocus
                Controls.Add(mEditor)
            End If
            Dim geo As Geometry = Measure(sheet)
            Dim b As Rectangle = SpanBounds(sheet.Data, geo.RowY, geo.ColumnX, geo.OriginX, geo.OriginY, row, column)
            Dim d As CellData = sheet.Data.Find(row, column)
            mEditRow = row
            mEditColumn = column
            mEditor.Font = If(d Is Nothing OrElse d.Font Is Nothing, Me.Font, d.Font)
            mEditor.SetBounds(b.X + 2, b.Y + Math.Max(1, (b.Height - mEditor.Height) \ 2), Math.Max(1, b.Width - 4), mEditor.Height)
            mEditor.Text = If(initial, SheetView.TextOf(If(d Is Nothing, Nothing, d.Value)))
            mEditor.Visible = True
            mEditor.Focus()
            mEditor.SelectionStart = mEditor.TextLength
        End Sub

        ''' <summary>Closes the text box, storing its text in the cell when commit is True.</summary>
        Private Sub EndEdit(ByVal commit As Boolean)
            If mEditRow < 0 Then Return
            Dim row As Integer = mEditRow
            Dim column As Integer = mEditColumn
            mEditRow = -1
            mEditColumn = -1
            Dim sheet As SheetView = ActiveSheet
            If commit AndAlso sheet IsNot Nothing AndAlso sheet.Data.Contains(row, column) Then
                Dim text As String = mEditor.Text
                Dim number As Double
                Dim d As CellData = sheet.Data.Item(row, column)
                If TypeOf sheet.Data.CellTypeOf(row, column) Is TextCellType Then
                    d.Value = text
                ElseIf text = "" Then
                    d.Value = Nothing
                ElseIf Double.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, number) Then
                    d.Value = number
                Else
                    d.Value = text
                End If
                sheet.Changed(False)
            End If
            Dim hadFocus As Boolean = mEditor.ContainsFocus
            mEditor.Visible = False
            If hadFocus Then Focus()
        End Sub

        Private Sub OnEditorKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Enter : EndEdit(True)
                Case Keys.Escape : EndEdit(False)
                Case Else : Return
            End Select
            e.Handled = True
            e.SuppressKeyPress = True
        End Sub

        Private Sub OnEditorLostFocus(ByVal sender As Object, ByVal e As EventArgs)
            EndEdit(True)
        End Sub

#End Region

    End Class

End Namespace
