<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBook))
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType2 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType3 = New FarPoint.Win.Spread.CellType.TextCellType
        TextCellType4 = New FarPoint.Win.Spread.CellType.TextCellType
        Me.Lbl1_2 = New System.Windows.Forms.Label
        Me.Lbl1_3 = New System.Windows.Forms.Label
        Me.Lbl2_3 = New System.Windows.Forms.Label
        Me.Lbl2_2 = New System.Windows.Forms.Label
        Me.Lbl3_3 = New System.Windows.Forms.Label
        Me.Lbl3_2 = New System.Windows.Forms.Label
        Me.ChkSelectBook1 = New DevExpress.XtraEditors.CheckButton
        Me.ChkSelectBook2 = New DevExpress.XtraEditors.CheckButton
        Me.ChkSelectBook3 = New DevExpress.XtraEditors.CheckButton
        Me.Lbl2_1 = New System.Windows.Forms.Label
        Me.Lbl3_1 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Label10 = New System.Windows.Forms.Label
        Me.UcTitlebar1 = New CutPlan.UCTitlebar
        Me.Lbl1_1 = New System.Windows.Forms.Label
        Me.PicBook2 = New System.Windows.Forms.PictureBox
        Me.PicBook1 = New System.Windows.Forms.PictureBox
        Me.PicBook3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TextGyoumumei = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TextBikou = New DevExpress.XtraEditors.TextEdit
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PicBook2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBook1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBook3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextGyoumumei.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBikou.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl1_2
        '
        Me.Lbl1_2.AutoSize = True
        Me.Lbl1_2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl1_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl1_2.Location = New System.Drawing.Point(49, 427)
        Me.Lbl1_2.Name = "Lbl1_2"
        Me.Lbl1_2.Size = New System.Drawing.Size(77, 12)
        Me.Lbl1_2.TabIndex = 8
        Me.Lbl1_2.Text = "日本道路協会"
        '
        'Lbl1_3
        '
        Me.Lbl1_3.AutoSize = True
        Me.Lbl1_3.BackColor = System.Drawing.Color.Transparent
        Me.Lbl1_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl1_3.Location = New System.Drawing.Point(49, 445)
        Me.Lbl1_3.Name = "Lbl1_3"
        Me.Lbl1_3.Size = New System.Drawing.Size(107, 12)
        Me.Lbl1_3.TabIndex = 9
        Me.Lbl1_3.Text = "平成21年6月（2009）"
        '
        'Lbl2_3
        '
        Me.Lbl2_3.AutoSize = True
        Me.Lbl2_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl2_3.Location = New System.Drawing.Point(309, 445)
        Me.Lbl2_3.Name = "Lbl2_3"
        Me.Lbl2_3.Size = New System.Drawing.Size(107, 12)
        Me.Lbl2_3.TabIndex = 11
        Me.Lbl2_3.Text = "平成19年9月（2007）"
        '
        'Lbl2_2
        '
        Me.Lbl2_2.AutoSize = True
        Me.Lbl2_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl2_2.Location = New System.Drawing.Point(309, 427)
        Me.Lbl2_2.Name = "Lbl2_2"
        Me.Lbl2_2.Size = New System.Drawing.Size(137, 12)
        Me.Lbl2_2.TabIndex = 10
        Me.Lbl2_2.Text = "国土交通省河川局砂防部"
        '
        'Lbl3_3
        '
        Me.Lbl3_3.AutoSize = True
        Me.Lbl3_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl3_3.Location = New System.Drawing.Point(551, 445)
        Me.Lbl3_3.Name = "Lbl3_3"
        Me.Lbl3_3.Size = New System.Drawing.Size(107, 12)
        Me.Lbl3_3.TabIndex = 13
        Me.Lbl3_3.Text = "平成22年7月（2010）"
        '
        'Lbl3_2
        '
        Me.Lbl3_2.AutoSize = True
        Me.Lbl3_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl3_2.Location = New System.Drawing.Point(551, 427)
        Me.Lbl3_2.Name = "Lbl3_2"
        Me.Lbl3_2.Size = New System.Drawing.Size(173, 12)
        Me.Lbl3_2.TabIndex = 12
        Me.Lbl3_2.Text = "東・中・西日本高速道路株式会社"
        '
        'ChkSelectBook1
        '
        Me.ChkSelectBook1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChkSelectBook1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ChkSelectBook1.Appearance.Options.UseBackColor = True
        Me.ChkSelectBook1.Appearance.Options.UseFont = True
        Me.ChkSelectBook1.Location = New System.Drawing.Point(71, 474)
        Me.ChkSelectBook1.Name = "ChkSelectBook1"
        Me.ChkSelectBook1.Size = New System.Drawing.Size(117, 23)
        Me.ChkSelectBook1.TabIndex = 37
        Me.ChkSelectBook1.Tag = ""
        Me.ChkSelectBook1.Text = "未選択"
        '
        'ChkSelectBook2
        '
        Me.ChkSelectBook2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ChkSelectBook2.Appearance.Options.UseFont = True
        Me.ChkSelectBook2.Location = New System.Drawing.Point(329, 474)
        Me.ChkSelectBook2.Name = "ChkSelectBook2"
        Me.ChkSelectBook2.Size = New System.Drawing.Size(117, 23)
        Me.ChkSelectBook2.TabIndex = 38
        Me.ChkSelectBook2.Tag = ""
        Me.ChkSelectBook2.Text = "未選択"
        '
        'ChkSelectBook3
        '
        Me.ChkSelectBook3.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ChkSelectBook3.Appearance.Options.UseFont = True
        Me.ChkSelectBook3.Location = New System.Drawing.Point(572, 474)
        Me.ChkSelectBook3.Name = "ChkSelectBook3"
        Me.ChkSelectBook3.Size = New System.Drawing.Size(117, 23)
        Me.ChkSelectBook3.TabIndex = 39
        Me.ChkSelectBook3.Tag = ""
        Me.ChkSelectBook3.Text = "未選択"
        '
        'Lbl2_1
        '
        Me.Lbl2_1.AutoSize = True
        Me.Lbl2_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2_1.Location = New System.Drawing.Point(272, 399)
        Me.Lbl2_1.Name = "Lbl2_1"
        Me.Lbl2_1.Size = New System.Drawing.Size(218, 13)
        Me.Lbl2_1.TabIndex = 12
        Me.Lbl2_1.Text = "新・斜面崩壊防止工事の設計と実例"
        '
        'Lbl3_1
        '
        Me.Lbl3_1.AutoSize = True
        Me.Lbl3_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl3_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3_1.Location = New System.Drawing.Point(555, 399)
        Me.Lbl3_1.Name = "Lbl3_1"
        Me.Lbl3_1.Size = New System.Drawing.Size(152, 13)
        Me.Lbl3_1.TabIndex = 14
        Me.Lbl3_1.Text = "設計要領第一集 土工編"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1, Me.RectangleShape3, Me.RectangleShape5})
        Me.ShapeContainer1.Size = New System.Drawing.Size(774, 679)
        Me.ShapeContainer1.TabIndex = 44
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape2.Location = New System.Drawing.Point(264, 149)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(228, 364)
        Me.RectangleShape2.Tag = "2"
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape1.Location = New System.Drawing.Point(12, 149)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(228, 364)
        Me.RectangleShape1.Tag = "1"
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.CornerRadius = 5
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape3.Location = New System.Drawing.Point(515, 149)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(228, 364)
        Me.RectangleShape3.Tag = "3"
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Enabled = False
        Me.RectangleShape5.Location = New System.Drawing.Point(122, 530)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(623, 122)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(138, 557)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(132, 81)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "　設計を行うに当たり、どのような事業によるものか、何を保全対象とするか等によって主と" & _
            "する基準書を選択してください。"
        '
        'UcTitlebar1
        '
        Me.UcTitlebar1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UcTitlebar1.Location = New System.Drawing.Point(1, 0)
        Me.UcTitlebar1.Name = "UcTitlebar1"
        Me.UcTitlebar1.Size = New System.Drawing.Size(771, 30)
        Me.UcTitlebar1.TabIndex = 36
        '
        'Lbl1_1
        '
        Me.Lbl1_1.AutoSize = True
        Me.Lbl1_1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl1_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1_1.Location = New System.Drawing.Point(20, 399)
        Me.Lbl1_1.Name = "Lbl1_1"
        Me.Lbl1_1.Size = New System.Drawing.Size(216, 13)
        Me.Lbl1_1.TabIndex = 36
        Me.Lbl1_1.Text = "道路土工 切土工・斜面安定工指針"
        '
        'PicBook2
        '
        Me.PicBook2.BackColor = System.Drawing.Color.White
        Me.PicBook2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBook2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBook2.Image = My.Resources.新斜面
        Me.PicBook2.Location = New System.Drawing.Point(304, 163)
        Me.PicBook2.Name = "PicBook2"
        Me.PicBook2.Size = New System.Drawing.Size(160, 223)
        Me.PicBook2.TabIndex = 1
        Me.PicBook2.TabStop = False
        Me.PicBook2.Tag = "2"
        '
        'PicBook1
        '
        Me.PicBook1.BackColor = System.Drawing.Color.White
        Me.PicBook1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBook1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBook1.Image = My.Resources.切土工
        Me.PicBook1.Location = New System.Drawing.Point(51, 163)
        Me.PicBook1.Name = "PicBook1"
        Me.PicBook1.Size = New System.Drawing.Size(160, 223)
        Me.PicBook1.TabIndex = 0
        Me.PicBook1.TabStop = False
        Me.PicBook1.Tag = "1"
        '
        'PicBook3
        '
        Me.PicBook3.BackColor = System.Drawing.Color.White
        Me.PicBook3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBook3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBook3.Image = My.Resources.第一集
        Me.PicBook3.Location = New System.Drawing.Point(553, 163)
        Me.PicBook3.Name = "PicBook3"
        Me.PicBook3.Size = New System.Drawing.Size(160, 223)
        Me.PicBook3.TabIndex = 2
        Me.PicBook3.TabStop = False
        Me.PicBook3.Tag = "3"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 566)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(102, 100)
        Me.PictureBox1.TabIndex = 43
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(388, 540)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(276, 13)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "基準書と対象とする標準的な事業と保全対象"
        '
        'FpSpread1
        '
        Me.FpSpread1.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.FpSpread1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.FpSpread1.Location = New System.Drawing.Point(282, 556)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.RetainSelectionBlock = False
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1})
        Me.FpSpread1.Size = New System.Drawing.Size(450, 86)
        Me.FpSpread1.TabIndex = 54
        Me.FpSpread1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'FpSpread1_Sheet1
        '
        Me.FpSpread1_Sheet1.Reset()
        Me.FpSpread1_Sheet1.SheetName = "Sheet1"
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpread1_Sheet1.ColumnCount = 4
        Me.FpSpread1_Sheet1.RowCount = 3
        Me.FpSpread1_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer))
        TextCellType1.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.FpSpread1_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(0, 0).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(0, 0).Value = ""
        Me.FpSpread1_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer))
        TextCellType5.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(0, 1).CellType = TextCellType5
        Me.FpSpread1_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(0, 1).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(0, 1).Value = "道路土工"
        Me.FpSpread1_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer))
        TextCellType6.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(0, 2).CellType = TextCellType6
        Me.FpSpread1_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(0, 2).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(0, 2).Value = "新・斜面"
        Me.FpSpread1_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer))
        TextCellType7.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(0, 3).CellType = TextCellType7
        Me.FpSpread1_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(0, 3).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(0, 3).Value = "設計要領"
        Me.FpSpread1_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer))
        TextCellType8.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(1, 0).CellType = TextCellType8
        Me.FpSpread1_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(1, 0).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(1, 0).Value = "事業"
        Me.FpSpread1_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType9.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(1, 1).CellType = TextCellType9
        Me.FpSpread1_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.FpSpread1_Sheet1.Cells.Get(1, 1).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(1, 1).Value = "道路整備事業"
        Me.FpSpread1_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType10.Multiline = True
        TextCellType10.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(1, 2).CellType = TextCellType10
        Me.FpSpread1_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.FpSpread1_Sheet1.Cells.Get(1, 2).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(1, 2).Value = "急傾斜地" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "崩壊対策事業"
        Me.FpSpread1_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType11.Multiline = True
        TextCellType11.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(1, 3).CellType = TextCellType11
        Me.FpSpread1_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.FpSpread1_Sheet1.Cells.Get(1, 3).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(1, 3).Value = "東・中・西日本高速道路株式会社が主体となる事業"
        Me.FpSpread1_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer))
        TextCellType12.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(2, 0).CellType = TextCellType12
        Me.FpSpread1_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Cells.Get(2, 0).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(2, 0).Value = "保全対象"
        Me.FpSpread1_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType2.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(2, 1).CellType = TextCellType2
        Me.FpSpread1_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.FpSpread1_Sheet1.Cells.Get(2, 1).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(2, 1).Value = "道路など"
        Me.FpSpread1_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType3.Multiline = True
        TextCellType3.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(2, 2).CellType = TextCellType3
        Me.FpSpread1_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.FpSpread1_Sheet1.Cells.Get(2, 2).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(2, 2).Value = "民家・官公署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "学校・病院など"
        Me.FpSpread1_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType4.Multiline = True
        TextCellType4.WordWrap = True
        Me.FpSpread1_Sheet1.Cells.Get(2, 3).CellType = TextCellType4
        Me.FpSpread1_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.FpSpread1_Sheet1.Cells.Get(2, 3).Locked = True
        Me.FpSpread1_Sheet1.Cells.Get(2, 3).Value = "道路など"
        Me.FpSpread1_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Visible = False
        Me.FpSpread1_Sheet1.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.FpSpread1_Sheet1.Columns.Get(0).Width = 58.0!
        Me.FpSpread1_Sheet1.Columns.Get(1).Width = 95.0!
        Me.FpSpread1_Sheet1.Columns.Get(2).Width = 111.0!
        Me.FpSpread1_Sheet1.Columns.Get(3).Width = 184.0!
        Me.FpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.FpSpread1_Sheet1.RowHeader.Visible = False
        Me.FpSpread1_Sheet1.Rows.Get(0).Height = 24.0!
        Me.FpSpread1_Sheet1.Rows.Get(1).Height = 30.0!
        Me.FpSpread1_Sheet1.Rows.Get(2).Height = 30.0!
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(25, 25)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(36, 12)
        Me.LabelControl2.TabIndex = 56
        Me.LabelControl2.Text = "業務名"
        '
        'TextGyoumumei
        '
        Me.TextGyoumumei.EditValue = ""
        Me.TextGyoumumei.EnterMoveNextControl = True
        Me.TextGyoumumei.Location = New System.Drawing.Point(89, 23)
        Me.TextGyoumumei.Name = "TextGyoumumei"
        Me.TextGyoumumei.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.TextGyoumumei.Properties.Appearance.Options.UseFont = True
        Me.TextGyoumumei.Properties.Appearance.Options.UseTextOptions = True
        Me.TextGyoumumei.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextGyoumumei.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextGyoumumei.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextGyoumumei.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextGyoumumei.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.TextGyoumumei.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextGyoumumei.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextGyoumumei.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.TextGyoumumei.Properties.LookAndFeel.SkinName = "Caramel"
        Me.TextGyoumumei.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextGyoumumei.Properties.MaxLength = 60
        Me.TextGyoumumei.Properties.NullText = " "
        Me.TextGyoumumei.Size = New System.Drawing.Size(616, 18)
        Me.TextGyoumumei.TabIndex = 55
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(25, 57)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(32, 12)
        Me.LabelControl1.TabIndex = 58
        Me.LabelControl1.Text = "備　考"
        '
        'TextBikou
        '
        Me.TextBikou.EditValue = ""
        Me.TextBikou.EnterMoveNextControl = True
        Me.TextBikou.Location = New System.Drawing.Point(89, 54)
        Me.TextBikou.Name = "TextBikou"
        Me.TextBikou.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.TextBikou.Properties.Appearance.Options.UseFont = True
        Me.TextBikou.Properties.Appearance.Options.UseTextOptions = True
        Me.TextBikou.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextBikou.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextBikou.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextBikou.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextBikou.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.TextBikou.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextBikou.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextBikou.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.TextBikou.Properties.LookAndFeel.SkinName = "Caramel"
        Me.TextBikou.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextBikou.Properties.MaxLength = 60
        Me.TextBikou.Properties.NullText = " "
        Me.TextBikou.Size = New System.Drawing.Size(616, 18)
        Me.TextBikou.TabIndex = 57
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.TextGyoumumei)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.TextBikou)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(732, 89)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "現場情報"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(73, 24)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(6, 14)
        Me.LabelControl4.TabIndex = 60
        Me.LabelControl4.Text = "："
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(73, 55)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(6, 14)
        Me.LabelControl3.TabIndex = 59
        Me.LabelControl3.Text = "："
        '
        'frmBook
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 679)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PicBook2)
        Me.Controls.Add(Me.Lbl2_1)
        Me.Controls.Add(Me.Lbl2_2)
        Me.Controls.Add(Me.Lbl2_3)
        Me.Controls.Add(Me.Lbl1_1)
        Me.Controls.Add(Me.Lbl1_3)
        Me.Controls.Add(Me.Lbl1_2)
        Me.Controls.Add(Me.PicBook1)
        Me.Controls.Add(Me.Lbl3_3)
        Me.Controls.Add(Me.Lbl3_2)
        Me.Controls.Add(Me.Lbl3_1)
        Me.Controls.Add(Me.PicBook3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ChkSelectBook3)
        Me.Controls.Add(Me.ChkSelectBook2)
        Me.Controls.Add(Me.ChkSelectBook1)
        Me.Controls.Add(Me.UcTitlebar1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBook"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PicBook2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBook1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBook3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextGyoumumei.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBikou.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicBook1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBook2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBook3 As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl1_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl1_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl2_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl2_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl3_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl3_2 As System.Windows.Forms.Label
    Friend WithEvents UcTitlebar1 As CutPlan.UCTitlebar
    Friend WithEvents ChkSelectBook1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ChkSelectBook2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ChkSelectBook3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl2_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl3_1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Lbl1_1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextGyoumumei As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBikou As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl

End Class
