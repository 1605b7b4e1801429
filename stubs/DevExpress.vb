' Stand-in for the DevExpress editors (DevExpress.XtraEditors, DevExpress.Utils): a commercial
' control library that no registry serves. Each editor is built on the matching Windows Forms control.
' Only the types and members that CutPlan's files use are here. Appearance values are applied when
' they are set (the Options.UseXxx flags are kept but not needed); skins and look-and-feel settings
' are kept and not drawn.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Globalization

Namespace DevExpress.Utils
    Public Enum FormatType
        Numeric
    End Enum

    Public Enum DefaultBoolean
        [True]
    End Enum

    Public Enum HorzAlignment
        Near
    End Enum

    Public Enum VertAlignment
        Center
    End Enum

    Public Enum Trimming
        None
    End Enum

    Public Class KeyShortcut
        ''' <summary>
        ''' The key is ignored and nothing is stored, unlike DevExpress, whose KeyShortcut keeps the
        ''' key and exposes it through its Key property.
        ''' </summary>
        Public Sub New(ByVal key As Keys)
        End Sub
    End Class

    Public Class FormatInfo
        Public Property FormatType As FormatType
    End Class

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property Trimming As Trimming
    End Class

    ''' <summary>Colours and font of an editor. Its owner applies each value when it is set.</summary>
    Public Class AppearanceObject
        Private mBackColor As Color = Color.Empty
        Private mBackColor2 As Color = Color.Empty
        Private mBorderColor As Color = Color.Empty
        Private mForeColor As Color = Color.Empty
        Private mFont As Font
        Private mGradientMode As LinearGradientMode = LinearGradientMode.Horizontal

        Friend Event Changed As EventHandler

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                mBackColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BackColor2 As Color
            Get
                Return mBackColor2
            End Get
            Set(ByVal value As Color)
                mBackColor2 = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return mBorderColor
            End Get
            Set(ByVal value As Color)
                mBorderColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return mForeColor
            End Get
            Set(ByVal value As Color)
                mForeColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return mFont
            End Get
            Set(ByVal value As Font)
                mFont = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property GradientMode As LinearGradientMode
            Get
                Return mGradientMode
            End Get
            Set(ByVal value As LinearGradientMode)
                mGradientMode = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Gives the control the colours and font that have been set here.</summary>
        Friend Sub ApplyTo(ByVal target As Control)
            If Not mBackColor.IsEmpty Then target.BackColor = mBackColor
            If Not mForeColor.IsEmpty Then target.ForeColor = mForeColor
            If mFont IsNot Nothing Then target.Font = mFont
            target.Invalidate()
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Combo
        Up
        Delete
        [Default]
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum BorderStyles
        NoBorder
        Simple
        HotFlat
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum

    ''' <summary>
    ''' A button of an editor as the designers list it. The combo box draws its own drop-down arrow and
    ''' the designers hide every spin and delete button, so nothing of it is drawn.
    ''' </summary>
    Public Class EditorButton
        Public Sub New(ByVal kind As ButtonPredefines)
        End Sub

        ''' <summary>
        ''' Every argument is dropped here, unlike DevExpress, whose EditorButton keeps the kind,
        ''' caption, width, enabled and visible state, image, shortcut, appearance and tool tip as
        ''' properties.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer,
                       ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean,
                       ByVal imageLocation As ImageLocation, ByVal image As Image,
                       ByVal shortcut As DevExpress.Utils.KeyShortcut,
                       ByVal appearance As DevExpress.Utils.AppearanceObject, ByVal toolTip As String,
                       ByVal tag As Object, ByVal superTip As Object, ByVal enableImageTransparency As Boolean)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Enum ExportMode
        Value = 1
        DisplayText = 2
    End Enum

    Public Class MaskProperties
        Private mEditMask As String = ""
        Friend Event Changed As EventHandler

        ''' <summary>A numeric format such as "f1"; the value is shown with it.</summary>
        Public Property EditMask As String
            Get
                Return mEditMask
            End Get
            Set(ByVal value As String)
                mEditMask = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

    ''' <summary>
    ''' The Properties of an editor. While the designer has it between BeginInit and EndInit the
    ''' editor raises no value events.
    ''' </summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Protected ReadOnly Owner As Control
        Private mInitCount As Integer

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Friend Sub New(ByVal owner As Control)
            Me.Owner = owner
            AddHandler Appearance.Changed, Sub(sender, e) Appearance.ApplyTo(owner)
        End Sub

        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return mInitCount > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mInitCount > 0 Then mInitCount -= 1
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Friend Sub New(ByVal owner As TextBox)
            MyBase.New(owner)
        End Sub

        Private ReadOnly Property Box As TextBox
            Get
                Return DirectCast(Owner, TextBox)
            End Get
        End Property

        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.Utils.UserLookAndFeel
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property EditFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property Mask As New MaskProperties
        Public Property AccessibleRole As AccessibleRole
        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean
        Public Property EditValueChangedFiringMode As Controls.EditValueChangedFiringMode
        Public Property ExportMode As ExportMode
        Public Property NullText As String = ""
        Public Property ValidateOnEnterKey As Boolean

        Public Property MaxLength As Integer
            Get
                Return Box.MaxLength
            End Get
            Set(ByVal value As Integer)
                ' A value of 0 or less becomes 32767 here. In DevExpress, a MaxLength of 0 means
                ' the length has no limit.
                Box.MaxLength = If(value > 0, value, 32767)
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return Box.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                Box.ReadOnly = value
            End Set
        End Property

        Public Property HideSelection As Boolean
            Get
                Return Box.HideSelection
            End Get
            Set(ByVal value As Boolean)
                Box.HideSelection = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemTextEdit

        Friend Sub New(ByVal owner As TextBox)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
        Public Property Increment As Decimal = 1D
        ''' <summary>With MaxValue equal to MinValue (both 0 at first) the value has no limits.</summary>
        Public Property MaxValue As Decimal
        Public Property MinValue As Decimal
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItem

        Friend Sub New(ByVal owner As ComboBox)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)

        ''' <summary>The list of the combo box itself.</summary>
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return DirectCast(Owner, ComboBox).Items
            End Get
        End Property

        ''' <summary>DisableTextEditor gives a drop-down list that takes no typed text.</summary>
        Public Property TextEditStyle As Controls.TextEditStyles
            Get
                Return If(DirectCast(Owner, ComboBox).DropDownStyle = ComboBoxStyle.DropDownList,
                          Controls.TextEditStyles.DisableTextEditor, Controls.TextEditStyles.Standard)
            End Get
            Set(ByVal value As Controls.TextEditStyles)
                ' A text set before the list had its items stays shown by selecting that item.
                Dim combo As ComboBox = DirectCast(Owner, ComboBox)
                Dim text As String = combo.Text
                combo.DropDownStyle = If(value = Controls.TextEditStyles.DisableTextEditor, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
                If combo.SelectedIndex < 0 AndAlso text <> "" Then combo.SelectedIndex = combo.Items.IndexOf(text)
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Friend Sub New(ByVal owner As CheckBox)
            MyBase.New(owner)
        End Sub

        ''' <summary>The text shown beside the box.</summary>
        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(ByVal value As String)
                Owner.Text = value
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Enum LabelAutoSizeMode
        [Default]
        None
    End Enum

    Public Enum ImageLocation
        MiddleCenter = 2
    End Enum

    Public Enum SplitPanelVisibility
        Both
        Panel1
    End Enum

    ''' <summary>A label. It sizes itself to its text unless AutoSizeMode is None.</summary>
    Public Class LabelControl
        Inherits Label

        Private mAutoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub(sender, e) Appearance.ApplyTo(Me)
        End Sub

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return mAutoSizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                mAutoSizeMode = value
                AutoSize = (value <> LabelAutoSizeMode.None)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A push button. Once Appearance.BackColor is set it paints itself: BackColor to BackColor2 along
    ''' GradientMode, a BorderColor frame (none for ButtonStyle NoBorder), Image and Text centred.
    ''' </summary>
    Public Class SimpleButton
        Inherits Button

        Private mPressed As Boolean

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property ButtonStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat

        Public Sub New()
            AddHandler Appearance.Changed, Sub(sender, e) Appearance.ApplyTo(Me)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then mPressed = True : Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            mPressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim r As Rectangle = ClientRectangle
            If Appearance.BackColor.IsEmpty OrElse r.Width <= 0 OrElse r.Height <= 0 Then
                MyBase.OnPaint(e)
                Return
            End If
            Dim c1 As Color = Appearance.BackColor
            Dim c2 As Color = If(Appearance.BackColor2.IsEmpty, c1, Appearance.BackColor2)
            If mPressed Then
                Dim t As Color = c1 : c1 = c2 : c2 = t
                c1 = ControlPaint.Dark(c1, 0.05F)
            End If
            Using brush As New LinearGradientBrush(r, c1, c2, Appearance.GradientMode)
                e.Graphics.FillRectangle(brush, r)
            End Using
            If ButtonStyle <> DevExpress.XtraEditors.Controls.BorderStyles.NoBorder Then
                Dim border As Color = If(Appearance.BorderColor.IsEmpty, SystemColors.ControlDark, Appearance.BorderColor)
                Using pen As New Pen(border)
                    e.Graphics.DrawRectangle(pen, 0, 0, r.Width - 1, r.Height - 1)
                End Using
            End If
            Dim textRect As Rectangle = Rectangle.Inflate(r, -3, -2)
            If Image IsNot Nothing Then
                Dim textWidth As Integer = If(Text = "", 0, TextRenderer.MeasureText(Text, Font).Width + 4)
                Dim x As Integer = Math.Max(0, (r.Width - Image.Width - textWidth) \ 2)
                e.Graphics.DrawImage(Image, x, (r.Height - Image.Height) \ 2, Image.Width, Image.Height)
                textRect = New Rectangle(x + Image.Width + 4, 0, Math.Max(0, textWidth), r.Height)
            End If
            TextRenderer.DrawText(e.Graphics, Text, Font, textRect, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            If Focused AndAlso ShowFocusCues Then
                ControlPaint.DrawFocusRectangle(e.Graphics, Rectangle.Inflate(r, -3, -3))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' A one-line text box. EditValue is its text, DBNull.Value when empty. EditValueChanged follows
    ''' every change of the value (Buffered firing is treated as Default). With EnterMoveNextControl
    ''' the Enter key moves to the next control.
    ''' </summary>
    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly mProperties As Repository.RepositoryItemTextEdit
        Private mLastValue As Object = DBNull.Value

        Public Event EditValueChanged As EventHandler

        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            mProperties = CreateProperties()
        End Sub

        Protected Overridable Function CreateProperties() As Repository.RepositoryItemTextEdit
            Return New Repository.RepositoryItemTextEdit(Me)
        End Function

        Public ReadOnly Property Properties As Repository.RepositoryItemTextEdit
            Get
                Return mProperties
            End Get
        End Property

        Public Overridable Property EditValue As Object
            Get
                If Text = "" Then Return DBNull.Value
                Return Text
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Text = ""
                Else
                    Text = CStr(value)
                End If
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim value As Object = EditValue
            If Not Object.Equals(value, mLastValue) Then
                mLastValue = value
                If mProperties IsNot Nothing AndAlso Not mProperties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If EnterMoveNextControl AndAlso keyData = Keys.Enter Then
                Dim form As Form = FindForm()
                If form IsNot Nothing Then form.SelectNextControl(Me, True, True, True, True)
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class

    ''' <summary>
    ''' A number box. EditValue is a Decimal, DBNull.Value when empty. The value is shown with
    ''' Properties.Mask.EditMask ("f1" gives one decimal). Only digits, the decimal separator and (when
    ''' negatives are allowed) a minus sign can be typed. On losing the focus the value is rounded to
    ''' the mask, kept within MinValue..MaxValue and shown formatted, before LostFocus is raised.
    ''' </summary>
    Public Class SpinEdit
        Inherits TextEdit

        Public Sub New()
            AddHandler Properties.Mask.Changed, Sub(sender, e) If Not Focused Then ShowValue(EditValue)
        End Sub

        Protected Overrides Function CreateProperties() As Repository.RepositoryItemTextEdit
            Return New Repository.RepositoryItemSpinEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties As Repository.RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, Repository.RepositoryItemSpinEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Dim number As Decimal
                If Decimal.TryParse(Text.Trim(), NumberStyles.Number, CultureInfo.CurrentCulture, number) Then Return number
                Return DBNull.Value
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) OrElse (TypeOf value Is String AndAlso CStr(value).Trim() = "") Then
                    ShowValue(DBNull.Value)
                Else
                    ShowValue(Convert.ToDecimal(value, CultureInfo.CurrentCulture))
                End If
            End Set
        End Property

        ''' <summary>The value as a number: 0 when empty. A value set here is kept within the limits.</summary>
        Public Property Value As Decimal
            Get
                Dim current As Object = EditValue
                Return If(TypeOf current Is Decimal, DirectCast(current, Decimal), 0D)
            End Get
            Set(ByVal value As Decimal)
                ShowValue(Limit(value))
            End Set
        End Property

        Private Function Limit(ByVal value As Decimal) As Decimal
            If Properties.MaxValue <> Properties.MinValue Then
                value = Math.Min(Math.Max(value, Properties.MinValue), Properties.MaxValue)
            End If
            Return value
        End Function

        ''' <summary>The number of decimals that the mask gives, or -1 when there is no numeric mask.</summary>
        Private Function MaskDecimals() As Integer
            Dim mask As String = Properties.Mask.EditMask.Trim()
            If mask = "" Then Return -1
            Dim kind As Char = Char.ToLowerInvariant(mask(0))
            If kind = "d"c Then Return 0
            If kind <> "f"c AndAlso kind <> "n"c Then Return -1
            Dim digits As Integer
            If mask.Length = 1 Then Return 2
            Return If(Integer.TryParse(mask.Substring(1), digits), digits, -1)
        End Function

        Private Sub ShowValue(ByVal value As Object)
            If IsDBNull(value) Then
                Text = ""
            ElseIf MaskDecimals() >= 0 Then
                Text = DirectCast(value, Decimal).ToString(Properties.Mask.EditMask, CultureInfo.CurrentCulture)
            Else
                Text = DirectCast(value, Decimal).ToString(CultureInfo.CurrentCulture)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim separator As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            Dim allowed As Boolean = Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse
                (separator.Contains(e.KeyChar) AndAlso MaskDecimals() <> 0) OrElse
                (e.KeyChar = "-"c AndAlso (Properties.MinValue < 0 OrElse Properties.MaxValue = Properties.MinValue))
            If Not allowed Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            Dim current As Object = EditValue
            If IsDBNull(current) Then
                If Text <> "" Then Text = ""
            Else
                Dim number As Decimal = DirectCast(current, Decimal)
                Dim decimals As Integer = MaskDecimals()
                If decimals >= 0 Then number = Math.Round(number, decimals, MidpointRounding.AwayFromZero)
                ShowValue(Limit(number))
            End If
            MyBase.OnLostFocus(e)
        End Sub
    End Class

    ''' <summary>
    ''' A combo box. Properties.Items is its list; SelectedIndexChanged is raised when the user or the
    ''' code changes the selection. A SelectedIndex outside the list clears the selection.
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As Repository.RepositoryItemComboBox

        Public Sub New()
            Properties = New Repository.RepositoryItemComboBox(Me)
        End Sub

        Public Overrides Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                If value < -1 OrElse value >= Items.Count Then value = -1
                MyBase.SelectedIndex = value
            End Set
        End Property

        ''' <summary>The selected item, or the text when nothing in the list is selected.</summary>
        Public Property EditValue As Object
            Get
                If SelectedIndex >= 0 Then Return SelectedItem
                If Text = "" Then Return DBNull.Value
                Return Text
            End Get
            Set(ByVal value As Object)
                Dim index As Integer = If(value Is Nothing OrElse IsDBNull(value), -1, Items.IndexOf(value))
                If index >= 0 OrElse DropDownStyle = ComboBoxStyle.DropDownList Then
                    SelectedIndex = index
                Else
                    SelectedIndex = -1
                    Text = If(value Is Nothing OrElse IsDBNull(value), "", CStr(value))
                End If
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Properties IsNot Nothing AndAlso Properties.IsLoading Then Return
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class

    ''' <summary>A check box whose text is Properties.Caption.</summary>
    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As Repository.RepositoryItemCheckEdit

        Public Sub New()
            Properties = New Repository.RepositoryItemCheckEdit(Me)
        End Sub
    End Class

    ''' <summary>A toggle button: a check box drawn as a push button, with Image before Text.</summary>
    Public Class CheckButton
        Inherits CheckBox

        Public Shadows ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Public Sub New()
            MyBase.Appearance = System.Windows.Forms.Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
            ImageAlign = ContentAlignment.MiddleCenter
            TextImageRelation = TextImageRelation.ImageBeforeText
            AddHandler Appearance.Changed, Sub(sender, e) Appearance.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>A frame with its caption (Text) on top.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.Utils.UserLookAndFeel

        Public Sub New()
            AddHandler Appearance.Changed, Sub(sender, e) Appearance.ApplyTo(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Two panels with a splitter. Horizontal = True puts them side by side, False one above the other;
    ''' SplitterPosition is the size of Panel1; PanelVisibility Panel1 hides Panel2.
    ''' </summary>
    Public Class SplitContainerControl
        Inherits SplitContainer

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(ByVal value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(ByVal value As Integer)
                Dim room As Integer = If(Orientation = Orientation.Vertical, Width, Height) - SplitterWidth - Panel2MinSize
                SplitterDistance = Math.Max(Panel1MinSize, Math.Min(value, room))
            End Set
        End Property

        Public Property PanelVisibility As SplitPanelVisibility
            Get
                Return If(Panel2Collapsed, SplitPanelVisibility.Panel1, SplitPanelVisibility.Both)
            End Get
            Set(ByVal value As SplitPanelVisibility)
                Panel1Collapsed = False
                Panel2Collapsed = (value = SplitPanelVisibility.Panel1)
            End Set
        End Property
    End Class
End Namespace
