<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PicGraph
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType26 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.CmbKubun = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtKirido = New DevExpress.XtraEditors.SpinEdit
        Me.UcKoubai = New CutPlan.UCKoubaiBox
        Me.SprdKubun = New FarPoint.Win.Spread.FpSpread
        Me.SprdKubun_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKirido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(673, 642)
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
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(26, 67)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 12)
        Me.LabelControl1.TabIndex = 197
        Me.LabelControl1.Text = "切土高"
        '
        'CmbKubun
        '
        Me.CmbKubun.Location = New System.Drawing.Point(104, 37)
        Me.CmbKubun.Name = "CmbKubun"
        Me.CmbKubun.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun.Properties.Items.AddRange(New Object() {"Ⅰ", "Ⅱ", "Ⅲ"})
        Me.CmbKubun.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun.Size = New System.Drawing.Size(118, 18)
        Me.CmbKubun.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(26, 40)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl3.TabIndex = 195
        Me.LabelControl3.Text = "岩質区分"
        '
        'txtKirido
        '
        Me.txtKirido.EditValue = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtKirido.EnterMoveNextControl = True
        Me.txtKirido.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKirido.Location = New System.Drawing.Point(104, 64)
        Me.txtKirido.Name = "txtKirido"
        Me.txtKirido.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtKirido.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtKirido.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.txtKirido.Properties.Appearance.Options.UseFont = True
        Me.txtKirido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default], "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.txtKirido.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKirido.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKirido.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtKirido.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.txtKirido.Properties.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKirido.Properties.Mask.EditMask = "f1"
        Me.txtKirido.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtKirido.Properties.MaxLength = 4
        Me.txtKirido.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtKirido.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtKirido.Properties.ValidateOnEnterKey = True
        Me.txtKirido.Size = New System.Drawing.Size(63, 18)
        Me.txtKirido.TabIndex = 1
        '
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(571, 323)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(236, 28)
        Me.UcKoubai.TabIndex = 194
        Me.UcKoubai.TabStop = False
        '
        'SprdKubun
        '
        Me.SprdKubun.AccessibleDescription = "SprdKubun, Sheet1, Row 0, Column 0, 岩質区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ランク"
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
        Me.SprdKubun.HorizontalScrollBar.TabIndex = 24
        Me.SprdKubun.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.SprdKubun.Location = New System.Drawing.Point(14, 12)
        Me.SprdKubun.Name = "SprdKubun"
        Me.SprdKubun.RetainSelectionBlock = False
        Me.SprdKubun.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdKubun_Sheet1})
        Me.SprdKubun.Size = New System.Drawing.Size(795, 176)
        Me.SprdKubun.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdKubun.TabIndex = 202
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
        Me.SprdKubun.VerticalScrollBar.TabIndex = 25
        Me.SprdKubun.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'SprdKubun_Sheet1
        '
        Me.SprdKubun_Sheet1.Reset()
        Me.SprdKubun_Sheet1.SheetName = "Sheet1"
        Me.SprdKubun_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdKubun_Sheet1.ColumnCount = 5
        Me.SprdKubun_Sheet1.RowCount = 5
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType10.Multiline = True
        TextCellType10.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).CellType = TextCellType10
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).RowSpan = 2
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).Value = "岩質区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ランク"
        Me.SprdKubun_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType2.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).ColumnSpan = 3
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).Value = "視察による区分"
        Me.SprdKubun_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType3.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.SprdKubun_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType4.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType5.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).CellType = TextCellType5
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).Value = "物理量の目安"
        Me.SprdKubun_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType6.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 0).CellType = TextCellType6
        Me.SprdKubun_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType7.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).CellType = TextCellType7
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).Value = "岩の見掛け"
        Me.SprdKubun_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType8.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).CellType = TextCellType8
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).Value = "ハンマーの打診"
        Me.SprdKubun_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType16.Multiline = True
        TextCellType16.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).CellType = TextCellType16
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).Value = "亀裂の間隔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(cm)"
        Me.SprdKubun_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType13.Multiline = True
        TextCellType13.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).CellType = TextCellType13
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).Value = "無亀裂サンプルの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "超音波速度"
        Me.SprdKubun_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType11.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).CellType = TextCellType11
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).Value = "Ⅰ"
        Me.SprdKubun_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType9.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).CellType = TextCellType9
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).Value = "新鮮で硬い。" & Global.Microsoft.VisualBasic.ChrW(10) & "岩の組織構造は完全に認められる。"
        Me.SprdKubun_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType15.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).CellType = TextCellType15
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).Value = "たたいた時、澄んだ音やにぶい音がする。" & Global.Microsoft.VisualBasic.ChrW(10) & "先端は突きささらないものや１回の強打で層理や亀" & _
            "裂に沿って割れるものもある。" & Global.Microsoft.VisualBasic.ChrW(10) & "大塊のサンプルが採取できる。"
        Me.SprdKubun_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType19.Multiline = True
        TextCellType19.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).CellType = TextCellType19
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).Value = "10以上のものが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大半を占める。"
        Me.SprdKubun_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType18.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).CellType = TextCellType18
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).Value = "約3.0(km/sec)以上"
        Me.SprdKubun_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType23.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).CellType = TextCellType23
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).Value = "Ⅱ"
        Me.SprdKubun_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType21.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).CellType = TextCellType21
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).Value = "時代が新しく固結度の低い岩、風化によって軟化した岩。" & Global.Microsoft.VisualBasic.ChrW(10) & "風" & _
            "化したものは岩の組織は消えかけている。"
        Me.SprdKubun_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType17.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).CellType = TextCellType17
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).Value = "たたいた時、にぶい音がする。" & Global.Microsoft.VisualBasic.ChrW(10) & "強い打撃で先端が突きささり、層理や亀裂に無関係に割れる。" & _
            Global.Microsoft.VisualBasic.ChrW(10) & "大塊のサンプルは採取が困難。"
        Me.SprdKubun_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType22.Multiline = True
        TextCellType22.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).CellType = TextCellType22
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).Value = "10までのものが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大半を占める。"
        Me.SprdKubun_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType28.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).CellType = TextCellType28
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).Value = "2.0～2.9(km/sec)"
        Me.SprdKubun_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType26.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).CellType = TextCellType26
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).Value = "Ⅲ"
        Me.SprdKubun_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType25.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).CellType = TextCellType25
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).Value = "未固結の堆積物、あるいは風化や変質を強く受けた岩。" & Global.Microsoft.VisualBasic.ChrW(10) & "岩の形跡は認めがたい。"
        Me.SprdKubun_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType14.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).CellType = TextCellType14
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).Value = "叩いた時、崩れるように割れ、先端が容易にめり込む。" & Global.Microsoft.VisualBasic.ChrW(10) & "軽い打撃" & _
            "でも割目に沿って剥離する。" & Global.Microsoft.VisualBasic.ChrW(10) & "不攪乱試料の採取が困難。"
        Me.SprdKubun_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType12.Multiline = True
        TextCellType12.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).CellType = TextCellType12
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).Value = "5以下のものが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大半を占める。"
        Me.SprdKubun_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType31.WordWrap = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).CellType = TextCellType31
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).Locked = True
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).Value = "-"
        Me.SprdKubun_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun_Sheet1.ColumnHeader.Visible = False
        Me.SprdKubun_Sheet1.Columns.Get(0).Width = 62.0!
        Me.SprdKubun_Sheet1.Columns.Get(1).Width = 215.0!
        Me.SprdKubun_Sheet1.Columns.Get(2).Width = 309.0!
        Me.SprdKubun_Sheet1.Columns.Get(3).Width = 94.0!
        Me.SprdKubun_Sheet1.Columns.Get(4).Width = 112.0!
        Me.SprdKubun_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdKubun_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdKubun_Sheet1.RowHeader.Visible = False
        Me.SprdKubun_Sheet1.Rows.Get(0).Height = 22.0!
        Me.SprdKubun_Sheet1.Rows.Get(1).Height = 32.0!
        Me.SprdKubun_Sheet1.Rows.Get(2).Height = 40.0!
        Me.SprdKubun_Sheet1.Rows.Get(3).Height = 40.0!
        Me.SprdKubun_Sheet1.Rows.Get(4).Height = 40.0!
        Me.SprdKubun_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(14, 201)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(502, 462)
        Me.PictureBox1.TabIndex = 203
        Me.PictureBox1.TabStop = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl10.Location = New System.Drawing.Point(178, 67)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(17, 12)
        Me.LabelControl10.TabIndex = 199
        Me.LabelControl10.Text = "(m)"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.CmbKubun)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.txtKirido)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Location = New System.Drawing.Point(546, 201)
        Me.GroupControl4.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(263, 96)
        Me.GroupControl4.TabIndex = 204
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
        Me.SBtnKaisetu.Location = New System.Drawing.Point(758, 375)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 225
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(186, 642)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(126, 12)
        Me.LabelControl2.TabIndex = 226
        Me.LabelControl2.Text = "岩質区分別切土のり勾配"
        '
        'PicGraph
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(831, 680)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.SprdKubun)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PicGraph"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DlgKentou15"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKirido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbKubun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents txtKirido As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SprdKubun As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdKubun_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl

End Class
