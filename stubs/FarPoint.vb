' Stand-in for FarPoint Spread (FarPoint.Win.Spread): a commercial grid that no registry serves.
' Only the types and members that CutPlan's forms use are here. This file holds the small types:
' borders, pictures, enums, cell types, styles, skins, renderers and event arguments.
' FarPointSheet.vb holds the sheet model (SheetView, Cells, Rows, Columns, headers) and
' FarPointSpread.vb the control that paints a sheet and takes clicks (FpSpread).
' Settings that the designers make and that nothing reads are plain properties.

Namespace FarPoint.Win

    ''' <summary>Line style of one border side. Any style but None is drawn as a thin line.</summary>
    Public Enum ComplexBorderSideStyle
        None = 0
        ThinLine = 1
    End Enum

    Public Class ComplexBorderSide
        Public Sub New(ByVal style As ComplexBorderSideStyle)
            Me.Style = style
        End Sub

        Public ReadOnly Property Style As ComplexBorderSideStyle
    End Class

    ''' <summary>The four sides of a cell's border, drawn over the grid lines.</summary>
    Public Class ComplexBorder
        Public Sub New(ByVal side As ComplexBorderSide)
            Me.New(side, side, side, side)
        End Sub

        Public Sub New(ByVal left As ComplexBorderSide, ByVal top As ComplexBorderSide, ByVal right As ComplexBorderSide, ByVal bottom As ComplexBorderSide)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub

        Public ReadOnly Property Left As ComplexBorderSide
        Public ReadOnly Property Top As ComplexBorderSide
        Public ReadOnly Property Right As ComplexBorderSide
        Public ReadOnly Property Bottom As ComplexBorderSide
    End Class

    Public Enum RenderStyle
        Normal = 0
    End Enum

    Public Enum HorizontalAlignment
        Left = 0
    End Enum

    Public Enum VerticalAlignment
        Top = 0
    End Enum

    ''' <summary>A cell background picture. The designers only give it no image, so it draws nothing.</summary>
    Public Class Picture
        Public Sub New(ByVal image As Image, ByVal style As RenderStyle, ByVal transparencyColor As Color, ByVal transparencyTolerance As Integer,
                       ByVal hAlign As HorizontalAlignment, ByVal vAlign As VerticalAlignment)
        End Sub
    End Class

    Public Enum BackStyle
        Solid = 0
    End Enum

    ''' <summary>Text direction in a text cell. The designers use only 4, drawn as stacked characters.</summary>
    Public Enum TextOrientation
        TextVertical = 4
    End Enum

    Public Enum VisualStyles
        [On] = 0
        Off = 1
    End Enum

End Namespace

Namespace FarPoint.Win.Spread.Model

    Public Enum ReferenceStyle
        A1 = 0
        R1C1 = 1
    End Enum

    ' The designers give these two only as numbers; nothing here depends on them.
    Public Enum SelectionPolicy
        [Single] = 0
    End Enum

    Public Enum SelectionUnit
        Cell = 0
    End Enum

End Namespace

