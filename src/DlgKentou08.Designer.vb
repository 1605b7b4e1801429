<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou08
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
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer7 As FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer8 As FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType24 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType2 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType3 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType4 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType5 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType6 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType7 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType8 = New FarPoint.Win.Spread.CellType.TextCellType
        EnhancedScrollBarRenderer7 = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        EnhancedScrollBarRenderer8 = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        TextCellType9 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType10 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType11 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType13 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType14 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType15 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType16 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType17 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType18 = New FarPoint.Win.Spread.CellType.TextCellType
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.UcKoubai = New CutPlan.UCKoubaiBox
        Me.SprdKubun1 = New FarPoint.Win.Spread.FpSpread
        Me.SprdKubun1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.SprdKubun2 = New FarPoint.Win.Spread.FpSpread
        Me.SprdKubun2_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label1 = New System.Windows.Forms.Label
        Me.CmbKirido = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.CmbKubun2 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.CmbKubun1 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label9 = New System.Windows.Forms.Label
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SprdKubun1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKubun2_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKubun2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKubun1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(877, 567)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 1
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
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(709, 508)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(279, 28)
        Me.UcKoubai.TabIndex = 156
        Me.UcKoubai.TabStop = False
        '
        'SprdKubun1
        '
        Me.SprdKubun1.AccessibleDescription = "SprdKubun1, Sheet1, Row 0, Column 0, 岩質区分"
        Me.SprdKubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdKubun1.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun1.HorizontalScrollBar.Name = ""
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
        Me.SprdKubun1.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.SprdKubun1.HorizontalScrollBar.TabIndex = 26
        Me.SprdKubun1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.SprdKubun1.Location = New System.Drawing.Point(12, 12)
        Me.SprdKubun1.Name = "SprdKubun1"
        Me.SprdKubun1.RetainSelectionBlock = False
        Me.SprdKubun1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdKubun1_Sheet1})
        Me.SprdKubun1.Size = New System.Drawing.Size(380, 347)
        Me.SprdKubun1.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdKubun1.TabIndex = 163
        Me.SprdKubun1.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun1.VerticalScrollBar.Name = ""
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
        Me.SprdKubun1.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.SprdKubun1.VerticalScrollBar.TabIndex = 27
        Me.SprdKubun1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'SprdKubun1_Sheet1
        '
        Me.SprdKubun1_Sheet1.Reset()
        Me.SprdKubun1_Sheet1.SheetName = "Sheet1"
        Me.SprdKubun1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdKubun1_Sheet1.ColumnCount = 4
        Me.SprdKubun1_Sheet1.RowCount = 4
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType1.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.Color.Black
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).Value = "岩質区分"
        Me.SprdKubun1_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType12.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).CellType = TextCellType12
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).Value = "岩の見掛け"
        Me.SprdKubun1_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType19.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).CellType = TextCellType19
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).Value = "ハンマーによる打診"
        Me.SprdKubun1_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType20.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 3).CellType = TextCellType20
        Me.SprdKubun1_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(0, 3).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(0, 3).Value = "土壌硬度"
        Me.SprdKubun1_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType21.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 0).CellType = TextCellType21
        Me.SprdKubun1_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 0).Value = "Ⅰ"
        Me.SprdKubun1_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType22.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).CellType = TextCellType22
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).Value = "新鮮で硬い。" & Global.Microsoft.VisualBasic.ChrW(10) & "岩の組織構造は完全に認められる。"
        Me.SprdKubun1_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType23.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).CellType = TextCellType23
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).Value = "たたいたとき澄んだ音あるいはにぶい音がする。" & Global.Microsoft.VisualBasic.ChrW(10) & "ハンマーの先端は全然突きささらないか非常に困難である。" & Global.Microsoft.VisualBasic.ChrW(10) & "ハンマーの強い打撃で割れる" & _
            "が、層理や亀裂に沿って割れる。" & Global.Microsoft.VisualBasic.ChrW(10) & "扁平な小岩片でも手では割れない。泥岩、シルト岩の場合には両手でやっと割れる程度。" & Global.Microsoft.VisualBasic.ChrW(10) & "ハンマーで塊" & _
            "状サンプルが採取できる。"
        Me.SprdKubun1_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType24.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 3).CellType = TextCellType24
        Me.SprdKubun1_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(1, 3).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(1, 3).Value = "30以上"
        Me.SprdKubun1_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType25.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).CellType = TextCellType25
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).Value = "Ⅱ"
        Me.SprdKubun1_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType2.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).CellType = TextCellType2
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).Value = "時代が新しく固結度の低い岩、あるいは風化によって軟化した岩。風化の場合には岩の微細な組織は消えかけている。"
        Me.SprdKubun1_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType3.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).CellType = TextCellType3
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).Value = "たたいたとき、にぶい音がする。ハンマーの先は突きささる。容易に割れ、亀裂や層理に無関係にも割れる。" & Global.Microsoft.VisualBasic.ChrW(10) & "扁平" & _
            "な小石片は指で割ることができる。" & Global.Microsoft.VisualBasic.ChrW(10) & "こわれれやすいのであまり大塊のサンプルは採取困難である。"
        Me.SprdKubun1_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType4.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 3).CellType = TextCellType4
        Me.SprdKubun1_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(2, 3).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(2, 3).Value = "24～30"
        Me.SprdKubun1_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType5.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).CellType = TextCellType5
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).Value = "Ⅲ"
        Me.SprdKubun1_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType6.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).CellType = TextCellType6
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).Value = "未固結の堆積物あるいは風化や変質を強く受けた岩。" & Global.Microsoft.VisualBasic.ChrW(10) & "岩の形状を示さないで、むしろ土砂として扱うべきもの。"
        Me.SprdKubun1_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType7.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).CellType = TextCellType7
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).Value = "たたいたとき崩れるように割れるか、ハンマーがめり込んでしまう。" & Global.Microsoft.VisualBasic.ChrW(10) & "ハンマーの先は容易に突きささる。" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "岩片は指先でつぶれる。" & Global.Microsoft.VisualBasic.ChrW(10) & "ハンマーでは不攪乱サンプルを採取できない。"
        Me.SprdKubun1_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType8.WordWrap = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 3).CellType = TextCellType8
        Me.SprdKubun1_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun1_Sheet1.Cells.Get(3, 3).Locked = True
        Me.SprdKubun1_Sheet1.Cells.Get(3, 3).Value = "24以下"
        Me.SprdKubun1_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun1_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun1_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun1_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun1_Sheet1.ColumnHeader.Visible = False
        Me.SprdKubun1_Sheet1.Columns.Get(0).Width = 42.0!
        Me.SprdKubun1_Sheet1.Columns.Get(1).Width = 91.0!
        Me.SprdKubun1_Sheet1.Columns.Get(2).Width = 176.0!
        Me.SprdKubun1_Sheet1.Columns.Get(3).Width = 69.0!
        Me.SprdKubun1_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdKubun1_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdKubun1_Sheet1.RowHeader.Visible = False
        Me.SprdKubun1_Sheet1.Rows.Get(0).Height = 31.0!
        Me.SprdKubun1_Sheet1.Rows.Get(1).Height = 117.0!
        Me.SprdKubun1_Sheet1.Rows.Get(2).Height = 105.0!
        Me.SprdKubun1_Sheet1.Rows.Get(3).Height = 92.0!
        Me.SprdKubun1_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun1_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'SprdKubun2
        '
        Me.SprdKubun2.AccessibleDescription = "SprdKubun2, Sheet1, Row 0, Column 0, 区分"
        Me.SprdKubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdKubun2.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun2.HorizontalScrollBar.Name = ""
        EnhancedScrollBarRenderer7.ArrowColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer7.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer7.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer7.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedScrollBarRenderer7.ButtonBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer7.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer7.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer7.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedScrollBarRenderer7.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer7.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer7.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdKubun2.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer7
        Me.SprdKubun2.HorizontalScrollBar.TabIndex = 46
        Me.SprdKubun2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.SprdKubun2.Location = New System.Drawing.Point(12, 375)
        Me.SprdKubun2.Name = "SprdKubun2"
        Me.SprdKubun2.RetainSelectionBlock = False
        Me.SprdKubun2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdKubun2_Sheet1})
        Me.SprdKubun2.Size = New System.Drawing.Size(380, 90)
        Me.SprdKubun2.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdKubun2.TabIndex = 164
        Me.SprdKubun2.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKubun2.VerticalScrollBar.Name = ""
        EnhancedScrollBarRenderer8.ArrowColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer8.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer8.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer8.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedScrollBarRenderer8.ButtonBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer8.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer8.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer8.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedScrollBarRenderer8.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer8.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer8.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdKubun2.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer8
        Me.SprdKubun2.VerticalScrollBar.TabIndex = 47
        Me.SprdKubun2.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'SprdKubun2_Sheet1
        '
        Me.SprdKubun2_Sheet1.Reset()
        Me.SprdKubun2_Sheet1.SheetName = "Sheet1"
        Me.SprdKubun2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdKubun2_Sheet1.ColumnCount = 3
        Me.SprdKubun2_Sheet1.RowCount = 3
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType9.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).CellType = TextCellType9
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).Value = "区分"
        Me.SprdKubun2_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType10.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).CellType = TextCellType10
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).Value = "説　明"
        Me.SprdKubun2_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType11.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 2).CellType = TextCellType11
        Me.SprdKubun2_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(0, 2).Value = "表層軟化帯発達速度α"
        Me.SprdKubun2_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType13.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 0).CellType = TextCellType13
        Me.SprdKubun2_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 0).Value = "A"
        Me.SprdKubun2_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType14.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).CellType = TextCellType14
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).Value = "放っておけば切土後にのり面の二次的強度低下が必ず起こるもの。"
        Me.SprdKubun2_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType15.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).CellType = TextCellType15
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).Value = "α＞12"
        Me.SprdKubun2_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType16.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 0).CellType = TextCellType16
        Me.SprdKubun2_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 0).Value = "B"
        Me.SprdKubun2_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType17.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 1).CellType = TextCellType17
        Me.SprdKubun2_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKubun2_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 1).Value = "普通の状況下では二次的強度低下がのり面の安定に問題となるほどには起こらないもの。"
        Me.SprdKubun2_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType18.WordWrap = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).CellType = TextCellType18
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).Value = "α＜9"
        Me.SprdKubun2_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKubun2_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun2_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun2_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKubun2_Sheet1.ColumnHeader.Visible = False
        Me.SprdKubun2_Sheet1.Columns.Get(0).Width = 42.0!
        Me.SprdKubun2_Sheet1.Columns.Get(1).Width = 242.0!
        Me.SprdKubun2_Sheet1.Columns.Get(2).Width = 93.0!
        Me.SprdKubun2_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdKubun2_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdKubun2_Sheet1.RowHeader.Visible = False
        Me.SprdKubun2_Sheet1.Rows.Get(0).Height = 30.0!
        Me.SprdKubun2_Sheet1.Rows.Get(1).Height = 29.0!
        Me.SprdKubun2_Sheet1.Rows.Get(2).Height = 29.0!
        Me.SprdKubun2_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKubun2_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKubun2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(12, 468)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(271, 12)
        Me.Label1.TabIndex = 165
        Me.Label1.Text = "※α＝9～12の間は中間的なものとしてABで表示する。"
        '
        'CmbKirido
        '
        Me.CmbKirido.Location = New System.Drawing.Point(157, 88)
        Me.CmbKirido.Name = "CmbKirido"
        Me.CmbKirido.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKirido.Properties.Appearance.Options.UseFont = True
        Me.CmbKirido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKirido.Properties.Items.AddRange(New Object() {" 0 ～ 10", "10 ～ 20", "20 ～ "})
        Me.CmbKirido.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKirido.Size = New System.Drawing.Size(118, 18)
        Me.CmbKirido.TabIndex = 171
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(17, 91)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(57, 12)
        Me.LabelControl1.TabIndex = 170
        Me.LabelControl1.Text = "切土高 (m)"
        '
        'CmbKubun2
        '
        Me.CmbKubun2.Location = New System.Drawing.Point(157, 61)
        Me.CmbKubun2.Name = "CmbKubun2"
        Me.CmbKubun2.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun2.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun2.Properties.Items.AddRange(New Object() {"Ａ", "Ｂ"})
        Me.CmbKubun2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun2.Size = New System.Drawing.Size(118, 18)
        Me.CmbKubun2.TabIndex = 169
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(17, 64)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(135, 12)
        Me.LabelControl3.TabIndex = 168
        Me.LabelControl3.Text = "二次的変化による岩質区分"
        '
        'CmbKubun1
        '
        Me.CmbKubun1.Location = New System.Drawing.Point(157, 34)
        Me.CmbKubun1.Name = "CmbKubun1"
        Me.CmbKubun1.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun1.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun1.Properties.Items.AddRange(New Object() {"Ⅰ", "Ⅱ", "Ⅲ"})
        Me.CmbKubun1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun1.Size = New System.Drawing.Size(118, 18)
        Me.CmbKubun1.TabIndex = 167
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(17, 37)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(95, 12)
        Me.LabelControl2.TabIndex = 166
        Me.LabelControl2.Text = "硬さによる岩質区分"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(400, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(622, 453)
        Me.PictureBox1.TabIndex = 172
        Me.PictureBox1.TabStop = False
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.CmbKirido)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.CmbKubun1)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.CmbKubun2)
        Me.GroupControl4.Location = New System.Drawing.Point(400, 477)
        Me.GroupControl4.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(296, 119)
        Me.GroupControl4.TabIndex = 181
        Me.GroupControl4.Text = "入力"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(14, 490)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(302, 72)
        Me.Panel1.TabIndex = 182
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(156, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 12)
        Me.Label8.TabIndex = 172
        Me.Label8.Text = "T ：切取り後の経過月数"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(156, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 12)
        Me.Label7.TabIndex = 171
        Me.Label7.Text = "a ：表層軟化帯の厚さ(cm)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(156, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 12)
        Me.Label6.TabIndex = 170
        Me.Label6.Text = "α：軟化速度"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(112, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 12)
        Me.Label5.TabIndex = 169
        Me.Label5.Text = "ただし、"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(55, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 12)
        Me.Label4.TabIndex = 168
        Me.Label4.Text = "logT"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(62, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 12)
        Me.Label3.TabIndex = 167
        Me.Label3.Text = "a"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(17, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 12)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "α ="
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(302, 72)
        Me.ShapeContainer1.TabIndex = 173
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 48
        Me.LineShape1.X2 = 87
        Me.LineShape1.Y1 = 23
        Me.LineShape1.Y2 = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(617, 438)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(203, 12)
        Me.Label9.TabIndex = 184
        Me.Label9.Text = "泥岩・凝灰岩の岩質区分と適正のり勾配"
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
        Me.SBtnKaisetu.Location = New System.Drawing.Point(14, 574)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 218
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'DlgKentou08
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1035, 606)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SprdKubun2)
        Me.Controls.Add(Me.SprdKubun1)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou08"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DlgKentou08"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SprdKubun1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKubun2_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKubun2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKubun1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents UcKoubai As UCKoubaiBox
    Friend WithEvents SprdKubun1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdKubun1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents SprdKubun2 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdKubun2_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbKirido As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbKubun2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbKubun1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
End Class
