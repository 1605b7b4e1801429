' Part of the stand-in for FarPoint Spread (see FarPoint.vb): the sheet model. A SheetView holds
' its cells sparsely, so a designer that sets thousands of cells makes only small objects; the
' FpSpread that shows the sheet repaints when the sheet tells it something changed.
Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win.Spread

    ''' <summary>What one cell holds. Made only for cells that something is set on.</summary>
    Friend Class CellData
        Friend ReadOnly Row As Integer
        Friend ReadOnly Column As Integer
        Friend Value As Object
        Friend CellType As BaseCellType
        Friend Locked As Boolean?
        Friend BackColor As Color = Color.Empty
        Friend ForeColor As Color = Color.Empty
        Friend HorizontalAlignment As CellHorizontalAlignment?
        Friend VerticalAlignment As CellVerticalAlignment?
        Friend Border As ComplexBorder
        Friend RowSpan As Integer = 1
        Friend ColumnSpan As Integer = 1
        Friend Font As Font
        Friend ParseFormatString As String
        Friend ParseFormatInfo As IFormatProvider
        Friend NoteStyle As NoteStyle
        Friend VisualStyles As VisualStyles
        Friend ParentStyleName As String

        Friend Sub New(ByVal row As Integer, ByVal column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub

        Friend ReadOnly Property IsSpan As Boolean
            Get
                Return RowSpan > 1 OrElse ColumnSpan > 1
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A block of cells: the sheet's data area, its column header or its row header. Only the data
    ''' area takes defaults (cell type, colour, alignment, locking) from its rows and columns.
    ''' </summary>
    Friend Class CellArea
        Friend ReadOnly Sheet As SheetView
        Friend ReadOnly Rows As Rows
        Friend ReadOnly Columns As Columns
        Friend ReadOnly IsData As Boolean
        Private ReadOnly mCells As New Dictionary(Of Long, CellData)

        Friend Sub New(ByVal sheet As SheetView, ByVal rows As Rows, ByVal columns As Columns, ByVal isData As Boolean)
            Me.Sheet = sheet
            Me.Rows = rows
            Me.Columns = columns
            Me.IsData = isData
        End Sub

        Friend ReadOnly Property RowCount As Integer
            Get
                Return If(Me Is Sheet.ColumnHeader.Area, Sheet.ColumnHeader.RowCount, Sheet.RowCount)
            End Get
        End Property

        Friend ReadOnly Property ColumnCount As Integer
            Get
                Return If(Me Is Sheet.RowHeader.Area, Sheet.RowHeader.ColumnCount, Sheet.ColumnCount)
            End Get
        End Property

        Friend Function Contains(ByVal row As Integer, ByVal column As Integer) As Boolean
            Return row >= 0 AndAlso column >= 0 AndAlso row < RowCount AndAlso column < ColumnCount
        End Function

        Private Shared Function KeyOf(ByVal row As Integer, ByVal column As Integer) As Long
            Return CLng(row) * &H100000000L + column
        End Function

        ''' <summary>The cell's data, or Nothing when nothing was ever set on it.</summary>
        Friend Function Find(ByVal row As Integer, ByVal column As Integer) As CellData
            Dim d As CellData = Nothing
            mCells.TryGetValue(KeyOf(row, column), d)
            Return d
        End Function

        ''' <summary>The cell's data, made on first use.</summary>
        Friend Function Item(ByVal row As Integer, ByVal column As Integer) As CellData
            Dim key As Long = KeyOf(row, column)
            Dim d As CellData = Nothing
            If Not mCells.TryGetValue(key, d) Then
                d = New CellData(row, column)
                mCells.Add(key, d)
            End If
            Return d
        End Function

        Friend Sub Clear()
            mCells.Clear()
        End Sub

        ''' <summary>Drops the cells at or past the given row count or column count.</summary>
        Friend Sub RemoveFrom(ByVal rowCount As Integer, ByVal columnCount As Integer)
            Dim gone As New List(Of Long)
            For Each pair As KeyValuePair(Of Long, CellData) In mCells
                If pair.Value.Row >= rowCount OrElse pair.Value.Column >= columnCount Then gone.Add(pair.Key)
            Next
            For Each key As Long In gone
                mCells.Remove(key)
            Next
        End Sub

        ''' <summary>The cells that span more than one row or column.</summary>
        Friend Function Spans() As List(Of CellData)
            Dim list As New List(Of CellData)
            For Each d As CellData In mCells.Values
                If d.IsSpan Then list.Add(d)
            Next
            Return list
        End Function

        ''' <summary>The spanning cell that covers (row, column), or Nothing.</summary>
        Friend Function SpanAt(ByVal row As Integer, ByVal column As Integer) As CellData
            For Each d As CellData In mCells.Values
                If d.IsSpan AndAlso d.Row <= row AndAlso row < d.Row + d.RowSpan AndAlso d.Column <= column AndAlso column < d.Column + d.ColumnSpan Then Return d
            Next
            Return Nothing
        End Function

        Friend Function CellTypeOf(ByVal row As Integer, ByVal column As Integer) As BaseCellType
            Dim d As CellData = Find(row, column)
            If d IsNot Nothing AndAlso d.CellType IsNot Nothing Then Return d.CellType
            If Not IsData Then Return Nothing
            Dim r As Row = Rows.Find(row)
            If r IsNot Nothing AndAlso r.CellType IsNot Nothing Then Return r.CellType
            Dim c As Column = Columns.Find(column)
            If c IsNot Nothing Then Return c.CellType
            Return Nothing
        End Function

        Friend Function LockedOf(ByVal row As Integer, ByVal column As Integer) As Boolean
            Dim d As CellData = Find(row, column)
            If d IsNot Nothing AndAlso d.Locked.HasValue Then Return d.Locked.Value
            If Not IsData Then Return True
            Dim r As Row = Rows.Find(row)
            If r IsNot Nothing AndAlso r.LockedSetting.HasValue Then Return r.LockedSetting.Value
            Return False
        End Function

        Friend Function BackColorOf(ByVal row As Integer, ByVal column As Integer) As Color
            Dim d As CellData = Find(row, column)
            If d IsNot Nothing AndAlso Not d.BackColor.IsEmpty Then Return d.BackColor
            If Not IsData Then Return Color.Empty
            Dim c As Column = Columns.Find(column)
            If c IsNot Nothing Then Return c.BackColor
            Return Color.Empty
        End Function

        Friend Function HorizontalAlignmentOf(ByVal row As Integer, ByVal column As Integer) As CellHorizontalAlignment
            Dim d As CellData = Find(row, column)
            If d IsNot Nothing AndAlso d.HorizontalAlignment.HasValue Then Return d.HorizontalAlignment.Value
            Dim c As Column = If(IsData, Columns.Find(column), Nothing)
            If c IsNot Nothing AndAlso c.HorizontalAlignmentSetting.HasValue Then Return c.HorizontalAlignmentSetting.Value
            Return If(IsData, CellHorizontalAlignment.General, CellHorizontalAlignment.Center)
        End Function

        Friend Function VerticalAlignmentOf(ByVal row As Integer, ByVal column As Integer) As CellVerticalAlignment
            Dim d As CellData = Find(row, column)
            If d IsNot Nothing AndAlso d.VerticalAlignment.HasValue Then Return d.VerticalAlignment.Value
            Dim c As Column = If(IsData, Columns.Find(column), Nothing)
            If c IsNot Nothing AndAlso c.VerticalAlignmentSetting.HasValue Then Return c.VerticalAlignmentSetting.Value
            Return CellVerticalAlignment.General
        End Function
    End Class

    ''' <summary>
    ''' One cell, or the block of cells from (row, column) to (row2, column2). Setting a property
    ''' sets it on every cell of the block; reading gives the first cell's.
    ''' </summary>
    Public Class Cell
        Private ReadOnly mArea As CellArea
        Private ReadOnly mRow As Integer
        Private ReadOnly mColumn As Integer
        Private ReadOnly mRow2 As Integer
        Private ReadOnly mColumn2 As Integer

        Friend Sub New(ByVal area As CellArea, ByVal row As Integer, ByVal column As Integer, ByVal row2 As Integer, ByVal column2 As Integer)
            mArea = area
            mRow = row
            mColumn = column
            mRow2 = row2
            mColumn2 = column2
        End Sub

        Private ReadOnly Property First As CellData
            Get
                Return mArea.Find(mRow, mColumn)
            End Get
        End Property

        ''' <summary>Applies a change to each cell of the block that lies inside the sheet (or header).</summary>
        Private Sub SetAll(ByVal change As Action(Of CellData), ByVal layout As Boolean)
            Dim lastRow As Integer = Math.Min(mRow2, mArea.RowCount - 1)
            Dim lastColumn As Integer = Math.Min(mColumn2, mArea.ColumnCount - 1)
            For r As Integer = Math.Max(0, mRow) To lastRow
                For c As Integer = Math.Max(0, mColumn) To lastColumn
                    change(mArea.Item(r, c))
                Next
            Next
            mArea.Sheet.Changed(layout)
        End Sub

        Public Property Value As Object
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, Nothing, d.Value)
            End Get
            Set(ByVal value As Object)
                SetAll(Sub(d) d.Value = value, False)
            End Set
        End Property

        ''' <summary>The value as shown. Setting it sets Value (True/False for a check box cell).</summary>
        Public Property Text As String
            Get
                Return SheetView.TextOf(Value)
            End Get
            Set(ByVal value As String)
                SetAll(Sub(d)
                           If TypeOf mArea.CellTypeOf(d.Row, d.Column) Is CheckBoxCellType Then
                               d.Value = SheetView.IsChecked(value)
                           Else
                               d.Value = value
                           End If
                       End Sub, False)
            End Set
        End Property

        Public Property CellType As BaseCellType
            Get
                Return mArea.CellTypeOf(mRow, mColumn)
            End Get
            Set(ByVal value As BaseCellType)
                SetAll(Sub(d) d.CellType = value, False)
            End Set
        End Property

        ''' <summary>A locked cell can't be edited, toggled or pushed.</summary>
        Public Property Locked As Boolean
            Get
                Return mArea.LockedOf(mRow, mColumn)
            End Get
            Set(ByVal value As Boolean)
                SetAll(Sub(d) d.Locked = value, False)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return mArea.BackColorOf(mRow, mColumn)
            End Get
            Set(ByVal value As Color)
                SetAll(Sub(d) d.BackColor = value, False)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, Color.Empty, d.ForeColor)
            End Get
            Set(ByVal value As Color)
                SetAll(Sub(d) d.ForeColor = value, False)
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return mArea.HorizontalAlignmentOf(mRow, mColumn)
            End Get
            Set(ByVal value As CellHorizontalAlignment)
                SetAll(Sub(d) d.HorizontalAlignment = value, False)
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return mArea.VerticalAlignmentOf(mRow, mColumn)
            End Get
            Set(ByVal value As CellVerticalAlignment)
                SetAll(Sub(d) d.VerticalAlignment = value, False)
            End Set
        End Property

        Public Property Border As ComplexBorder
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, Nothing, d.Border)
            End Get
            Set(ByVal value As ComplexBorder)
                SetAll(Sub(d) d.Border = value, False)
            End Set
        End Property

        ''' <summary>How many rows the first cell of the block covers (it is drawn over them).</summary>
        Public Property RowSpan As Integer
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, 1, d.RowSpan)
            End Get
            Set(ByVal value As Integer)
                If mArea.Contains(mRow, mColumn) Then mArea.Item(mRow, mColumn).RowSpan = Math.Max(1, value)
                mArea.Sheet.Changed(False)
            End Set
        End Property

        ''' <summary>How many columns the first cell of the block covers (it is drawn over them).</summary>
        Public Property ColumnSpan As Integer
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, 1, d.ColumnSpan)
            End Get
            Set(ByVal value As Integer)
                If mArea.Contains(mRow, mColumn) Then mArea.Item(mRow, mColumn).ColumnSpan = Math.Max(1, value)
                mArea.Sheet.Changed(False)
            End Set
        End Property

        Public Property Font As Font
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, Nothing, d.Font)
            End Get
            Set(ByVal value As Font)
                SetAll(Sub(d) d.Font = value, False)
            End Set
        End Property

        Public Property ParseFormatString As String
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, Nothing, d.ParseFormatString)
            End Get
            Set(ByVal value As String)
                SetAll(Sub(d) d.ParseFormatString = value, False)
            End Set
        End Property

        Public Property ParseFormatInfo As IFormatProvider
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, Nothing, d.ParseFormatInfo)
            End Get
            Set(ByVal value As IFormatProvider)
                SetAll(Sub(d) d.ParseFormatInfo = value, False)
            End Set
        End Property

        Public Property NoteStyle As NoteStyle
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, NoteStyle.StickyNote, d.NoteStyle)
            End Get
            Set(ByVal value As NoteStyle)
                SetAll(Sub(d) d.NoteStyle = value, False)
            End Set
        End Property

        Public Property VisualStyles As VisualStyles
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, VisualStyles.On, d.VisualStyles)
            End Get
            Set(ByVal value As VisualStyles)
                SetAll(Sub(d) d.VisualStyles = value, False)
            End Set
        End Property

        Public Property ParentStyleName As String
            Get
                Dim d As CellData = First
                Return If(d Is Nothing, Nothing, d.ParentStyleName)
            End Get
            Set(ByVal value As String)
                SetAll(Sub(d) d.ParentStyleName = value, False)
            End Set
        End Property

        ''' <summary>The row of the (first) cell.</summary>
        Public ReadOnly Property Row As Row
            Get
                Return mArea.Rows.Get(mRow)
            End Get
        End Property
    End Class

    ''' <summary>The cells of a sheet or header: Cells(row, column), Cells(row, column, row2, column2), Cells.Get(row, column).</summary>
    Public Class Cells
        Private ReadOnly mArea As CellArea

        Friend Sub New(ByVal area As CellArea)
            mArea = area
        End Sub

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As Cell
            Get
                Return New Cell(mArea, row, column, row, column)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer, ByVal row2 As Integer, ByVal column2 As Integer) As Cell
            Get
                Return New Cell(mArea, row, column, row2, column2)
            End Get
        End Property

        Public Function [Get](ByVal row As Integer, ByVal column As Integer) As Cell
            Return New Cell(mArea, row, column, row, column)
        End Function
    End Class

    Public Class Row
        Private ReadOnly mOwner As Rows
        Private mHeight As Single
        Private mLabel As String
        Private mCellType As BaseCellType
        Friend LockedSetting As Boolean?

        Friend Sub New(ByVal owner As Rows)
            mOwner = owner
            mHeight = owner.DefaultHeight
        End Sub

        Public Property Height As Single
            Get
                Return mHeight
            End Get
            Set(ByVal value As Single)
                mHeight = Math.Max(0, value)
                mOwner.Sheet.Changed(True)
            End Set
        End Property

        ''' <summary>The row header's text for this row.</summary>
        Public Property Label As String
            Get
                Return mLabel
            End Get
            Set(ByVal value As String)
                mLabel = value
                mOwner.Sheet.Changed(False)
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return LockedSetting.GetValueOrDefault()
            End Get
            Set(ByVal value As Boolean)
                LockedSetting = value
                mOwner.Sheet.Changed(False)
            End Set
        End Property

        ''' <summary>The cell type of this row's cells that have none of their own.</summary>
        Public Property CellType As BaseCellType
            Get
                Return mCellType
            End Get
            Set(ByVal value As BaseCellType)
                mCellType = value
                mOwner.Sheet.Changed(False)
            End Set
        End Property
    End Class

    Public Class Rows
        Friend ReadOnly Sheet As SheetView
        Friend ReadOnly DefaultHeight As Single
        Private ReadOnly mItems As New Dictionary(Of Integer, Row)

        Friend Sub New(ByVal sheet As SheetView, ByVal defaultHeight As Single)
            Me.Sheet = sheet
            Me.DefaultHeight = defaultHeight
        End Sub

        Public Function [Get](ByVal index As Integer) As Row
            Dim r As Row = Find(index)
            If r Is Nothing Then
                r = New Row(Me)
                mItems.Add(index, r)
            End If
            Return r
        End Function

        Friend Function Find(ByVal index As Integer) As Row
            Dim r As Row = Nothing
            mItems.TryGetValue(index, r)
            Return r
        End Function

        Friend Function HeightOf(ByVal index As Integer) As Integer
            Dim r As Row = Find(index)
            Return CInt(Math.Round(If(r Is Nothing, DefaultHeight, r.Height)))
        End Function

        Friend Sub RemoveFrom(ByVal count As Integer)
            Dim gone As New List(Of Integer)
            For Each index As Integer In mItems.Keys
                If index >= count Then gone.Add(index)
            Next
            For Each index As Integer In gone
                mItems.Remove(index)
            Next
        End Sub

        Friend Sub Clear()
            mItems.Clear()
        End Sub
    End Class

    Public Class Column
        Private ReadOnly mOwner As Columns
        Private mWidth As Single = -1
        Private mLabel As String
        Private mBackColor As Color = Color.Empty
        Private mCellType As BaseCellType
        Friend HorizontalAlignmentSetting As CellHorizontalAlignment?
        Friend VerticalAlignmentSetting As CellVerticalAlignment?

        Friend Sub New(ByVal owner As Columns, ByVal width As Single)
            mOwner = owner
            mWidth = width
        End Sub

        ''' <summary>Width in pixels; a column never given one takes Columns.Default's.</summary>
        Public Property Width As Single
            Get
                Return If(mWidth < 0, mOwner.Default.Width, mWidth)
            End Get
            Set(ByVal value As Single)
                mWidth = Math.Max(0, value)
                mOwner.Sheet.Changed(True)
            End Set
        End Property

        ''' <summary>The column header's text for this column.</summary>
        Public Property Label As String
            Get
                Return mLabel
            End Get
            Set(ByVal value As String)
                mLabel = value
                mOwner.Sheet.Changed(False)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                mBackColor = value
                mOwner.Sheet.Changed(False)
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return HorizontalAlignmentSetting.GetValueOrDefault(CellHorizontalAlignment.General)
            End Get
            Set(ByVal value As CellHorizontalAlignment)
                HorizontalAlignmentSetting = value
                mOwner.Sheet.Changed(False)
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return VerticalAlignmentSetting.GetValueOrDefault(CellVerticalAlignment.General)
            End Get
            Set(ByVal value As CellVerticalAlignment)
                VerticalAlignmentSetting = value
                mOwner.Sheet.Changed(False)
            End Set
        End Property

        ''' <summary>The cell type of this column's cells that have none of their own.</summary>
        Public Property CellType As BaseCellType
            Get
                Return mCellType
            End Get
            Set(ByVal value As BaseCellType)
                mCellType = value
                mOwner.Sheet.Changed(False)
            End Set
        End Property

        Public Property ParentStyleName As String
        Public Property Resizable As Boolean = True
    End Class

    Public Class Columns
        Friend ReadOnly Sheet As SheetView
        Private ReadOnly mItems As New Dictionary(Of Integer, Column)

        Friend Sub New(ByVal sheet As SheetView, ByVal defaultWidth As Single)
            Me.Sheet = sheet
            Me.Default = New Column(Me, defaultWidth)
        End Sub

        ''' <summary>The settings of columns that were not given their own.</summary>
        Public ReadOnly Property [Default] As Column

        Public Function [Get](ByVal index As Integer) As Column
            Dim c As Column = Find(index)
            If c Is Nothing Then
                c = New Column(Me, -1)
                mItems.Add(index, c)
            End If
            Return c
        End Function

        Friend Function Find(ByVal index As Integer) As Column
            Dim c As Column = Nothing
            mItems.TryGetValue(index, c)
            Return c
        End Function

        Friend Function WidthOf(ByVal index As Integer) As Integer
            Dim c As Column = Find(index)
            Return CInt(Math.Round(If(c Is Nothing, [Default].Width, c.Width)))
        End Function

        Friend Sub RemoveFrom(ByVal count As Integer)
            Dim gone As New List(Of Integer)
            For Each index As Integer In mItems.Keys
                If index >= count Then gone.Add(index)
            Next
            For Each index As Integer In gone
                mItems.Remove(index)
            Next
        End Sub

        Friend Sub Clear()
            mItems.Clear()
        End Sub
    End Class

    ''' <summary>The header rows above the sheet. The last header row shows the columns' labels.</summary>
    Public Class ColumnHeader
        Private ReadOnly mSheet As SheetView
        Private mRowCount As Integer = 1
        Private mVisible As Boolean = True
        Friend ReadOnly Area As CellArea

        Friend Sub New(ByVal sheet As SheetView)
            mSheet = sheet
            Rows = New Rows(sheet, 20)
            Area = New CellArea(sheet, Rows, sheet.Columns, False)
            Cells = New Cells(Area)
        End Sub

        Public ReadOnly Property Cells As Cells
        Public ReadOnly Property Rows As Rows
        Public ReadOnly Property DefaultStyle As New NamedStyle("HeaderDefault")

        Public Property RowCount As Integer
            Get
                Return mRowCount
            End Get
            Set(ByVal value As Integer)
                mRowCount = Math.Max(0, value)
                Area.RemoveFrom(mRowCount, Integer.MaxValue)
                Rows.RemoveFrom(mRowCount)
                mSheet.Changed(True)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                mSheet.Changed(True)
            End Set
        End Property

        Friend Sub Reset()
            Area.Clear()
            Rows.Clear()
            mRowCount = 1
            mVisible = True
        End Sub
    End Class

    ''' <summary>The header columns left of the sheet. The last header column shows the rows' labels.</summary>
    Public Class RowHeader
        Private ReadOnly mSheet As SheetView
        Private mColumnCount As Integer = 1
        Private mVisible As Boolean = True
        Friend ReadOnly Area As CellArea

        Friend Sub New(ByVal sheet As SheetView)
            mSheet = sheet
            Columns = New Columns(sheet, 35)
            Area = New CellArea(sheet, sheet.Rows, Columns, False)
            Cells = New Cells(Area)
        End Sub

        Public ReadOnly Property Cells As Cells
        Public ReadOnly Property Columns As Columns
        Public ReadOnly Property DefaultStyle As New NamedStyle("RowHeaderDefault")

        Public Property ColumnCount As Integer
            Get
                Return mColumnCount
            End Get
            Set(ByVal value As Integer)
                mColumnCount = Math.Max(0, value)
                Area.RemoveFrom(Integer.MaxValue, mColumnCount)
                Columns.RemoveFrom(mColumnCount)
                mSheet.Changed(True)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                mSheet.Changed(True)
            End Set
        End Property

        Friend Sub Reset()
            Area.Clear()
            Columns.Clear()
            mColumnCount = 1
            mVisible = True
        End Sub
    End Class

    Public Class ColumnFooter
        Public ReadOnly Property DefaultStyle As New NamedStyle("ColumnFooterDefault")
    End Class

    ''' <summary>
    ''' One sheet: its cells, rows, columns, headers and active cell. Shown by the FpSpread whose
    ''' Sheets it was added to.
    ''' </summary>
    Public Class SheetView
        Implements System.ComponentModel.ISupportInitialize

        Private mRowCount As Integer
        Private mColumnCount As Integer
        Private mActiveRow As Integer
        Private mActiveColumn As Integer
        Private mLockForeColor As Color = Color.Empty
        Private mReferenceStyle As Model.ReferenceStyle
        Private mInit As Integer
        Friend Owner As FpSpread
        Friend ReadOnly Data As CellArea

        Public Sub New()
            Rows = New Rows(Me, 20)
            Columns = New Columns(Me, 60)
            Data = New CellArea(Me, Rows, Columns, True)
            Cells = New Cells(Data)
            ColumnHeader = New ColumnHeader(Me)
            RowHeader = New RowHeader(Me)
        End Sub

        Public ReadOnly Property Cells As Cells
        Public ReadOnly Property Rows As Rows
        Public ReadOnly Property Columns As Columns
        Public ReadOnly Property ColumnHeader As ColumnHeader
        Public ReadOnly Property RowHeader As RowHeader
        Public ReadOnly Property ColumnFooter As New ColumnFooter
        Public ReadOnly Property SheetCornerStyle As New NamedStyle("CornerDefault")
        Public ReadOnly Property ColumnFooterSheetCornerStyle As New NamedStyle("CornerFooterDefault")
        Public Property SheetName As String = "Sheet1"
        Public Property GrayAreaBackColor As Color = Color.Empty
        Public Property OperationMode As OperationMode
        Public Property SelectionPolicy As Model.SelectionPolicy
        Public Property SelectionUnit As Model.SelectionUnit

        ''' <summary>A1 labels the columns A, B, C...; R1C1 labels them 1, 2, 3...</summary>
        Public Property ReferenceStyle As Model.ReferenceStyle
            Get
                Return mReferenceStyle
            End Get
            Set(ByVal value As Model.ReferenceStyle)
                mReferenceStyle = value
                Changed(False)
            End Set
        End Property

        ''' <summary>Text colour of locked cells when set (Color.Empty: their own colour).</summary>
        Public Property LockForeColor As Color
            Get
                Return mLockForeColor
            End Get
            Set(ByVal value As Color)
                mLockForeColor = value
                Changed(False)
            End Set
        End Property

        ''' <summary>Setting a smaller count drops the rows past it with their cells.</summary>
        Public Property RowCount As Integer
            Get
                Return mRowCount
            End Get
            Set(ByVal value As Integer)
                value = Math.Max(0, value)
                If value < mRowCount Then
                    Data.RemoveFrom(value, Integer.MaxValue)
                    RowHeader.Area.RemoveFrom(value, Integer.MaxValue)
                    Rows.RemoveFrom(value)
                End If
                mRowCount = value
                If mActiveRow >= value Then mActiveRow = value - 1
                Changed(True)
            End Set
        End Property

        ''' <summary>Setting a smaller count drops the columns past it with their cells.</summary>
        Public Property ColumnCount As Integer
            Get
                Return mColumnCount
            End Get
            Set(ByVal value As Integer)
                value = Math.Max(0, value)
                If value < mColumnCount Then
                    Data.RemoveFrom(Integer.MaxValue, value)
                    ColumnHeader.Area.RemoveFrom(Integer.MaxValue, value)
                    Columns.RemoveFrom(value)
                End If
                mColumnCount = value
                If mActiveColumn >= value Then mActiveColumn = value - 1
                Changed(True)
            End Set
        End Property

        ''' <summary>Row of the active cell; -1 when the sheet has no rows.</summary>
        Public ReadOnly Property ActiveRowIndex As Integer
            Get
                Return mActiveRow
            End Get
        End Property

        ''' <summary>Column of the active cell; -1 when the sheet has no columns.</summary>
        Public ReadOnly Property ActiveColumnIndex As Integer
            Get
                Return mActiveColumn
            End Get
        End Property

        ''' <summary>Makes (row, column) the active cell. Raises no event (LeaveCell is for the user's moves).</summary>
        Public Sub SetActiveCell(ByVal row As Integer, ByVal column As Integer)
            mActiveRow = row
            mActiveColumn = column
            Changed(False)
        End Sub

        ''' <summary>Back to an empty sheet with no rows or columns.</summary>
        Public Sub Reset()
            Data.Clear()
            Rows.Clear()
            Columns.Clear()
            ColumnHeader.Reset()
            RowHeader.Reset()
            mRowCount = 0
            mColumnCount = 0
            mActiveRow = 0
            mActiveColumn = 0
            mLockForeColor = Color.Empty
            Changed(True)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            Changed(True)
        End Sub

        ''' <summary>Tells the spread showing this sheet to repaint (and, for layout, to redo its scroll bars).</summary>
        Friend Sub Changed(ByVal layout As Boolean)
            If mInit > 0 OrElse Owner Is Nothing Then Return
            Owner.SheetChanged(Me, layout)
        End Sub

        ''' <summary>The text that a value shows.</summary>
        Friend Shared Function TextOf(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Whether a check box cell's value means checked: True, "True", or a non-zero number.</summary>
        Friend Shared Function IsChecked(ByVal value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            If TypeOf value Is String Then
                Dim s As String = CStr(value).Trim()
                If String.Equals(s, "True", StringComparison.OrdinalIgnoreCase) Then Return True
                If Not IsNumeric(s) Then Return False
            End If
            If IsNumeric(value) Then Return CDbl(value) <> 0
            Return False
        End Function

        ''' <summary>The text of a header cell: its own value, else (in the last header row or column) the label.</summary>
        Friend Function HeaderText(ByVal area As CellArea, ByVal row As Integer, ByVal column As Integer) As String
            Dim d As CellData = area.Find(row, column)
            If d IsNot Nothing AndAlso d.Value IsNot Nothing Then Return TextOf(d.Value)
            If area Is ColumnHeader.Area Then
                If row <> ColumnHeader.RowCount - 1 Then Return ""
                Dim c As Column = Columns.Find(column)
                If c IsNot Nothing AndAlso c.Label IsNot Nothing Then Return c.Label
                If mReferenceStyle = Model.ReferenceStyle.R1C1 Then Return CStr(column + 1)
                Dim name As String = ""
                Dim n As Integer = column + 1
                Do While n > 0
                    name = ChrW(AscW("A"c) + (n - 1) Mod 26) & name
                    n = (n - 1) \ 26
                Loop
                Return name
            Else
                If column <> RowHeader.ColumnCount - 1 Then Return ""
                Dim r As Row = Rows.Find(row)
                If r IsNot Nothing AndAlso r.Label IsNot Nothing Then Return r.Label
                Return CStr(row + 1)
            End If
        End Function
    End Class

    Public Class SheetViewCollection
        Private ReadOnly mOwner As FpSpread
        Private ReadOnly mItems As New List(Of SheetView)

        Friend Sub New(ByVal owner As FpSpread)
            mOwner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As SheetView
            Get
                Return mItems(index)
            End Get
        End Property

        Friend ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Public Sub AddRange(ByVal sheets As SheetView())
            For Each sheet As SheetView In sheets
                sheet.Owner = mOwner
                mItems.Add(sheet)
            Next
            mOwner.SheetChanged(Nothing, True)
        End Sub
    End Class

End Namespace
