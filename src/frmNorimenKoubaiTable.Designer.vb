<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNorimenKoubaiTable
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNorimenKoubaiTable))
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType4 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType5 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType24 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType6 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType26 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType27 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType7 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType29 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType30 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType32 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType8 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType33 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType34 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType35 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType36 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType9 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType38 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType39 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType40 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType10 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType41 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType42 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType43 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType44 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType11 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType45 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType46 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType47 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType48 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType12 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType49 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType50 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType51 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType52 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType13 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim TextCellType53 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType54 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType55 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType56 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim CheckBoxCellType14 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Me.CheckNorimenkoubai = New DevExpress.XtraEditors.CheckEdit
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.checkSyousai = New DevExpress.XtraEditors.CheckEdit
        Me.LblWarning = New System.Windows.Forms.Label
        Me.SprdNoriTable = New FarPoint.Win.Spread.FpSpread
        Me.SprdNoriTable_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.PanelComment = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New DevExpress.XtraEditors.GroupControl
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.GroupBox2 = New DevExpress.XtraEditors.GroupControl
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox3 = New DevExpress.XtraEditors.GroupControl
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.BtnWeb = New System.Windows.Forms.Button
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.UcTitlebar1 = New UCTitlebar
        CType(Me.CheckNorimenkoubai.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkSyousai.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdNoriTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdNoriTable_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelComment.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckNorimenkoubai
        '
        Me.CheckNorimenkoubai.Location = New System.Drawing.Point(15, 44)
        Me.CheckNorimenkoubai.Name = "CheckNorimenkoubai"
        Me.CheckNorimenkoubai.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CheckNorimenkoubai.Properties.Appearance.Options.UseFont = True
        Me.CheckNorimenkoubai.Properties.Caption = "「切土に対する標準のり面勾配」を用いる"
        Me.CheckNorimenkoubai.Size = New System.Drawing.Size(216, 19)
        Me.CheckNorimenkoubai.TabIndex = 87
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(629, 544)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(74, 94)
        Me.PictureBox2.TabIndex = 95
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'checkSyousai
        '
        Me.checkSyousai.Location = New System.Drawing.Point(449, 72)
        Me.checkSyousai.Name = "checkSyousai"
        Me.checkSyousai.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.checkSyousai.Properties.Appearance.Options.UseFont = True
        Me.checkSyousai.Properties.Caption = "下記の項目で検討を行う"
        Me.checkSyousai.Size = New System.Drawing.Size(156, 19)
        Me.checkSyousai.TabIndex = 100
        '
        'LblWarning
        '
        Me.LblWarning.AutoSize = True
        Me.LblWarning.ForeColor = System.Drawing.Color.Red
        Me.LblWarning.Location = New System.Drawing.Point(240, 48)
        Me.LblWarning.Name = "LblWarning"
        Me.LblWarning.Size = New System.Drawing.Size(463, 12)
        Me.LblWarning.TabIndex = 102
        Me.LblWarning.Text = "※ 詳細検討項目に該当する場合は特別な条件であるため、下表を用いる場合は注意を要する。"
        '
        'SprdNoriTable
        '
        Me.SprdNoriTable.AccessibleDescription = "SprdNoriTable, Sheet1, Row 0, Column 0, 硬岩"
        Me.SprdNoriTable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdNoriTable.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdNoriTable.HorizontalScrollBar.Name = ""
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
        Me.SprdNoriTable.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.SprdNoriTable.HorizontalScrollBar.TabIndex = 34
        Me.SprdNoriTable.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.SprdNoriTable.Location = New System.Drawing.Point(17, 76)
        Me.SprdNoriTable.Name = "SprdNoriTable"
        Me.SprdNoriTable.RetainSelectionBlock = False
        Me.SprdNoriTable.SelectionBlockOptions = CType(0, FarPoint.Win.Spread.SelectionBlockOptions)
        Me.SprdNoriTable.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdNoriTable_Sheet1})
        Me.SprdNoriTable.Size = New System.Drawing.Size(422, 344)
        Me.SprdNoriTable.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdNoriTable.TabIndex = 106
        Me.SprdNoriTable.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdNoriTable.VerticalScrollBar.Name = ""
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
        Me.SprdNoriTable.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.SprdNoriTable.VerticalScrollBar.TabIndex = 35
        Me.SprdNoriTable.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        '
        'SprdNoriTable_Sheet1
        '
        Me.SprdNoriTable_Sheet1.Reset()
        Me.SprdNoriTable_Sheet1.SheetName = "Sheet1"
        Me.SprdNoriTable_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdNoriTable_Sheet1.ColumnCount = 5
        Me.SprdNoriTable_Sheet1.RowCount = 14
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 0).ColumnSpan = 2
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 0).Value = "硬岩"
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 2).Value = ""
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 3).Value = "1：0.3～1：0.8"
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 4).CellType = CheckBoxCellType1
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 0).CellType = TextCellType5
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 0).ColumnSpan = 2
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 0).Value = "軟岩"
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 1).CellType = TextCellType6
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 2).CellType = TextCellType7
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 2).Value = ""
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 3).CellType = TextCellType8
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 3).Value = "1：0.5～1：1.2"
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 4).CellType = CheckBoxCellType2
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 0).CellType = TextCellType9
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 0).Value = "砂"
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 1).CellType = TextCellType10
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 1).Value = "密実でない粒度分布の悪いもの　　　　　　　　　"
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 2).CellType = TextCellType11
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 2).Value = ""
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 3).CellType = TextCellType12
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 3).Value = "1：1.5～　　  "
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 4).CellType = CheckBoxCellType3
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 0).CellType = TextCellType13
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 0).RowSpan = 4
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 0).Value = "砂質土"
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 1).CellType = TextCellType14
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 1).RowSpan = 2
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 1).Value = "密実なもの"
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 2).CellType = TextCellType15
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 2).Value = "5m以下"
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 3).CellType = TextCellType16
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 3).Value = "1：0.8～1：1.0"
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 4).CellType = CheckBoxCellType4
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 0).CellType = TextCellType17
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 1).CellType = TextCellType18
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 2).CellType = TextCellType19
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 2).Value = "5～10m"
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 3).CellType = TextCellType20
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 3).Value = "1：1.0～1：1.2"
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 4).CellType = CheckBoxCellType5
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 0).CellType = TextCellType21
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 1).CellType = TextCellType22
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 1).RowSpan = 2
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 1).Value = "密実でないもの"
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 2).CellType = TextCellType23
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 2).Value = "5m以下"
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 3).CellType = TextCellType24
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 3).Value = "1：1.0～1：1.2"
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 4).CellType = CheckBoxCellType6
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 0).CellType = TextCellType25
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 1).CellType = TextCellType26
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 2).CellType = TextCellType27
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 2).Value = "5～10m"
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 3).CellType = TextCellType28
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 3).Value = "1：1.2～1：1.5"
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 4).CellType = CheckBoxCellType7
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(6, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 0).CellType = TextCellType29
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 0).RowSpan = 4
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 0).Value = "砂利または岩魂混じり砂質土　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 1).CellType = TextCellType30
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 1).RowSpan = 2
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 1).Value = "密実なもの、または粒度分布のよいもの"
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 2).CellType = TextCellType31
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 2).Value = "10m以下"
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 3).CellType = TextCellType32
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 3).Value = "1：0.8～1：1.0"
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 4).CellType = CheckBoxCellType8
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(7, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 0).CellType = TextCellType33
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 1).CellType = TextCellType34
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 2).CellType = TextCellType35
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 2).Value = "10～15m"
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 3).CellType = TextCellType36
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 3).Value = "1：1.0～1：1.2"
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 4).CellType = CheckBoxCellType9
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(8, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 0).CellType = TextCellType37
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 1).CellType = TextCellType38
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 1).NoteStyle = FarPoint.Win.Spread.NoteStyle.StickyNote
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 1).RowSpan = 2
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 1).Value = "密実でないもの、または粒度分布の悪いもの　　　　　　"
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 1).VisualStyles = FarPoint.Win.VisualStyles.On
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 2).CellType = TextCellType39
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 2).Value = "10m以下"
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 3).CellType = TextCellType40
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 3).Value = "1：1.0～1：1.2"
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 4).CellType = CheckBoxCellType10
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(9, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 0).CellType = TextCellType41
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 1).CellType = TextCellType42
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 2).CellType = TextCellType43
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 2).Value = "10～15m"
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 3).CellType = TextCellType44
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 3).Value = "1：1.2～1：1.5"
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 4).CellType = CheckBoxCellType11
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(10, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 0).CellType = TextCellType45
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 0).ColumnSpan = 2
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 0).Value = "粘性土"
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 1).CellType = TextCellType46
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 2).CellType = TextCellType47
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 2).Value = "10m以下"
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 3).CellType = TextCellType48
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 3).Value = "1：0.8～1：1.2"
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 4).CellType = CheckBoxCellType12
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(11, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).CellType = TextCellType49
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).ColumnSpan = 2
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).NoteStyle = FarPoint.Win.Spread.NoteStyle.StickyNote
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).RowSpan = 2
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).Value = "岩塊または玉石混じりの粘性土　　　　"
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 1).CellType = TextCellType50
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 2).CellType = TextCellType51
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 2).Value = "5m以下"
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 3).CellType = TextCellType52
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 3).Value = "1：1.0～1：1.5"
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 4).CellType = CheckBoxCellType13
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(12, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 0).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 0).CellType = TextCellType53
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 0).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 0).NoteStyle = FarPoint.Win.Spread.NoteStyle.StickyNote
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 1).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 1).CellType = TextCellType54
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 1).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 2).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 2).CellType = TextCellType55
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 2).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 2).Value = "5～10m"
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 3).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 3).CellType = TextCellType56
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 3).Locked = True
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 3).Value = "1：1.2～1：1.5"
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 4).BackColor = System.Drawing.Color.White
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 4).CellType = CheckBoxCellType14
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdNoriTable_Sheet1.Cells.Get(13, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdNoriTable_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdNoriTable_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdNoriTable_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdNoriTable_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdNoriTable_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 2
        Me.SprdNoriTable_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "地山の土質"
        Me.SprdNoriTable_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "切土高"
        Me.SprdNoriTable_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "切土勾配"
        Me.SprdNoriTable_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "採用"
        Me.SprdNoriTable_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdNoriTable_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdNoriTable_Sheet1.ColumnHeader.Rows.Get(0).Height = 26.0!
        Me.SprdNoriTable_Sheet1.Columns.Get(0).Label = "地山の土質"
        Me.SprdNoriTable_Sheet1.Columns.Get(0).Width = 84.0!
        Me.SprdNoriTable_Sheet1.Columns.Get(1).Width = 117.0!
        Me.SprdNoriTable_Sheet1.Columns.Get(2).Label = "切土高"
        Me.SprdNoriTable_Sheet1.Columns.Get(2).ParentStyleName = "RowHeaderDefault"
        Me.SprdNoriTable_Sheet1.Columns.Get(2).Width = 66.0!
        Me.SprdNoriTable_Sheet1.Columns.Get(3).Label = "切土勾配"
        Me.SprdNoriTable_Sheet1.Columns.Get(3).ParentStyleName = "RowHeaderDefault"
        Me.SprdNoriTable_Sheet1.Columns.Get(3).Width = 103.0!
        Me.SprdNoriTable_Sheet1.Columns.Get(4).Label = "採用"
        Me.SprdNoriTable_Sheet1.Columns.Get(4).ParentStyleName = "RowHeaderDefault"
        Me.SprdNoriTable_Sheet1.Columns.Get(4).Width = 49.0!
        Me.SprdNoriTable_Sheet1.GrayAreaBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.SprdNoriTable_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdNoriTable_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdNoriTable_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdNoriTable_Sheet1.RowHeader.Visible = False
        Me.SprdNoriTable_Sheet1.Rows.Get(0).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(1).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(2).Height = 30.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(3).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(4).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(5).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(6).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(7).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(8).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(9).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(10).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(11).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(12).Height = 22.0!
        Me.SprdNoriTable_Sheet1.Rows.Get(13).Height = 22.0!
        Me.SprdNoriTable_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdNoriTable_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdNoriTable_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelComment
        '
        Me.PanelComment.BackColor = System.Drawing.SystemColors.Control
        Me.PanelComment.Controls.Add(Me.Label38)
        Me.PanelComment.Controls.Add(Me.Label37)
        Me.PanelComment.Controls.Add(Me.PictureBox1)
        Me.PanelComment.Controls.Add(Me.Label36)
        Me.PanelComment.Controls.Add(Me.Label35)
        Me.PanelComment.Controls.Add(Me.Label34)
        Me.PanelComment.Controls.Add(Me.Label33)
        Me.PanelComment.Controls.Add(Me.Label8)
        Me.PanelComment.Controls.Add(Me.Label9)
        Me.PanelComment.Location = New System.Drawing.Point(17, 432)
        Me.PanelComment.Name = "PanelComment"
        Me.PanelComment.Size = New System.Drawing.Size(582, 230)
        Me.PanelComment.TabIndex = 108
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(3, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(69, 18)
        Me.Label38.TabIndex = 109
        Me.Label38.Text = "注意事項"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(237, 146)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(269, 16)
        Me.Label37.TabIndex = 106
        Me.Label37.Text = "から上部の全切土高とする。"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = My.Resources.Resources.標準のり面勾配
        Me.PictureBox1.Location = New System.Drawing.Point(33, 98)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(182, 122)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 105
        Me.PictureBox1.TabStop = False
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(14, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(513, 19)
        Me.Label36.TabIndex = 104
        Me.Label36.Text = "① 上表以外の土質は別途考慮する。"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(14, 38)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(523, 19)
        Me.Label35.TabIndex = 103
        Me.Label35.Text = "② シルトは粘性土に入れる。"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(226, 130)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(272, 16)
        Me.Label34.TabIndex = 102
        Me.Label34.Text = "・ 勾配に対する切土高は該当切土のり面"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(226, 112)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(301, 18)
        Me.Label33.TabIndex = 101
        Me.Label33.Text = "・ 勾配は小段を含めない。"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(14, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(547, 19)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "④ 土質構成等により単一勾配としないときの切土高および勾配の考え方は下図のようにする。"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(14, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(547, 19)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "③ 「切土に対する標準のり面勾配」の標準勾配は地盤条件、切土条件等により適用できない場合がある。"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Location = New System.Drawing.Point(451, 104)
        Me.GroupBox1.LookAndFeel.SkinName = "Caramel"
        Me.GroupBox1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 315)
        Me.GroupBox1.TabIndex = 109
        Me.GroupBox1.Text = "詳細検討項目"
        Me.GroupBox1.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(37, 292)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(99, 12)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "著しく阻害する場合"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(15, 256)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(268, 12)
        Me.Label40.TabIndex = 27
        Me.Label40.Text = "12.　万一崩壊すると隣接物に重大な損害を与える場合"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(16, 236)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(168, 12)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "11.　用地等からの制約がある場合"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(16, 216)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(132, 12)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = "10.　長大のり面となる場合"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(16, 196)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(202, 12)
        Me.Label43.TabIndex = 24
        Me.Label43.Text = " 9.　地震の被害を受けやすい地盤の場合"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(16, 176)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(137, 12)
        Me.Label44.TabIndex = 23
        Me.Label44.Text = " 8.　積雪・寒冷地域の場合"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(16, 156)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(117, 12)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = " 7.　地下水が多い場合"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(16, 136)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(156, 12)
        Me.Label46.TabIndex = 21
        Me.Label46.Text = " 6.　割れ目が流れ盤となる場合"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(16, 116)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(138, 12)
        Me.Label47.TabIndex = 20
        Me.Label47.Text = " 5.　割れ目の多い岩の場合"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(15, 276)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(266, 12)
        Me.Label48.TabIndex = 19
        Me.Label48.Text = "13.　万一崩壊すると復旧に長期間を要し、道路機能を"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(16, 96)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(261, 12)
        Me.Label49.TabIndex = 18
        Me.Label49.Text = " 4.　泥岩、凝灰岩、蛇紋岩等の風化が早い岩の場合"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(16, 76)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(215, 12)
        Me.Label50.TabIndex = 17
        Me.Label50.Text = " 3.　砂質土等、特に浸食に弱い土質の場合"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(16, 56)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(195, 12)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = " 2.　崖錐、崩積土、強風化斜面の場合"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(16, 36)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(111, 12)
        Me.Label52.TabIndex = 15
        Me.Label52.Text = " 1.　地すべり地の場合"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Location = New System.Drawing.Point(749, 56)
        Me.GroupBox2.LookAndFeel.SkinName = "Caramel"
        Me.GroupBox2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(296, 216)
        Me.GroupBox2.TabIndex = 110
        Me.GroupBox2.Text = "詳細検討項目"
        Me.GroupBox2.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(35, 104)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(165, 12)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "する耐久性が弱い岩からなる斜面"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(36, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(132, 12)
        Me.Label31.TabIndex = 25
        Me.Label31.Text = "どの崩壊を生じやすい斜面"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(19, 185)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(135, 12)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "7.　積雪地、寒冷地の斜面"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(19, 165)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(113, 12)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "6.　地下水が多い斜面"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(19, 145)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 12)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "5.　流れ盤の斜面"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(19, 125)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(194, 12)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "4.　破砕帯、亀裂の多い岩からなる斜面"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(19, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(255, 12)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "3.　膨張性岩、第三紀泥岩、蛇紋岩および風化に対"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(19, 68)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(242, 12)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "2.　しらす、まさなどの侵食に弱い土砂からなる斜面"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(19, 34)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(251, 12)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "1.　崩積土、強風化帯、旧地すべり地、崩壊跡地な"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Location = New System.Drawing.Point(750, 278)
        Me.GroupBox3.LookAndFeel.SkinName = "Caramel"
        Me.GroupBox3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 264)
        Me.GroupBox3.TabIndex = 111
        Me.GroupBox3.Text = "詳細検討項目"
        Me.GroupBox3.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(33, 219)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 12)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "崩壊跡地等)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(33, 187)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 12)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "と一致している片岩類、粘板岩等)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 12)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "安山岩、チャート等)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 12)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "紋岩、片岩類等)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 12)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "化花崗岩等)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(245, 12)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "火山灰土、火山砕屑物(第四紀）、崩積土や強風"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(17, 237)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(81, 12)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "7.　積雪寒冷地"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(17, 205)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(267, 12)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "6.　構造的弱線を持つ地質(断層破砕帯、地すべり地、"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(17, 172)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(257, 12)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "5.　亀裂が流れ盤となる岩(層理、節理が斜面の方向"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(17, 138)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(257, 12)
        Me.Label27.TabIndex = 26
        Me.Label27.Text = "4.　亀裂が多い岩(片岩類、頁岩、蛇紋岩、花崗岩、"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(17, 106)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(257, 12)
        Me.Label28.TabIndex = 25
        Me.Label28.Text = "3.　風化が早い岩(泥岩、凝灰岩、頁岩、粘板岩、蛇"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(17, 54)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(255, 12)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "2.　固結度の低い土砂や強風化岩(崖錐性堆積物、"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(17, 35)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(204, 12)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "1.　浸食に弱い土質(しらす、山砂、まさ土)"
        '
        'BtnWeb
        '
        Me.BtnWeb.Location = New System.Drawing.Point(605, 640)
        Me.BtnWeb.Name = "BtnWeb"
        Me.BtnWeb.Size = New System.Drawing.Size(132, 22)
        Me.BtnWeb.TabIndex = 112
        Me.BtnWeb.Text = "技術情報（Web）"
        Me.BtnWeb.UseVisualStyleBackColor = True
        Me.BtnWeb.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.Location = New System.Drawing.Point(390, 425)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(49, 22)
        Me.SimpleButton1.TabIndex = 114
        Me.SimpleButton1.Text = "解説"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.SimpleButton2.Appearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseBorderColor = True
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton2.Location = New System.Drawing.Point(613, 69)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(49, 22)
        Me.SimpleButton2.TabIndex = 115
        Me.SimpleButton2.Text = "解説"
        '
        'UcTitlebar1
        '
        Me.UcTitlebar1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UcTitlebar1.Location = New System.Drawing.Point(-1, 0)
        Me.UcTitlebar1.Name = "UcTitlebar1"
        Me.UcTitlebar1.Size = New System.Drawing.Size(763, 38)
        Me.UcTitlebar1.TabIndex = 116
        '
        'frmNorimenKoubaiTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1056, 637)
        Me.ControlBox = False
        Me.Controls.Add(Me.UcTitlebar1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.BtnWeb)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PanelComment)
        Me.Controls.Add(Me.LblWarning)
        Me.Controls.Add(Me.SprdNoriTable)
        Me.Controls.Add(Me.checkSyousai)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.CheckNorimenkoubai)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmNorimenKoubaiTable"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.CheckNorimenkoubai.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkSyousai.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdNoriTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdNoriTable_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelComment.ResumeLayout(False)
        Me.PanelComment.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckNorimenkoubai As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents checkSyousai As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LblWarning As System.Windows.Forms.Label
    Friend WithEvents SprdNoriTable As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdNoriTable_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PanelComment As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents BtnWeb As System.Windows.Forms.Button
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents UcTitlebar1 As UCTitlebar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
