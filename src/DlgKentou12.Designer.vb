<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou12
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EnhancedScrollBarRenderer4 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer5 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType24 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer3 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Me.CmbKirido = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.CmbKubun2 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.CmbKubun1 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.SprdKubun2 = New FarPoint.Win.Spread.FpSpread
        Me.SprdKubun2_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.SprdKubun1 = New FarPoint.Win.Spread.FpSpread
        Me.SprdKubun1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.UcKoubai = New CutPlan.UCKoubaiBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKubun2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKubun1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun2_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmbKirido
        '
        Me.CmbKirido.Location = New System.Drawing.Point(159, 89)
        Me.CmbKirido.Name = "CmbKirido"
        Me.CmbKirido.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKirido.Properties.Appearance.Options.UseFont = True
        Me.CmbKirido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKirido.Properties.Items.AddRange(New Object() {" 0 ～ 10", "10 ～ 20", "20 ～"})
        Me.CmbKirido.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKirido.Size = New System.Drawing.Size(118, 18)
        Me.CmbKirido.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(19, 92)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(57, 12)
        Me.LabelControl1.TabIndex = 182
        Me.LabelControl1.Text = "切土高 (m)"
        '
        'CmbKubun2
        '
        Me.CmbKubun2.Location = New System.Drawing.Point(159, 62)
        Me.CmbKubun2.Name = "CmbKubun2"
        Me.CmbKubun2.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun2.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun2.Properties.Items.AddRange(New Object() {"A", "B"})
        Me.CmbKubun2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun2.Size = New System.Drawing.Size(118, 18)
        Me.CmbKubun2.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(19, 65)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(135, 12)
        Me.LabelControl3.TabIndex = 180
        Me.LabelControl3.Text = "二次的変化による岩質区分"
        '
        'CmbKubun1
        '
        Me.CmbKubun1.Location = New System.Drawing.Point(159, 35)
        Me.CmbKubun1.Name = "CmbKubun1"
        Me.CmbKubun1.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun1.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun1.Properties.Items.AddRange(New Object() {"Ⅰ", "Ⅱ", "Ⅲ"})
        Me.CmbKubun1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun1.Size = New System.Drawing.Size(118, 18)
        Me.CmbKubun1.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(19, 38)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(95, 12)
        Me.LabelControl2.TabIndex = 178
        Me.LabelControl2.Text = "硬さによる岩質区分"
        '
        'SprdKubun2
        '
        Me.SprdKubun2.AccessibleDescription = "SprdKubun2, Sheet1, Row 0, Column 0, 区分"
        Me.SprdKubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdKubun2.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun2.HorizontalScrollBar.Name = ""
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
        Me.SprdKubun2.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer4
        Me.SprdKubun2.HorizontalScrollBar.TabIndex = 40
        Me.SprdKubun2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.SprdKubun2.Location = New System.Drawing.Point(15, 146)
        Me.SprdKubun2.Name = "SprdKubun2"
        Me.SprdKubun2.RetainSelectionBlock = False
        Me.SprdKubun2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdKubun2_Sheet1})
        Me.SprdKubun2.Size = New System.Drawing.Size(294, 112)
        Me.SprdKubun2.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdKubun2.TabIndex = 176
        Me.SprdKubun2.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun2.VerticalScrollBar.Name = ""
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
        Me.SprdKubun2.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer5
        Me.SprdKubun2.VerticalScrollBar.TabIndex = 41
        Me.SprdKubun2.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        '
        'SprdKubun2_Sheet1
        '
        Me.SprdKubun2_Sheet1.Reset()
        Me.SprdKubun2_Sheet1.SheetName = "Sheet1"
        Me.SprdKubun2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdKubun2_Sheet1.ColumnCount = 4
        Me.SprdKubun2_Sheet1.RowCount = 5
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType20.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).CellType = TextCellType20
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).RowSpan = 3
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).Value = "区分"
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType21.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).CellType = TextCellType21
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).ColumnSpan = 3
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).Value = "室内試験"
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType22.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 3).CellType = TextCellType22
        Me.SprdKubun2_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 3).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).RowSpan = 2
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).Value = "自然吸水膨張率"
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).ColumnSpan = 2
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).Value = "液性限界と吸水量増加率"
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun2_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(1, 3).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun2_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).Value = "液性限界"
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(2, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun2_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(2, 3).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 3).Value = "吸水量増加率"
        Me.SprdKubun2_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType23.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(3, 0).CellType = TextCellType23
        Me.SprdKubun2_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(3, 0).Value = "A"
        Me.SprdKubun2_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType24.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(3, 1).CellType = TextCellType24
        Me.SprdKubun2_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(3, 1).Value = "1.5 (%）以上"
        Me.SprdKubun2_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(3, 2).Value = "60 (%）＜"
        Me.SprdKubun2_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType25.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(3, 3).CellType = TextCellType25
        Me.SprdKubun2_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(3, 3).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(3, 3).Value = "10 (%）＜"
        Me.SprdKubun2_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType1.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(4, 0).CellType = TextCellType1
        Me.SprdKubun2_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(4, 0).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(4, 0).Value = "B"
        Me.SprdKubun2_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType2.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(4, 1).CellType = TextCellType2
        Me.SprdKubun2_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(4, 1).Value = "1.5 (%）以下"
        Me.SprdKubun2_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(4, 2).Value = "40 (%）≧"
        Me.SprdKubun2_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType3.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(4, 3).CellType = TextCellType3
        Me.SprdKubun2_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(4, 3).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(4, 3).Value = "5 (%）≧"
        Me.SprdKubun2_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun2_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun2_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun2_Sheet1.ColumnHeader.Visible = False
        Me.SprdKubun2_Sheet1.Columns.Get(0).Width = 42.0!
        Me.SprdKubun2_Sheet1.Columns.Get(1).Width = 91.0!
        Me.SprdKubun2_Sheet1.Columns.Get(2).Width = 78.0!
        Me.SprdKubun2_Sheet1.Columns.Get(3).Width = 81.0!
        Me.SprdKubun2_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdKubun2_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdKubun2_Sheet1.RowHeader.Visible = False
        Me.SprdKubun2_Sheet1.Rows.Get(0).Height = 22.0!
        Me.SprdKubun2_Sheet1.Rows.Get(1).Height = 22.0!
        Me.SprdKubun2_Sheet1.Rows.Get(2).Height = 22.0!
        Me.SprdKubun2_Sheet1.Rows.Get(3).Height = 22.0!
        Me.SprdKubun2_Sheet1.Rows.Get(4).Height = 22.0!
        Me.SprdKubun2_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'SprdKubun1
        '
        Me.SprdKubun1.AccessibleDescription = "SprdKubun1, Sheet1, Row 0, Column 0, 区分"
        Me.SprdKubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdKubun1.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun1.HorizontalScrollBar.Name = ""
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
        Me.SprdKubun1.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.SprdKubun1.HorizontalScrollBar.TabIndex = 42
        Me.SprdKubun1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.SprdKubun1.Location = New System.Drawing.Point(15, 22)
        Me.SprdKubun1.Name = "SprdKubun1"
        Me.SprdKubun1.RetainSelectionBlock = False
        Me.SprdKubun1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdKubun1_Sheet1})
        Me.SprdKubun1.Size = New System.Drawing.Size(295, 112)
        Me.SprdKubun1.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdKubun1.TabIndex = 175
        Me.SprdKubun1.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun1.VerticalScrollBar.Name = ""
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
        Me.SprdKubun1.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer3
        Me.SprdKubun1.VerticalScrollBar.TabIndex = 43
        Me.SprdKubun1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        '
        'SprdKubun1_Sheet1
        '
        Me.SprdKubun1_Sheet1.Reset()
        Me.SprdKubun1_Sheet1.SheetName = "Sheet1"
        Me.SprdKubun1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdKubun1_Sheet1.ColumnCount = 3
        Me.SprdKubun1_Sheet1.RowCount = 5
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType4.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).CellType = TextCellType4
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.Color.Black
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).RowSpan = 2
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).Value = "区分"
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType5.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).CellType = TextCellType5
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).Value = "弾性波探査"
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType6.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).CellType = TextCellType6
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).Value = "ボーリング孔内試験"
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).Value = "P波伝播速度　VP(m/s)"
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).Value = "N値 (回)"
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType7.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).CellType = TextCellType7
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).Value = "Ⅰ"
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType8.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).CellType = TextCellType8
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).Value = "1600 以上"
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType9.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).CellType = TextCellType9
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).Value = "28 以上"
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType10.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).CellType = TextCellType10
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).Value = "Ⅱ"
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType11.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).CellType = TextCellType11
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).Value = "1600 以下"
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType12.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).CellType = TextCellType12
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).Value = "28 以下"
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType13.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(4, 0).CellType = TextCellType13
        Me.SprdKubun1_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(4, 0).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(4, 0).Value = "Ⅲ"
        Me.SprdKubun1_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType14.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(4, 1).CellType = TextCellType14
        Me.SprdKubun1_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(4, 1).Value = "-"
        Me.SprdKubun1_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType15.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(4, 2).CellType = TextCellType15
        Me.SprdKubun1_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(4, 2).Value = "-"
        Me.SprdKubun1_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun1_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun1_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun1_Sheet1.ColumnHeader.Visible = False
        Me.SprdKubun1_Sheet1.Columns.Get(0).Width = 42.0!
        Me.SprdKubun1_Sheet1.Columns.Get(1).Width = 145.0!
        Me.SprdKubun1_Sheet1.Columns.Get(2).Width = 106.0!
        Me.SprdKubun1_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdKubun1_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdKubun1_Sheet1.RowHeader.Visible = False
        Me.SprdKubun1_Sheet1.Rows.Get(0).Height = 22.0!
        Me.SprdKubun1_Sheet1.Rows.Get(1).Height = 22.0!
        Me.SprdKubun1_Sheet1.Rows.Get(2).Height = 22.0!
        Me.SprdKubun1_Sheet1.Rows.Get(3).Height = 22.0!
        Me.SprdKubun1_Sheet1.Rows.Get(4).Height = 22.0!
        Me.SprdKubun1_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(95, 437)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(220, 28)
        Me.UcKoubai.TabIndex = 174
        Me.UcKoubai.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(803, 486)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 173
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(170, 304)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"塊状", "片状"})
        Me.ComboBoxEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(118, 21)
        Me.ComboBoxEdit2.TabIndex = 179
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.CmbKirido)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.CmbKubun1)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.CmbKubun2)
        Me.GroupControl4.Location = New System.Drawing.Point(15, 301)
        Me.GroupControl4.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(295, 119)
        Me.GroupControl4.TabIndex = 192
        Me.GroupControl4.Text = "入力"
        '
        'SBtnKaisetu
        '
        Me.SBtnKaisetu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.SBtnKaisetu.Appearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.SBtnKaisetu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SBtnKaisetu.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SBtnKaisetu.Appearance.Options.UseBackColor = True
        Me.SBtnKaisetu.Appearance.Options.UseBorderColor = True
        Me.SBtnKaisetu.Appearance.Options.UseForeColor = True
        Me.SBtnKaisetu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SBtnKaisetu.Location = New System.Drawing.Point(261, 264)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 222
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(544, 446)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(203, 12)
        Me.Label9.TabIndex = 224
        Me.Label9.Text = "泥岩・凝灰岩の岩質区分と適正のり勾配"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(327, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(622, 453)
        Me.PictureBox1.TabIndex = 223
        Me.PictureBox1.TabStop = False
        '
        'DlgKentou12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(961, 525)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.SprdKubun2)
        Me.Controls.Add(Me.SprdKubun1)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou12"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DlgKentou12"
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKubun2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKubun1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun2_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmbKirido As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbKubun2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbKubun1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SprdKubun2 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdKubun2_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents SprdKubun1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdKubun1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