Namespace FarPoint.Win.Spread.CellType

    ''' <summary>What a cell shows and how it takes input: the common base of the cell types.</summary>
    Public MustInherit Class BaseCellType
    End Class

    ''' <summary>Text or number, editable in place unless the cell is locked.</summary>
    Public Class GeneralCellType : Inherits BaseCellType
    End Class

    Public Class TextCellType : Inherits BaseCellType
        Public Property Multiline As Boolean
        ''' <summary>Long text breaks onto more lines inside the cell.</summary>
        Public Property WordWrap As Boolean
        Public Property BackgroundImage As Picture
        Public Property TextOrientation As TextOrientation
    End Class

    ''' <summary>A check box; a click toggles the cell's Value between True and False and raises ButtonClicked.</summary>
    Public Class CheckBoxCellType : Inherits BaseCellType
    End Class

    ''' <summary>A push button showing Text; a click raises ButtonClicked.</summary>
    Public Class ButtonCellType : Inherits BaseCellType
        Public Property Text As String = ""
        Public Property ButtonColor As Color = Color.Empty
        Public Property ButtonColor2 As Color = Color.Empty
        Public Property GradientMode As System.Drawing.Drawing2D.LinearGradientMode
        Public Property DarkColor As Color
        Public Property ShadowSize As Integer
        Public Property BackgroundStyle As BackStyle
        Public Property UseVisualStyleBackColor As Boolean
    End Class

    ' Header renderers only carry the designers' colours; FpSpread draws headers in the skin's colours.
    Public Class EnhancedColumnHeaderRenderer
        Public Property Name As String
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property RightToLeft As RightToLeft
        Public Property TextRotationAngle As Single
        Public Property ActiveBackgroundColor As Color
        Public Property NormalGridLineColor As Color
        Public Property SelectedActiveBackgroundColor As Color
        Public Property SelectedBackgroundColor As Color
        Public Property SelectedGridLineColor As Color
    End Class

    Public Class EnhancedRowHeaderRenderer
        Public Property Name As String
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property RightToLeft As RightToLeft
        Public Property TextRotationAngle As Single
        Public Property ActiveBackgroundColor As Color
        Public Property NormalGridLineColor As Color
        Public Property SelectedActiveBackgroundColor As Color
        Public Property SelectedBackgroundColor As Color
        Public Property SelectedGridLineColor As Color
    End Class

    Public Class EnhancedCornerRenderer
        Public Property ActiveBackgroundColor As Color
        Public Property GridLineColor As Color
        Public Property NormalBackgroundColor As Color
    End Class

End Namespace

Namespace FarPoint.Win.Spread

    Public Enum CellHorizontalAlignment
        General = 0
        Left = 1
        Center = 2
        Right = 3
    End Enum

    ''' <summary>Vertical placement; values other than Top and Bottom are drawn centred.</summary>
    Public Enum CellVerticalAlignment
        General = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum ScrollBarPolicy
        AsNeeded = 0
        Always = 1
        Never = 2
    End Enum

    <Flags>
    Public Enum SelectionBlockOptions
        None = 0
    End Enum

    ' The designer gives it only as a number; nothing here depends on it.
    Public Enum OperationMode
        Normal = 0
    End Enum

    Public Enum NoteStyle
        StickyNote = 0
    End Enum

    ''' <summary>A set of cell settings. Headers take their colors from the skin's styles.</summary>
    Public Class NamedStyle
        Public Sub New(ByVal name As String)
        End Sub

        Public Property Parent As String
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property NoteIndicatorColor As Color
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Property CellType As CellType.BaseCellType
        Public Property Renderer As Object
    End Class

    Public Class NamedStyleCollection
        Private ReadOnly mItems As New List(Of NamedStyle)

        Public Sub AddRange(ByVal styles As NamedStyle())
            mItems.AddRange(styles)
        End Sub
    End Class

    ''' <summary>The look of a spread: its default, header and corner styles and its renderers.</summary>
    Public Class SpreadSkin
        Public Property Name As String
        Public Property DefaultStyle As NamedStyle
        Public Property ColumnHeaderDefaultStyle As NamedStyle
        Public Property RowHeaderDefaultStyle As NamedStyle
        Public Property CornerDefaultStyle As NamedStyle
        Public Property ColumnFooterDefaultStyle As NamedStyle
        Public Property FocusRenderer As EnhancedFocusIndicatorRenderer
        Public Property InterfaceRenderer As EnhancedInterfaceRenderer
        Public Property ScrollBarRenderer As EnhancedScrollBarRenderer
        Public Property SelectionRenderer As GradientSelectionRenderer
    End Class

    Public NotInheritable Class DefaultSpreadSkins
        Private Shared sSandstorm As SpreadSkin

        ''' <summary>Sand-coloured headers and corner on a white sheet.</summary>
        Public Shared ReadOnly Property Sandstorm As SpreadSkin
            Get
                If sSandstorm Is Nothing Then
                    Dim header As New NamedStyle("ColumnHeaderSandstorm") With {.BackColor = Color.NavajoWhite, .ForeColor = SystemColors.ControlText}
                    Dim rowHeader As New NamedStyle("RowHeaderSandstorm") With {.BackColor = Color.NavajoWhite, .ForeColor = SystemColors.ControlText}
                    sSandstorm = New SpreadSkin With {
                        .Name = "Sandstorm",
                        .DefaultStyle = New NamedStyle("DataAreaDefault") With {.BackColor = SystemColors.Window, .ForeColor = SystemColors.WindowText},
                        .ColumnHeaderDefaultStyle = header,
                        .ColumnFooterDefaultStyle = header,
                        .RowHeaderDefaultStyle = rowHeader,
                        .CornerDefaultStyle = New NamedStyle("CornerSandstorm") With {.BackColor = Color.Tan}}
                End If
                Return sSandstorm
            End Get
        End Property
    End Class

    Public Class EnhancedScrollBarRenderer
        Public Property ArrowColor As Color
        Public Property ArrowHoveredColor As Color
        Public Property ArrowSelectedColor As Color
        Public Property ButtonBackgroundColor As Color
        Public Property ButtonBorderColor As Color
        Public Property ButtonHoveredBackgroundColor As Color
        Public Property ButtonHoveredBorderColor As Color
        Public Property ButtonSelectedBackgroundColor As Color
        Public Property ButtonSelectedBorderColor As Color
        Public Property TrackBarBackgroundColor As Color
        Public Property TrackBarSelectedBackgroundColor As Color
    End Class

    Public Class EnhancedInterfaceRenderer
        Public Property ArrowColorEnabled As Color
        Public Property GrayAreaColor As Color
        Public Property RangeGroupBackgroundColor As Color
        Public Property RangeGroupButtonBorderColor As Color
        Public Property ScrollBoxBackgroundColor As Color
        Public Property SheetTabBorderColor As Color
        Public Property SheetTabLowerActiveColor As Color
        Public Property SheetTabLowerNormalColor As Color
        Public Property SheetTabUpperActiveColor As Color
        Public Property SheetTabUpperNormalColor As Color
        Public Property SplitBarBackgroundColor As Color
        Public Property SplitBarDarkColor As Color
        Public Property SplitBoxBackgroundColor As Color
        Public Property SplitBoxBorderColor As Color
        Public Property TabStripBackgroundColor As Color
        Public Property TabStripButtonBorderColor As Color
        Public Property TabStripButtonFlatStyle As FlatStyle
        Public Property TabStripButtonLowerActiveColor As Color
        Public Property TabStripButtonLowerNormalColor As Color
        Public Property TabStripButtonLowerPressedColor As Color
        Public Property TabStripButtonUpperActiveColor As Color
        Public Property TabStripButtonUpperNormalColor As Color
        Public Property TabStripButtonUpperPressedColor As Color
    End Class

    Public Class EnhancedFocusIndicatorRenderer
    End Class

    Public Class GradientSelectionRenderer
        Public Sub New(ByVal color1 As Color, ByVal color2 As Color, ByVal mode As System.Drawing.Drawing2D.LinearGradientMode, ByVal alpha As Integer)
        End Sub
    End Class

    ''' <summary>Which buttons a scroll bar has, as a comma-separated list.</summary>
    Public Class FpScrollBarButtonCollection
        Public Sub New(ByVal buttons As String)
        End Sub
    End Class

    ''' <summary>The spread's horizontal scroll bar (a real one, shown as the policy says).</summary>
    Public Class HorizontalScrollBar : Inherits HScrollBar
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Renderer As EnhancedScrollBarRenderer
    End Class

    ''' <summary>The spread's vertical scroll bar (a real one, shown as the policy says).</summary>
    Public Class VerticalScrollBar : Inherits VScrollBar
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Renderer As EnhancedScrollBarRenderer
    End Class

    Public Class TitleInfo
        Public Property Value As String = ""
    End Class

    ''' <summary>A button or check box cell was clicked (a check box has already toggled).</summary>
    Public Class EditorNotifyEventArgs : Inherits EventArgs
        Public Sub New(ByVal row As Integer, ByVal column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
    End Class

    ''' <summary>A data cell was clicked (raised before the active cell moves to it).</summary>
    Public Class CellClickEventArgs : Inherits EventArgs
        Public Sub New(ByVal row As Integer, ByVal column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
    End Class

    ''' <summary>The active cell is about to move from (Row, Column) to (NewRow, NewColumn).</summary>
    Public Class LeaveCellEventArgs : Inherits EventArgs
        Public Sub New(ByVal row As Integer, ByVal column As Integer, ByVal newRow As Integer, ByVal newColumn As Integer)
            Me.Row = row
            Me.Column = column
            Me.NewRow = newRow
            Me.NewColumn = newColumn
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property NewRow As Integer
        Public ReadOnly Property NewColumn As Integer
    End Class

End Namespace
