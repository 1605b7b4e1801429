<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKentouMainBook
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EnhancedColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer
        Dim EnhancedRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer
        Dim EnhancedColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer
        Dim EnhancedRowHeaderRenderer2 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer
        Dim EnhancedColumnHeaderRenderer3 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer
        Dim EnhancedRowHeaderRenderer3 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer
        Dim EnhancedColumnHeaderRenderer4 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer
        Dim EnhancedRowHeaderRenderer4 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer
        Dim EnhancedColumnHeaderRenderer5 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer
        Dim EnhancedRowHeaderRenderer5 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer
        Dim EnhancedColumnHeaderRenderer6 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer
        Dim EnhancedRowHeaderRenderer6 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer
        Dim EnhancedColumnHeaderRenderer7 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer
        Dim EnhancedRowHeaderRenderer7 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer
        Dim EnhancedColumnHeaderRenderer10 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer
        Dim EnhancedRowHeaderRenderer10 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer
        Dim EnhancedColumnHeaderRenderer11 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer
        Dim EnhancedRowHeaderRenderer11 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaGrayscale")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderSandstorm")
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderSandstorm")
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerSandstorm")
        Dim EnhancedCornerRenderer1 As FarPoint.Win.Spread.CellType.EnhancedCornerRenderer = New FarPoint.Win.Spread.CellType.EnhancedCornerRenderer
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType
        Dim SpreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin
        Dim EnhancedFocusIndicatorRenderer1 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer
        Dim EnhancedInterfaceRenderer1 As FarPoint.Win.Spread.EnhancedInterfaceRenderer = New FarPoint.Win.Spread.EnhancedInterfaceRenderer
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer3 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim ButtonCellType1 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim ButtonCellType2 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim ButtonCellType3 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim ButtonCellType4 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim ButtonCellType5 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim ButtonCellType6 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim ButtonCellType7 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim ButtonCellType8 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim ButtonCellType9 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim ButtonCellType10 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim EnhancedScrollBarRenderer4 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer5 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim ButtonCellType11 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim ButtonCellType12 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim CheckBoxCellType4 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim CheckBoxCellType5 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim ButtonCellType13 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim CheckBoxCellType6 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim CheckBoxCellType7 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim ButtonCellType14 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim CheckBoxCellType8 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim CheckBoxCellType9 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim ButtonCellType15 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim CheckBoxCellType10 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim CheckBoxCellType11 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim ButtonCellType16 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim CheckBoxCellType12 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim CheckBoxCellType13 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim ButtonCellType17 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim CheckBoxCellType14 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim CheckBoxCellType15 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim ButtonCellType18 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType
        Dim CheckBoxCellType16 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Me.ChkOthersReference = New DevExpress.XtraEditors.CheckEdit
        Me.UcTitlebar1 = New CutPlan.UCTitlebar
        Me.SprdMain = New FarPoint.Win.Spread.FpSpread
        Me.SprdMain_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label2 = New System.Windows.Forms.Label
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lblbook2 = New System.Windows.Forms.Label
        Me.SprdSub = New FarPoint.Win.Spread.FpSpread
        Me.SprdSub_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Lblbook1 = New System.Windows.Forms.Label
        CType(Me.ChkOthersReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdMain_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SprdSub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdSub_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EnhancedColumnHeaderRenderer1
        '
        EnhancedColumnHeaderRenderer1.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedColumnHeaderRenderer1.Name = "EnhancedColumnHeaderRenderer1"
        EnhancedColumnHeaderRenderer1.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer1.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer1.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer1.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer1.TextRotationAngle = 0.0!
        '
        'EnhancedRowHeaderRenderer1
        '
        EnhancedRowHeaderRenderer1.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedRowHeaderRenderer1.Name = "EnhancedRowHeaderRenderer1"
        EnhancedRowHeaderRenderer1.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer1.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer1.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer1.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer1.TextRotationAngle = 0.0!
        '
        'EnhancedColumnHeaderRenderer2
        '
        EnhancedColumnHeaderRenderer2.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedColumnHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        EnhancedColumnHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer2.Name = "EnhancedColumnHeaderRenderer2"
        EnhancedColumnHeaderRenderer2.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer2.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer2.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer2.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer2.TextRotationAngle = 0.0!
        '
        'EnhancedRowHeaderRenderer2
        '
        EnhancedRowHeaderRenderer2.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedRowHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        EnhancedRowHeaderRenderer2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        EnhancedRowHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedRowHeaderRenderer2.Name = "EnhancedRowHeaderRenderer2"
        EnhancedRowHeaderRenderer2.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedRowHeaderRenderer2.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer2.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer2.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer2.TextRotationAngle = 0.0!
        '
        'EnhancedColumnHeaderRenderer3
        '
        EnhancedColumnHeaderRenderer3.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedColumnHeaderRenderer3.Name = "EnhancedColumnHeaderRenderer3"
        EnhancedColumnHeaderRenderer3.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer3.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer3.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer3.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer3.TextRotationAngle = 0.0!
        '
        'EnhancedRowHeaderRenderer3
        '
        EnhancedRowHeaderRenderer3.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedRowHeaderRenderer3.Name = "EnhancedRowHeaderRenderer3"
        EnhancedRowHeaderRenderer3.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer3.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer3.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer3.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer3.TextRotationAngle = 0.0!
        '
        'EnhancedColumnHeaderRenderer4
        '
        EnhancedColumnHeaderRenderer4.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedColumnHeaderRenderer4.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        EnhancedColumnHeaderRenderer4.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer4.Name = "EnhancedColumnHeaderRenderer4"
        EnhancedColumnHeaderRenderer4.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer4.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer4.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer4.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer4.TextRotationAngle = 0.0!
        '
        'EnhancedRowHeaderRenderer4
        '
        EnhancedRowHeaderRenderer4.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedRowHeaderRenderer4.BackColor = System.Drawing.SystemColors.Control
        EnhancedRowHeaderRenderer4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        EnhancedRowHeaderRenderer4.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedRowHeaderRenderer4.Name = "EnhancedRowHeaderRenderer4"
        EnhancedRowHeaderRenderer4.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedRowHeaderRenderer4.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer4.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer4.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer4.TextRotationAngle = 0.0!
        '
        'EnhancedColumnHeaderRenderer5
        '
        EnhancedColumnHeaderRenderer5.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedColumnHeaderRenderer5.Name = "EnhancedColumnHeaderRenderer5"
        EnhancedColumnHeaderRenderer5.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer5.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer5.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer5.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer5.TextRotationAngle = 0.0!
        '
        'EnhancedRowHeaderRenderer5
        '
        EnhancedRowHeaderRenderer5.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedRowHeaderRenderer5.Name = "EnhancedRowHeaderRenderer5"
        EnhancedRowHeaderRenderer5.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer5.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer5.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer5.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer5.TextRotationAngle = 0.0!
        '
        'EnhancedColumnHeaderRenderer6
        '
        EnhancedColumnHeaderRenderer6.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedColumnHeaderRenderer6.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        EnhancedColumnHeaderRenderer6.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer6.Name = "EnhancedColumnHeaderRenderer6"
        EnhancedColumnHeaderRenderer6.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer6.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer6.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer6.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer6.TextRotationAngle = 0.0!
        '
        'EnhancedRowHeaderRenderer6
        '
        EnhancedRowHeaderRenderer6.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedRowHeaderRenderer6.BackColor = System.Drawing.SystemColors.Control
        EnhancedRowHeaderRenderer6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        EnhancedRowHeaderRenderer6.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedRowHeaderRenderer6.Name = "EnhancedRowHeaderRenderer6"
        EnhancedRowHeaderRenderer6.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedRowHeaderRenderer6.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer6.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer6.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer6.TextRotationAngle = 0.0!
        '
        'EnhancedColumnHeaderRenderer7
        '
        EnhancedColumnHeaderRenderer7.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedColumnHeaderRenderer7.Name = "EnhancedColumnHeaderRenderer7"
        EnhancedColumnHeaderRenderer7.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer7.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer7.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer7.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer7.TextRotationAngle = 0.0!
        '
        'EnhancedRowHeaderRenderer7
        '
        EnhancedRowHeaderRenderer7.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedRowHeaderRenderer7.Name = "EnhancedRowHeaderRenderer7"
        EnhancedRowHeaderRenderer7.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer7.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer7.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer7.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer7.TextRotationAngle = 0.0!
        '
        'EnhancedColumnHeaderRenderer10
        '
        EnhancedColumnHeaderRenderer10.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedColumnHeaderRenderer10.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        EnhancedColumnHeaderRenderer10.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer10.Name = "EnhancedColumnHeaderRenderer10"
        EnhancedColumnHeaderRenderer10.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer10.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer10.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer10.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer10.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer10.TextRotationAngle = 0.0!
        '
        'EnhancedRowHeaderRenderer10
        '
        EnhancedRowHeaderRenderer10.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedRowHeaderRenderer10.BackColor = System.Drawing.SystemColors.Control
        EnhancedRowHeaderRenderer10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        EnhancedRowHeaderRenderer10.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedRowHeaderRenderer10.Name = "EnhancedRowHeaderRenderer10"
        EnhancedRowHeaderRenderer10.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer10.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedRowHeaderRenderer10.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer10.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer10.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer10.TextRotationAngle = 0.0!
        '
        'EnhancedColumnHeaderRenderer11
        '
        EnhancedColumnHeaderRenderer11.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedColumnHeaderRenderer11.Name = "EnhancedColumnHeaderRenderer11"
        EnhancedColumnHeaderRenderer11.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer11.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer11.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedColumnHeaderRenderer11.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedColumnHeaderRenderer11.TextRotationAngle = 0.0!
        '
        'EnhancedRowHeaderRenderer11
        '
        EnhancedRowHeaderRenderer11.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedRowHeaderRenderer11.Name = "EnhancedRowHeaderRenderer11"
        EnhancedRowHeaderRenderer11.NormalGridLineColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer11.SelectedActiveBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer11.SelectedBackgroundColor = System.Drawing.Color.Tan
        EnhancedRowHeaderRenderer11.SelectedGridLineColor = System.Drawing.Color.BurlyWood
        EnhancedRowHeaderRenderer11.TextRotationAngle = 0.0!
        '
        'ChkOthersReference
        '
        Me.ChkOthersReference.Location = New System.Drawing.Point(467, 36)
        Me.ChkOthersReference.Name = "ChkOthersReference"
        Me.ChkOthersReference.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ChkOthersReference.Properties.Appearance.Options.UseFont = True
        Me.ChkOthersReference.Properties.Caption = "他の基準書と併用で評価を行う"
        Me.ChkOthersReference.Size = New System.Drawing.Size(180, 19)
        Me.ChkOthersReference.TabIndex = 92
        '
        'UcTitlebar1
        '
        Me.UcTitlebar1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UcTitlebar1.Location = New System.Drawing.Point(0, 0)
        Me.UcTitlebar1.Name = "UcTitlebar1"
        Me.UcTitlebar1.Size = New System.Drawing.Size(767, 31)
        Me.UcTitlebar1.TabIndex = 91
        '
        'SprdMain
        '
        Me.SprdMain.AccessibleDescription = "SprdMain, Sheet1, Row 0, Column 0, "
        Me.SprdMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SprdMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdMain.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdMain.HorizontalScrollBar.Name = ""
        EnhancedScrollBarRenderer1.ArrowColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer1.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer1.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer1.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedScrollBarRenderer1.ButtonBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer1.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer1.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer1.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedScrollBarRenderer1.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer1.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer1.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdMain.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.SprdMain.HorizontalScrollBar.TabIndex = 34
        Me.SprdMain.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.SprdMain.Location = New System.Drawing.Point(5, 4)
        Me.SprdMain.Name = "SprdMain"
        NamedStyle1.BackColor = System.Drawing.Color.Gainsboro
        NamedStyle1.CellType = GeneralCellType1
        NamedStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle1.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle1.Renderer = GeneralCellType1
        NamedStyle2.BackColor = System.Drawing.Color.NavajoWhite
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle2.Renderer = EnhancedColumnHeaderRenderer11
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.BackColor = System.Drawing.Color.NavajoWhite
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle3.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle3.Renderer = EnhancedRowHeaderRenderer11
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.BackColor = System.Drawing.Color.Tan
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle4.NoteIndicatorColor = System.Drawing.Color.Red
        EnhancedCornerRenderer1.ActiveBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedCornerRenderer1.GridLineColor = System.Drawing.Color.Empty
        EnhancedCornerRenderer1.NormalBackgroundColor = System.Drawing.Color.BurlyWood
        NamedStyle4.Renderer = EnhancedCornerRenderer1
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.BackColor = System.Drawing.SystemColors.Window
        NamedStyle5.CellType = GeneralCellType2
        NamedStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle5.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle5.Renderer = GeneralCellType2
        Me.SprdMain.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5})
        Me.SprdMain.RetainSelectionBlock = False
        Me.SprdMain.SelectionBlockOptions = FarPoint.Win.Spread.SelectionBlockOptions.None
        Me.SprdMain.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdMain_Sheet1})
        Me.SprdMain.Size = New System.Drawing.Size(728, 257)
        SpreadSkin1.ColumnFooterDefaultStyle = NamedStyle2
        SpreadSkin1.ColumnHeaderDefaultStyle = NamedStyle2
        SpreadSkin1.CornerDefaultStyle = NamedStyle4
        SpreadSkin1.DefaultStyle = NamedStyle5
        SpreadSkin1.FocusRenderer = EnhancedFocusIndicatorRenderer1
        EnhancedInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.SaddleBrown
        EnhancedInterfaceRenderer1.GrayAreaColor = System.Drawing.Color.Wheat
        EnhancedInterfaceRenderer1.RangeGroupBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.RangeGroupButtonBorderColor = System.Drawing.Color.Tan
        EnhancedInterfaceRenderer1.ScrollBoxBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.SheetTabBorderColor = System.Drawing.Color.Tan
        EnhancedInterfaceRenderer1.SheetTabLowerActiveColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.SheetTabLowerNormalColor = System.Drawing.Color.BurlyWood
        EnhancedInterfaceRenderer1.SheetTabUpperActiveColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer1.SheetTabUpperNormalColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.SplitBarDarkColor = System.Drawing.Color.BurlyWood
        EnhancedInterfaceRenderer1.SplitBoxBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.SplitBoxBorderColor = System.Drawing.Color.Tan
        EnhancedInterfaceRenderer1.TabStripBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.TabStripButtonBorderColor = System.Drawing.Color.Tan
        EnhancedInterfaceRenderer1.TabStripButtonFlatStyle = System.Windows.Forms.FlatStyle.Flat
        EnhancedInterfaceRenderer1.TabStripButtonLowerActiveColor = System.Drawing.Color.BurlyWood
        EnhancedInterfaceRenderer1.TabStripButtonLowerNormalColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.TabStripButtonLowerPressedColor = System.Drawing.Color.Goldenrod
        EnhancedInterfaceRenderer1.TabStripButtonUpperActiveColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.TabStripButtonUpperNormalColor = System.Drawing.Color.NavajoWhite
        EnhancedInterfaceRenderer1.TabStripButtonUpperPressedColor = System.Drawing.Color.NavajoWhite
        SpreadSkin1.InterfaceRenderer = EnhancedInterfaceRenderer1
        SpreadSkin1.Name = "CustomSkin1"
        SpreadSkin1.RowHeaderDefaultStyle = NamedStyle3
        EnhancedScrollBarRenderer2.ArrowColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer2.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer2.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer2.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedScrollBarRenderer2.ButtonBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer2.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer2.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer2.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedScrollBarRenderer2.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer2.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer2.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        SpreadSkin1.ScrollBarRenderer = EnhancedScrollBarRenderer2
        SpreadSkin1.SelectionRenderer = New FarPoint.Win.Spread.GradientSelectionRenderer(System.Drawing.Color.Tan, System.Drawing.Color.Tan, System.Drawing.Drawing2D.LinearGradientMode.Horizontal, 100)
        Me.SprdMain.Skin = SpreadSkin1
        Me.SprdMain.TabIndex = 102
        Me.SprdMain.TitleInfo.Value = ""
        Me.SprdMain.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdMain.VerticalScrollBar.Name = ""
        EnhancedScrollBarRenderer3.ArrowColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer3.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer3.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer3.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedScrollBarRenderer3.ButtonBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer3.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer3.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer3.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedScrollBarRenderer3.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer3.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer3.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdMain.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer3
        Me.SprdMain.VerticalScrollBar.TabIndex = 35
        '
        'SprdMain_Sheet1
        '
        Me.SprdMain_Sheet1.Reset()
        Me.SprdMain_Sheet1.SheetName = "Sheet1"
        Me.SprdMain_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdMain_Sheet1.ColumnCount = 4
        Me.SprdMain_Sheet1.RowCount = 9
        Me.SprdMain_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        ButtonCellType1.BackgroundStyle = FarPoint.Win.BackStyle.Solid
        ButtonCellType1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType1.ButtonColor2 = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType1.DarkColor = System.Drawing.Color.White
        ButtonCellType1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        ButtonCellType1.ShadowSize = 0
        ButtonCellType1.Text = "詳細設定"
        ButtonCellType1.UseVisualStyleBackColor = False
        Me.SprdMain_Sheet1.Cells.Get(0, 0).CellType = ButtonCellType1
        Me.SprdMain_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdMain_Sheet1.Cells.Get(0, 1).Value = "崩積土による検討"
        Me.SprdMain_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(0, 2).Locked = False
        Me.SprdMain_Sheet1.Cells.Get(0, 3).Value = False
        Me.SprdMain_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        ButtonCellType2.BackgroundStyle = FarPoint.Win.BackStyle.Solid
        ButtonCellType2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType2.ButtonColor2 = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType2.DarkColor = System.Drawing.Color.White
        ButtonCellType2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        ButtonCellType2.ShadowSize = 0
        ButtonCellType2.Text = "詳細設定"
        ButtonCellType2.UseVisualStyleBackColor = False
        Me.SprdMain_Sheet1.Cells.Get(1, 0).CellType = ButtonCellType2
        Me.SprdMain_Sheet1.Cells.Get(1, 0).Value = 0
        Me.SprdMain_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdMain_Sheet1.Cells.Get(1, 1).Value = "しらすによる検討"
        Me.SprdMain_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(1, 2).Locked = False
        Me.SprdMain_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        ButtonCellType3.BackgroundStyle = FarPoint.Win.BackStyle.Solid
        ButtonCellType3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType3.ButtonColor2 = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType3.DarkColor = System.Drawing.Color.White
        ButtonCellType3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        ButtonCellType3.ShadowSize = 0
        ButtonCellType3.Text = "詳細設定"
        ButtonCellType3.UseVisualStyleBackColor = False
        Me.SprdMain_Sheet1.Cells.Get(2, 0).CellType = ButtonCellType3
        Me.SprdMain_Sheet1.Cells.Get(2, 0).Value = 0
        Me.SprdMain_Sheet1.Cells.Get(2, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdMain_Sheet1.Cells.Get(2, 1).Value = "溶結凝灰岩による検討"
        Me.SprdMain_Sheet1.Cells.Get(2, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(2, 2).Locked = False
        Me.SprdMain_Sheet1.Cells.Get(2, 3).Value = False
        Me.SprdMain_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        ButtonCellType4.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType4.Text = "解説"
        Me.SprdMain_Sheet1.Cells.Get(3, 0).CellType = ButtonCellType4
        Me.SprdMain_Sheet1.Cells.Get(3, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdMain_Sheet1.Cells.Get(3, 1).Value = "軽石層による検討"
        Me.SprdMain_Sheet1.Cells.Get(3, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMain_Sheet1.Cells.Get(3, 2).Locked = False
        Me.SprdMain_Sheet1.Cells.Get(3, 2).Value = "1.0 ～　1.5"
        Me.SprdMain_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        ButtonCellType5.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType5.Text = "解説"
        Me.SprdMain_Sheet1.Cells.Get(4, 0).CellType = ButtonCellType5
        Me.SprdMain_Sheet1.Cells.Get(4, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdMain_Sheet1.Cells.Get(4, 1).Value = "火山灰質有機質土および火山灰質粘性土による検討"
        Me.SprdMain_Sheet1.Cells.Get(4, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMain_Sheet1.Cells.Get(4, 2).Locked = False
        Me.SprdMain_Sheet1.Cells.Get(4, 2).Value = "1.0 ～　1.5"
        Me.SprdMain_Sheet1.Cells.Get(5, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        ButtonCellType6.BackgroundStyle = FarPoint.Win.BackStyle.Solid
        ButtonCellType6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType6.ButtonColor2 = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType6.DarkColor = System.Drawing.Color.White
        ButtonCellType6.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        ButtonCellType6.ShadowSize = 0
        ButtonCellType6.Text = "詳細設定"
        ButtonCellType6.UseVisualStyleBackColor = False
        Me.SprdMain_Sheet1.Cells.Get(5, 0).CellType = ButtonCellType6
        Me.SprdMain_Sheet1.Cells.Get(5, 0).Value = 0
        Me.SprdMain_Sheet1.Cells.Get(5, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(5, 1).Locked = True
        Me.SprdMain_Sheet1.Cells.Get(5, 1).Value = "花崗岩・まさ土による検討"
        Me.SprdMain_Sheet1.Cells.Get(5, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(5, 2).Locked = False
        Me.SprdMain_Sheet1.Cells.Get(6, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        ButtonCellType7.BackgroundStyle = FarPoint.Win.BackStyle.Solid
        ButtonCellType7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType7.ButtonColor2 = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType7.DarkColor = System.Drawing.Color.White
        ButtonCellType7.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        ButtonCellType7.ShadowSize = 0
        ButtonCellType7.Text = "詳細設定"
        ButtonCellType7.UseVisualStyleBackColor = False
        Me.SprdMain_Sheet1.Cells.Get(6, 0).CellType = ButtonCellType7
        Me.SprdMain_Sheet1.Cells.Get(6, 0).Value = 0
        Me.SprdMain_Sheet1.Cells.Get(6, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(6, 1).Locked = True
        Me.SprdMain_Sheet1.Cells.Get(6, 1).Value = "蛇紋岩による検討"
        Me.SprdMain_Sheet1.Cells.Get(6, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(6, 2).Locked = False
        Me.SprdMain_Sheet1.Cells.Get(7, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        ButtonCellType8.BackgroundStyle = FarPoint.Win.BackStyle.Solid
        ButtonCellType8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType8.ButtonColor2 = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType8.DarkColor = System.Drawing.Color.White
        ButtonCellType8.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        ButtonCellType8.ShadowSize = 0
        ButtonCellType8.Text = "詳細設定"
        ButtonCellType8.UseVisualStyleBackColor = False
        Me.SprdMain_Sheet1.Cells.Get(7, 0).CellType = ButtonCellType8
        Me.SprdMain_Sheet1.Cells.Get(7, 0).Value = 0
        Me.SprdMain_Sheet1.Cells.Get(7, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(7, 1).Locked = True
        Me.SprdMain_Sheet1.Cells.Get(7, 1).Value = "泥岩・凝灰岩による検討"
        Me.SprdMain_Sheet1.Cells.Get(7, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(7, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(7, 2).Locked = False
        Me.SprdMain_Sheet1.Cells.Get(8, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        ButtonCellType9.BackgroundStyle = FarPoint.Win.BackStyle.Solid
        ButtonCellType9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType9.ButtonColor2 = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(255, Byte), Integer))
        ButtonCellType9.DarkColor = System.Drawing.Color.White
        ButtonCellType9.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        ButtonCellType9.ShadowSize = 0
        ButtonCellType9.Text = "詳細設定"
        ButtonCellType9.UseVisualStyleBackColor = False
        Me.SprdMain_Sheet1.Cells.Get(8, 0).CellType = ButtonCellType9
        Me.SprdMain_Sheet1.Cells.Get(8, 0).Value = 0
        Me.SprdMain_Sheet1.Cells.Get(8, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(8, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(8, 1).Locked = True
        Me.SprdMain_Sheet1.Cells.Get(8, 1).Value = "中・古生層、火成岩による検討（弾性派速度）"
        Me.SprdMain_Sheet1.Cells.Get(8, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.SprdMain_Sheet1.Cells.Get(8, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMain_Sheet1.Cells.Get(8, 2).Locked = False
        Me.SprdMain_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMain_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdMain_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMain_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdMain_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "検討"
        Me.SprdMain_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "検討項目"
        Me.SprdMain_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "判定結果"
        Me.SprdMain_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "採用"
        Me.SprdMain_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMain_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdMain_Sheet1.ColumnHeader.Rows.Get(0).Height = 28.0!
        ButtonCellType10.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType10.Text = "詳細設定"
        Me.SprdMain_Sheet1.Columns.Get(0).CellType = ButtonCellType10
        Me.SprdMain_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMain_Sheet1.Columns.Get(0).Label = "検討"
        Me.SprdMain_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMain_Sheet1.Columns.Get(0).Width = 100.0!
        Me.SprdMain_Sheet1.Columns.Get(1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SprdMain_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMain_Sheet1.Columns.Get(1).Label = "検討項目"
        Me.SprdMain_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMain_Sheet1.Columns.Get(1).Width = 350.0!
        Me.SprdMain_Sheet1.Columns.Get(2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SprdMain_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMain_Sheet1.Columns.Get(2).Label = "判定結果"
        Me.SprdMain_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMain_Sheet1.Columns.Get(2).Width = 150.0!
        Me.SprdMain_Sheet1.Columns.Get(3).CellType = CheckBoxCellType1
        Me.SprdMain_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMain_Sheet1.Columns.Get(3).Label = "採用"
        Me.SprdMain_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMain_Sheet1.Columns.Get(3).Width = 80.0!
        Me.SprdMain_Sheet1.GrayAreaBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.SprdMain_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdMain_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMain_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdMain_Sheet1.RowHeader.Visible = False
        Me.SprdMain_Sheet1.Rows.Get(0).Height = 24.0!
        Me.SprdMain_Sheet1.Rows.Get(1).Height = 24.0!
        Me.SprdMain_Sheet1.Rows.Get(2).Height = 24.0!
        Me.SprdMain_Sheet1.Rows.Get(3).Height = 24.0!
        Me.SprdMain_Sheet1.Rows.Get(4).Height = 24.0!
        Me.SprdMain_Sheet1.Rows.Get(5).Height = 24.0!
        Me.SprdMain_Sheet1.Rows.Get(6).Height = 24.0!
        Me.SprdMain_Sheet1.Rows.Get(7).Height = 24.0!
        Me.SprdMain_Sheet1.Rows.Get(8).Height = 24.0!
        Me.SprdMain_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMain_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdMain_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(17, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(172, 12)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "■選択している基準書の検討一覧"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.SplitContainerControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(12, 59)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SprdMain)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Lblbook2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SprdSub)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Lblbook1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(736, 599)
        Me.SplitContainerControl1.SplitterPosition = 274
        Me.SplitContainerControl1.TabIndex = 116
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(6, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 12)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "■その他の基準書の検討一覧"
        '
        'Lblbook2
        '
        Me.Lblbook2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lblbook2.AutoSize = True
        Me.Lblbook2.Location = New System.Drawing.Point(6, 305)
        Me.Lblbook2.Name = "Lblbook2"
        Me.Lblbook2.Size = New System.Drawing.Size(149, 12)
        Me.Lblbook2.TabIndex = 117
        Me.Lblbook2.Text = "② 設計要領第一集　土工編"
        '
        'SprdSub
        '
        Me.SprdSub.AccessibleDescription = "SprdSub, Sheet1, Row 0, Column 0, 0"
        Me.SprdSub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SprdSub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdSub.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdSub.HorizontalScrollBar.Name = ""
        EnhancedScrollBarRenderer4.ArrowColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer4.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer4.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer4.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedScrollBarRenderer4.ButtonBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer4.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer4.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer4.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedScrollBarRenderer4.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer4.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer4.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdSub.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer4
        Me.SprdSub.HorizontalScrollBar.TabIndex = 0
        Me.SprdSub.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.SprdSub.Location = New System.Drawing.Point(5, 25)
        Me.SprdSub.Name = "SprdSub"
        Me.SprdSub.RetainSelectionBlock = False
        Me.SprdSub.ScrollBarMaxAlign = False
        Me.SprdSub.ScrollBarShowMax = False
        Me.SprdSub.SelectionBlockOptions = FarPoint.Win.Spread.SelectionBlockOptions.None
        Me.SprdSub.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdSub_Sheet1})
        Me.SprdSub.Size = New System.Drawing.Size(729, 257)
        Me.SprdSub.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdSub.TabIndex = 115
        Me.SprdSub.TitleInfo.Value = ""
        Me.SprdSub.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdSub.VerticalScrollBar.Name = ""
        EnhancedScrollBarRenderer5.ArrowColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer5.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer5.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer5.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedScrollBarRenderer5.ButtonBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer5.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer5.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer5.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedScrollBarRenderer5.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer5.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer5.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdSub.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer5
        Me.SprdSub.VerticalScrollBar.TabIndex = 23
        '
        'SprdSub_Sheet1
        '
        Me.SprdSub_Sheet1.Reset()
        Me.SprdSub_Sheet1.SheetName = "Sheet1"
        Me.SprdSub_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdSub_Sheet1.ColumnCount = 5
        Me.SprdSub_Sheet1.ColumnHeader.RowCount = 2
        Me.SprdSub_Sheet1.RowCount = 7
        ButtonCellType11.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType11.Text = "詳細設定"
        Me.SprdSub_Sheet1.Cells.Get(0, 0).CellType = ButtonCellType11
        Me.SprdSub_Sheet1.Cells.Get(0, 0).Value = 0
        Me.SprdSub_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.SprdSub_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdSub_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(0, 1).Value = "しらすの検討検討（鹿児島県しらす対策研究会）"
        Me.SprdSub_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.SprdSub_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdSub_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(0, 3).CellType = CheckBoxCellType2
        Me.SprdSub_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(0, 3).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(0, 3).Value = "-"
        Me.SprdSub_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(0, 4).CellType = CheckBoxCellType3
        Me.SprdSub_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(0, 4).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(0, 4).Value = False
        Me.SprdSub_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ButtonCellType12.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType12.Text = "詳細設定"
        Me.SprdSub_Sheet1.Cells.Get(1, 0).CellType = ButtonCellType12
        Me.SprdSub_Sheet1.Cells.Get(1, 0).Value = 0
        Me.SprdSub_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.SprdSub_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdSub_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(1, 1).Value = "泥岩・凝灰岩の検討（物理探査：土質試験）"
        Me.SprdSub_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.SprdSub_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdSub_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(1, 3).CellType = CheckBoxCellType4
        Me.SprdSub_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(1, 3).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(1, 3).Value = "e"
        Me.SprdSub_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(1, 4).CellType = CheckBoxCellType5
        Me.SprdSub_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(1, 4).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(1, 4).Value = False
        Me.SprdSub_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ButtonCellType13.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType13.Text = "詳細設定"
        Me.SprdSub_Sheet1.Cells.Get(2, 0).CellType = ButtonCellType13
        Me.SprdSub_Sheet1.Cells.Get(2, 0).Value = 0
        Me.SprdSub_Sheet1.Cells.Get(2, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.SprdSub_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdSub_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(2, 1).Value = "蛇紋岩の検討（物理探査：土質試験）"
        Me.SprdSub_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(2, 3).CellType = CheckBoxCellType6
        Me.SprdSub_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(2, 3).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(2, 4).CellType = CheckBoxCellType7
        Me.SprdSub_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(2, 4).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ButtonCellType14.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType14.Text = "詳細設定"
        Me.SprdSub_Sheet1.Cells.Get(3, 0).CellType = ButtonCellType14
        Me.SprdSub_Sheet1.Cells.Get(3, 0).Value = 0
        Me.SprdSub_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdSub_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(3, 1).Value = "花崗岩の検討"
        Me.SprdSub_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(3, 3).CellType = CheckBoxCellType8
        Me.SprdSub_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(3, 3).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(3, 4).CellType = CheckBoxCellType9
        Me.SprdSub_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(3, 4).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ButtonCellType15.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType15.Text = "詳細設定"
        Me.SprdSub_Sheet1.Cells.Get(4, 0).CellType = ButtonCellType15
        Me.SprdSub_Sheet1.Cells.Get(4, 0).Value = 0
        Me.SprdSub_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdSub_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(4, 1).Value = "断層破砕帯における検討"
        Me.SprdSub_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(4, 3).CellType = CheckBoxCellType10
        Me.SprdSub_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(4, 3).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(4, 4).CellType = CheckBoxCellType11
        Me.SprdSub_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(4, 4).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ButtonCellType16.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType16.Text = "詳細設定"
        Me.SprdSub_Sheet1.Cells.Get(5, 0).CellType = ButtonCellType16
        Me.SprdSub_Sheet1.Cells.Get(5, 0).Value = 0
        Me.SprdSub_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdSub_Sheet1.Cells.Get(5, 1).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(5, 1).Value = "明瞭な断層における検討"
        Me.SprdSub_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(5, 2).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(5, 3).CellType = CheckBoxCellType12
        Me.SprdSub_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(5, 3).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(5, 4).CellType = CheckBoxCellType13
        Me.SprdSub_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(5, 4).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ButtonCellType17.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType17.Text = "詳細設定"
        Me.SprdSub_Sheet1.Cells.Get(6, 0).CellType = ButtonCellType17
        Me.SprdSub_Sheet1.Cells.Get(6, 0).Value = 0
        Me.SprdSub_Sheet1.Cells.Get(6, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.SprdSub_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdSub_Sheet1.Cells.Get(6, 1).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(6, 1).Value = "割れ目が流れ盤となる場合の検討"
        Me.SprdSub_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(6, 2).Locked = True
        Me.SprdSub_Sheet1.Cells.Get(6, 3).CellType = CheckBoxCellType14
        Me.SprdSub_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(6, 3).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(6, 4).CellType = CheckBoxCellType15
        Me.SprdSub_Sheet1.Cells.Get(6, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Cells.Get(6, 4).Locked = False
        Me.SprdSub_Sheet1.Cells.Get(6, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdSub_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdSub_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdSub_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "検討"
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "検討項目"
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "判定結果"
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 3).ColumnSpan = 2
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "採用"
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 4).ParentStyleName = "RowHeaderDefault"
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "採用"
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "①"
        Me.SprdSub_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "②"
        Me.SprdSub_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdSub_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdSub_Sheet1.ColumnHeader.Rows.Get(0).Height = 17.0!
        Me.SprdSub_Sheet1.ColumnHeader.Rows.Get(1).Height = 16.0!
        ButtonCellType18.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType18.Text = "詳細設定"
        Me.SprdSub_Sheet1.Columns.Get(0).CellType = ButtonCellType18
        Me.SprdSub_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Columns.Get(0).Width = 100.0!
        Me.SprdSub_Sheet1.Columns.Get(1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SprdSub_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Columns.Get(1).Width = 350.0!
        Me.SprdSub_Sheet1.Columns.Get(2).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SprdSub_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Columns.Get(2).Width = 150.0!
        Me.SprdSub_Sheet1.Columns.Get(3).Label = "①"
        Me.SprdSub_Sheet1.Columns.Get(3).Width = 40.0!
        Me.SprdSub_Sheet1.Columns.Get(4).CellType = CheckBoxCellType16
        Me.SprdSub_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdSub_Sheet1.Columns.Get(4).Label = "②"
        Me.SprdSub_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub_Sheet1.Columns.Get(4).Width = 40.0!
        Me.SprdSub_Sheet1.GrayAreaBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.SprdSub_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdSub_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdSub_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdSub_Sheet1.RowHeader.Visible = False
        Me.SprdSub_Sheet1.Rows.Get(0).Height = 24.0!
        Me.SprdSub_Sheet1.Rows.Get(1).Height = 24.0!
        Me.SprdSub_Sheet1.Rows.Get(2).Height = 24.0!
        Me.SprdSub_Sheet1.Rows.Get(3).Height = 24.0!
        Me.SprdSub_Sheet1.Rows.Get(4).Height = 24.0!
        Me.SprdSub_Sheet1.Rows.Get(5).Height = 24.0!
        Me.SprdSub_Sheet1.Rows.Get(6).Height = 24.0!
        Me.SprdSub_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdSub_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdSub_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Lblbook1
        '
        Me.Lblbook1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lblbook1.AutoSize = True
        Me.Lblbook1.Location = New System.Drawing.Point(6, 289)
        Me.Lblbook1.Name = "Lblbook1"
        Me.Lblbook1.Size = New System.Drawing.Size(201, 12)
        Me.Lblbook1.TabIndex = 116
        Me.Lblbook1.Text = "① 新・斜面崩壊防止工事の設計と実例"
        '
        'frmKentouMainBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 654)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ChkOthersReference)
        Me.Controls.Add(Me.UcTitlebar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmKentouMainBook"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.ChkOthersReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdMain_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SprdSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdSub_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents UcTitlebar1 As CutPlan.UCTitlebar
    Friend WithEvents ChkOthersReference As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SprdMain As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdMain_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lblbook2 As System.Windows.Forms.Label
    Friend WithEvents SprdSub As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdSub_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Lblbook1 As System.Windows.Forms.Label
End Class
