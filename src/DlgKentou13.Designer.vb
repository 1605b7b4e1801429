<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou13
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
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim resources As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("ja-JP", False)
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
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
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType24 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType26 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType27 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType29 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType30 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType32 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType33 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType34 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType35 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType36 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType38 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType39 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType40 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType41 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType42 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType43 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType44 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType45 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.CmbKirido = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbKubun = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.UcKoubai = New CutPlan.UCKoubaiBox()
        Me.SprdKubun = New FarPoint.Win.Spread.FpSpread()
        Me.SprdKubun_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PicGraph = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PicGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(645, 650)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 0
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
        'CmbKirido
        '
        Me.CmbKirido.Location = New System.Drawing.Point(95, 64)
        Me.CmbKirido.Name = "CmbKirido"
        Me.CmbKirido.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKirido.Properties.Appearance.Options.UseFont = True
        Me.CmbKirido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKirido.Properties.Items.AddRange(New Object() {" 0 ～ 10", "10 ～ 20", "20 ～"})
        Me.CmbKirido.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKirido.Size = New System.Drawing.Size(118, 18)
        Me.CmbKirido.TabIndex = 188
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(19, 67)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(57, 12)
        Me.LabelControl1.TabIndex = 187
        Me.LabelControl1.Text = "切土高 (m)"
        '
        'CmbKubun
        '
        Me.CmbKubun.Location = New System.Drawing.Point(95, 37)
        Me.CmbKubun.Name = "CmbKubun"
        Me.CmbKubun.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun.Properties.Items.AddRange(New Object() {"1", "2", "M3、S3", "M4、S4"})
        Me.CmbKubun.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun.Size = New System.Drawing.Size(118, 18)
        Me.CmbKubun.TabIndex = 186
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(19, 40)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl3.TabIndex = 185
        Me.LabelControl3.Text = "岩質区分"
        '
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(421, 327)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(248, 28)
        Me.UcKoubai.TabIndex = 184
        Me.UcKoubai.TabStop = False
        '
        'SprdKubun
        '
        Me.SprdKubun.AccessibleDescription = "SprdKubun, Sheet1, Row 0, Column 0, 区分"
        Me.SprdKubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdKubun.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun.HorizontalScrollBar.Name = ""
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
        Me.SprdKubun.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.SprdKubun.HorizontalScrollBar.TabIndex = 30
        Me.SprdKubun.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.SprdKubun.Location = New System.Drawing.Point(13, 16)
        Me.SprdKubun.Name = "SprdKubun"
        Me.SprdKubun.RetainSelectionBlock = False
        Me.SprdKubun.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdKubun_Sheet1})
        Me.SprdKubun.Size = New System.Drawing.Size(776, 166)
        Me.SprdKubun.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdKubun.TabIndex = 189
        Me.SprdKubun.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun.VerticalScrollBar.Name = ""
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
        Me.SprdKubun.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.SprdKubun.VerticalScrollBar.TabIndex = 31
        Me.SprdKubun.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'SprdKubun_Sheet1
        '
        Me.SprdKubun_Sheet1.Reset()
        Me.SprdKubun_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.SprdKubun_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdKubun_Sheet1.ColumnCount = 12
        Me.SprdKubun_Sheet1.RowCount = 7
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).RowSpan = 3
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).Value = "区分"
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).ColumnSpan = 2
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).Value = "地山試験"
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).ColumnSpan = 5
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).Value = "ボーリングおよび孔内試験"
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 5).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 6).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 6).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 7).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 8).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 8).ColumnSpan = 4
        Me.SprdKubun_Sheet1.Cells.Get(0, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 8).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 8).Value = "室内試験結果"
        Me.SprdKubun_Sheet1.Cells.Get(0, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 9).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 9).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 10).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 10).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 11).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(0, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 11).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).Value = "土壌硬度"
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).Value = "弾性波速度"
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).Value = "RQD"
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).Value = "速度検層"
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 5).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 5).Value = "密度検層"
        Me.SprdKubun_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 6).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 6).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 6).Value = "電気検層"
        Me.SprdKubun_Sheet1.Cells.Get(1, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 7).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 7).Value = "横方向K値"
        Me.SprdKubun_Sheet1.Cells.Get(1, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 8).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 8).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 8).Value = "単位" & Global.Microsoft.VisualBasic.ChrW(10) & "体積重量"
        Me.SprdKubun_Sheet1.Cells.Get(1, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 9).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 9).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 9).Value = "P波速度"
        Me.SprdKubun_Sheet1.Cells.Get(1, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 10).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType1.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 10).CellType = TextCellType1
        Me.SprdKubun_Sheet1.Cells.Get(1, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 10).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 10).Value = "一軸圧縮 強度"
        Me.SprdKubun_Sheet1.Cells.Get(1, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 11).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(1, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 11).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 11).Value = "吸水量" & Global.Microsoft.VisualBasic.ChrW(10) & "増加率"
        Me.SprdKubun_Sheet1.Cells.Get(1, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).Value = "区分"
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).Value = "(mm)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).Value = "(m/sec)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).Value = "(%)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).Value = "(m/sec)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 5).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 5).Value = "(kN/m3)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 6).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 6).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 6).Value = "(Ω-m)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 7).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 7).Value = "(kN/m3)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 8).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 8).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 8).Value = "(kN/m3)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 9).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 9).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 9).Value = "(m/sec)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 10).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 10).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 10).Value = "(MN/m2)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 11).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(2, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 11).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 11).Value = "(%)"
        Me.SprdKubun_Sheet1.Cells.Get(2, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        CType(Me.SprdKubun_Sheet1.Cells.Get(3, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).ParseFormatString = "n"
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).Value = 1
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).CellType = TextCellType2
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).Value = "39～36"
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).CellType = TextCellType3
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).Value = "2400～1600"
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).CellType = TextCellType4
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).Value = "82～43"
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).CellType = TextCellType5
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).Value = "2900～1000"
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 5).CellType = TextCellType6
        Me.SprdKubun_Sheet1.Cells.Get(3, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 5).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 5).Value = "25.0～24.5"
        Me.SprdKubun_Sheet1.Cells.Get(3, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 6).CellType = TextCellType7
        Me.SprdKubun_Sheet1.Cells.Get(3, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 6).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 6).Value = "350～120"
        Me.SprdKubun_Sheet1.Cells.Get(3, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 7).CellType = TextCellType8
        Me.SprdKubun_Sheet1.Cells.Get(3, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 7).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 7).Value = "-"
        Me.SprdKubun_Sheet1.Cells.Get(3, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 8).CellType = TextCellType9
        Me.SprdKubun_Sheet1.Cells.Get(3, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 8).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 8).Value = "27.8～27.6"
        Me.SprdKubun_Sheet1.Cells.Get(3, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 9).CellType = TextCellType10
        Me.SprdKubun_Sheet1.Cells.Get(3, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 9).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 9).Value = "6400～3700"
        Me.SprdKubun_Sheet1.Cells.Get(3, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 10).CellType = TextCellType11
        Me.SprdKubun_Sheet1.Cells.Get(3, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 10).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 10).Value = "-"
        Me.SprdKubun_Sheet1.Cells.Get(3, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 11).CellType = TextCellType12
        Me.SprdKubun_Sheet1.Cells.Get(3, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 11).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 11).Value = "0.18～0"
        Me.SprdKubun_Sheet1.Cells.Get(3, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        CType(Me.SprdKubun_Sheet1.Cells.Get(4, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).ParseFormatString = "n"
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).Value = 2
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).CellType = TextCellType13
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).Value = "38～33"
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).CellType = TextCellType14
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).Value = "1300～400"
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).CellType = TextCellType15
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).Value = "29"
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).CellType = TextCellType16
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).Value = "2900～1600"
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 5).CellType = TextCellType17
        Me.SprdKubun_Sheet1.Cells.Get(4, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 5).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 5).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        Me.SprdKubun_Sheet1.Cells.Get(4, 5).ParseFormatString = "N"
        Me.SprdKubun_Sheet1.Cells.Get(4, 5).Value = "24.0"
        Me.SprdKubun_Sheet1.Cells.Get(4, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 6).CellType = TextCellType18
        Me.SprdKubun_Sheet1.Cells.Get(4, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 6).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 6).Value = "100以下"
        Me.SprdKubun_Sheet1.Cells.Get(4, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 7).CellType = TextCellType19
        Me.SprdKubun_Sheet1.Cells.Get(4, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 7).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 7).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        CType(Me.SprdKubun_Sheet1.Cells.Get(4, 7).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKubun_Sheet1.Cells.Get(4, 7).ParseFormatString = "n"
        Me.SprdKubun_Sheet1.Cells.Get(4, 7).Value = "2638"
        Me.SprdKubun_Sheet1.Cells.Get(4, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 8).CellType = TextCellType20
        Me.SprdKubun_Sheet1.Cells.Get(4, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 8).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 8).Value = "26.9～25.3"
        Me.SprdKubun_Sheet1.Cells.Get(4, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 9).CellType = TextCellType21
        Me.SprdKubun_Sheet1.Cells.Get(4, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 9).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 9).Value = "6300～2700"
        Me.SprdKubun_Sheet1.Cells.Get(4, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 10).CellType = TextCellType22
        Me.SprdKubun_Sheet1.Cells.Get(4, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 10).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 10).Value = "137～17"
        Me.SprdKubun_Sheet1.Cells.Get(4, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 11).CellType = TextCellType23
        Me.SprdKubun_Sheet1.Cells.Get(4, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 11).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 11).Value = "0.4～0"
        Me.SprdKubun_Sheet1.Cells.Get(4, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 0).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        CType(Me.SprdKubun_Sheet1.Cells.Get(5, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKubun_Sheet1.Cells.Get(5, 0).ParseFormatString = "n"
        Me.SprdKubun_Sheet1.Cells.Get(5, 0).Value = 3
        Me.SprdKubun_Sheet1.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 1).CellType = TextCellType24
        Me.SprdKubun_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 1).Value = "33～27"
        Me.SprdKubun_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 2).CellType = TextCellType25
        Me.SprdKubun_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 2).Value = "1400～800"
        Me.SprdKubun_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 3).CellType = TextCellType26
        Me.SprdKubun_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 3).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        CType(Me.SprdKubun_Sheet1.Cells.Get(5, 3).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKubun_Sheet1.Cells.Get(5, 3).ParseFormatString = "n"
        Me.SprdKubun_Sheet1.Cells.Get(5, 3).Value = 0
        Me.SprdKubun_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 4).CellType = TextCellType27
        Me.SprdKubun_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 4).Value = "-"
        Me.SprdKubun_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 5).CellType = TextCellType28
        Me.SprdKubun_Sheet1.Cells.Get(5, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 5).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 5).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        Me.SprdKubun_Sheet1.Cells.Get(5, 5).ParseFormatString = "N"
        Me.SprdKubun_Sheet1.Cells.Get(5, 5).Value = "23.0"
        Me.SprdKubun_Sheet1.Cells.Get(5, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 6).CellType = TextCellType29
        Me.SprdKubun_Sheet1.Cells.Get(5, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 6).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 6).Value = "100以下"
        Me.SprdKubun_Sheet1.Cells.Get(5, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 7).CellType = TextCellType30
        Me.SprdKubun_Sheet1.Cells.Get(5, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 7).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 7).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        CType(Me.SprdKubun_Sheet1.Cells.Get(5, 7).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKubun_Sheet1.Cells.Get(5, 7).ParseFormatString = "n"
        Me.SprdKubun_Sheet1.Cells.Get(5, 7).Value = "932"
        Me.SprdKubun_Sheet1.Cells.Get(5, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 8).CellType = TextCellType31
        Me.SprdKubun_Sheet1.Cells.Get(5, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 8).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 8).Value = "26.0～24.8"
        Me.SprdKubun_Sheet1.Cells.Get(5, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 9).CellType = TextCellType32
        Me.SprdKubun_Sheet1.Cells.Get(5, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 9).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 9).Value = "5500～3000"
        Me.SprdKubun_Sheet1.Cells.Get(5, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 10).CellType = TextCellType33
        Me.SprdKubun_Sheet1.Cells.Get(5, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 10).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 10).Value = "31～8"
        Me.SprdKubun_Sheet1.Cells.Get(5, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 11).CellType = TextCellType34
        Me.SprdKubun_Sheet1.Cells.Get(5, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(5, 11).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(5, 11).Value = "2.6～0"
        Me.SprdKubun_Sheet1.Cells.Get(5, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKubun_Sheet1.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 0).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        CType(Me.SprdKubun_Sheet1.Cells.Get(6, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKubun_Sheet1.Cells.Get(6, 0).ParseFormatString = "n"
        Me.SprdKubun_Sheet1.Cells.Get(6, 0).Value = 4
        Me.SprdKubun_Sheet1.Cells.Get(6, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 1).CellType = TextCellType35
        Me.SprdKubun_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 1).Value = "28～21"
        Me.SprdKubun_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 2).CellType = TextCellType36
        Me.SprdKubun_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 2).Value = "900～300"
        Me.SprdKubun_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 3).CellType = TextCellType37
        Me.SprdKubun_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 3).ParseFormatInfo = CType(resources.NumberFormat.Clone, System.IFormatProvider)
        CType(Me.SprdKubun_Sheet1.Cells.Get(6, 3).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKubun_Sheet1.Cells.Get(6, 3).ParseFormatString = "n"
        Me.SprdKubun_Sheet1.Cells.Get(6, 3).Value = 0
        Me.SprdKubun_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 4).CellType = TextCellType38
        Me.SprdKubun_Sheet1.Cells.Get(6, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 4).Value = "4700～1600"
        Me.SprdKubun_Sheet1.Cells.Get(6, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 5).CellType = TextCellType39
        Me.SprdKubun_Sheet1.Cells.Get(6, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 5).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 5).Value = "27.5～21.6"
        Me.SprdKubun_Sheet1.Cells.Get(6, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 6).CellType = TextCellType40
        Me.SprdKubun_Sheet1.Cells.Get(6, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 6).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 6).Value = "100以下"
        Me.SprdKubun_Sheet1.Cells.Get(6, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 7).CellType = TextCellType41
        Me.SprdKubun_Sheet1.Cells.Get(6, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 7).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 7).Value = "961～255"
        Me.SprdKubun_Sheet1.Cells.Get(6, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 8).CellType = TextCellType42
        Me.SprdKubun_Sheet1.Cells.Get(6, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 8).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 8).Value = "28.3～28.0"
        Me.SprdKubun_Sheet1.Cells.Get(6, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 9).CellType = TextCellType43
        Me.SprdKubun_Sheet1.Cells.Get(6, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 9).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 9).Value = "2000～1000"
        Me.SprdKubun_Sheet1.Cells.Get(6, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 10).CellType = TextCellType44
        Me.SprdKubun_Sheet1.Cells.Get(6, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 10).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 10).Value = "-"
        Me.SprdKubun_Sheet1.Cells.Get(6, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 11).CellType = TextCellType45
        Me.SprdKubun_Sheet1.Cells.Get(6, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(6, 11).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(6, 11).Value = "31.5～2.7"
        Me.SprdKubun_Sheet1.Cells.Get(6, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun_Sheet1.ColumnHeader.Visible = False
        Me.SprdKubun_Sheet1.Columns.Get(0).Width = 38.0!
        Me.SprdKubun_Sheet1.Columns.Get(1).Width = 62.0!
        Me.SprdKubun_Sheet1.Columns.Get(2).Width = 72.0!
        Me.SprdKubun_Sheet1.Columns.Get(3).Width = 50.0!
        Me.SprdKubun_Sheet1.Columns.Get(4).Width = 71.0!
        Me.SprdKubun_Sheet1.Columns.Get(5).Width = 71.0!
        Me.SprdKubun_Sheet1.Columns.Get(6).Width = 71.0!
        Me.SprdKubun_Sheet1.Columns.Get(7).Width = 71.0!
        Me.SprdKubun_Sheet1.Columns.Get(8).Width = 71.0!
        Me.SprdKubun_Sheet1.Columns.Get(9).Width = 71.0!
        Me.SprdKubun_Sheet1.Columns.Get(10).Width = 64.0!
        Me.SprdKubun_Sheet1.Columns.Get(11).Width = 62.0!
        Me.SprdKubun_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdKubun_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdKubun_Sheet1.RowHeader.Visible = False
        Me.SprdKubun_Sheet1.Rows.Get(0).Height = 22.0!
        Me.SprdKubun_Sheet1.Rows.Get(1).Height = 32.0!
        Me.SprdKubun_Sheet1.Rows.Get(2).Height = 22.0!
        Me.SprdKubun_Sheet1.Rows.Get(3).Height = 22.0!
        Me.SprdKubun_Sheet1.Rows.Get(4).Height = 22.0!
        Me.SprdKubun_Sheet1.Rows.Get(5).Height = 22.0!
        Me.SprdKubun_Sheet1.Rows.Get(6).Height = 22.0!
        Me.SprdKubun_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.CmbKirido)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.CmbKubun)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Location = New System.Drawing.Point(404, 194)
        Me.GroupControl4.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(236, 105)
        Me.GroupControl4.TabIndex = 193
        Me.GroupControl4.Text = "入力"
        '
        'SBtnKaisetu
        '
        Me.SBtnKaisetu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.SBtnKaisetu.Appearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.SBtnKaisetu.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.SBtnKaisetu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SBtnKaisetu.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SBtnKaisetu.Appearance.Options.UseBackColor = True
        Me.SBtnKaisetu.Appearance.Options.UseBorderColor = True
        Me.SBtnKaisetu.Appearance.Options.UseFont = True
        Me.SBtnKaisetu.Appearance.Options.UseForeColor = True
        Me.SBtnKaisetu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SBtnKaisetu.Location = New System.Drawing.Point(737, 194)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 223
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(112, 655)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(192, 12)
        Me.LabelControl5.TabIndex = 225
        Me.LabelControl5.Text = "蛇紋岩類の岩質区分と実績のり面勾配"
        '
        'PicGraph
        '
        Me.PicGraph.BackColor = System.Drawing.Color.White
        Me.PicGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicGraph.Location = New System.Drawing.Point(12, 194)
        Me.PicGraph.Name = "PicGraph"
        Me.PicGraph.Size = New System.Drawing.Size(381, 484)
        Me.PicGraph.TabIndex = 224
        Me.PicGraph.TabStop = False
        '
        'DlgKentou13
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(803, 688)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.PicGraph)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.SprdKubun)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou13"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DlgKentou13"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.PicGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents CmbKirido As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbKubun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents SprdKubun As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdKubun_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicGraph As System.Windows.Forms.PictureBox
End Class
