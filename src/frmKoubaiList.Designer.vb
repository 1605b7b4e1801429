<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKoubaiList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKoubaiList))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.BtnWord = New System.Windows.Forms.Button()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BtnDown = New System.Windows.Forms.Button()
        Me.BtnUP = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EditKoubai = New DevExpress.XtraEditors.SpinEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UcTitlebar1 = New CutPlan.UCTitlebar()
        Me.SprdList = New FarPoint.Win.Spread.FpSpread()
        Me.SprdList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.BtnDefault = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        CType(Me.EditKoubai.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnWord
        '
        Me.BtnWord.Image = CType(resources.GetObject("BtnWord.Image"), System.Drawing.Image)
        Me.BtnWord.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnWord.Location = New System.Drawing.Point(623, 38)
        Me.BtnWord.Name = "BtnWord"
        Me.BtnWord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnWord.Size = New System.Drawing.Size(126, 42)
        Me.BtnWord.TabIndex = 32
        Me.BtnWord.Text = "Word出力"
        Me.BtnWord.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnWord.UseVisualStyleBackColor = True
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'BtnDown
        '
        Me.BtnDown.Image = CType(resources.GetObject("BtnDown.Image"), System.Drawing.Image)
        Me.BtnDown.Location = New System.Drawing.Point(171, 621)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.Size = New System.Drawing.Size(37, 31)
        Me.BtnDown.TabIndex = 38
        Me.BtnDown.UseVisualStyleBackColor = True
        '
        'BtnUP
        '
        Me.BtnUP.Image = CType(resources.GetObject("BtnUP.Image"), System.Drawing.Image)
        Me.BtnUP.Location = New System.Drawing.Point(128, 621)
        Me.BtnUP.Name = "BtnUP"
        Me.BtnUP.Size = New System.Drawing.Size(37, 31)
        Me.BtnUP.TabIndex = 37
        Me.BtnUP.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EditKoubai)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 56)
        Me.GroupBox1.TabIndex = 111
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "決定勾配"
        '
        'EditKoubai
        '
        Me.EditKoubai.EditValue = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.EditKoubai.EnterMoveNextControl = True
        Me.EditKoubai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.EditKoubai.Location = New System.Drawing.Point(144, 24)
        Me.EditKoubai.Name = "EditKoubai"
        Me.EditKoubai.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.EditKoubai.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.EditKoubai.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.EditKoubai.Properties.Appearance.Options.UseFont = True
        Me.EditKoubai.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(1, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, False, False, CType(2, DevExpress.XtraEditors.ImageLocation), Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.EditKoubai.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.EditKoubai.Properties.ExportMode = CType(2, DevExpress.XtraEditors.Repository.ExportMode)
        Me.EditKoubai.Properties.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EditKoubai.Properties.Mask.EditMask = "f1"
        Me.EditKoubai.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.EditKoubai.Properties.MaxLength = 3
        Me.EditKoubai.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.EditKoubai.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.EditKoubai.Properties.ValidateOnEnterKey = True
        Me.EditKoubai.Size = New System.Drawing.Size(61, 18)
        Me.EditKoubai.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(23, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 12)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "切土のり面勾配　　1 ："
        '
        'UcTitlebar1
        '
        Me.UcTitlebar1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UcTitlebar1.Location = New System.Drawing.Point(0, 1)
        Me.UcTitlebar1.Name = "UcTitlebar1"
        Me.UcTitlebar1.Size = New System.Drawing.Size(777, 36)
        Me.UcTitlebar1.TabIndex = 92
        '
        'SprdList
        '
        Me.SprdList.AccessibleDescription = "SprdList, Sheet1, Row 0, Column 0, 崩積土による検討"
        Me.SprdList.BackColor = System.Drawing.SystemColors.Control
        Me.SprdList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdList.CellNoteIndicatorVisible = False
        Me.SprdList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdList.HorizontalScrollBar.Name = ""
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
        Me.SprdList.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.SprdList.HorizontalScrollBar.TabIndex = 0
        Me.SprdList.HorizontalScrollBarPolicy = CType(2, FarPoint.Win.Spread.ScrollBarPolicy)
        Me.SprdList.Location = New System.Drawing.Point(18, 113)
        Me.SprdList.Name = "SprdList"
        Me.SprdList.RetainSelectionBlock = False
        Me.SprdList.ScrollBarMaxAlign = False
        Me.SprdList.ScrollBarShowMax = False
        Me.SprdList.SelectionBlockOptions = FarPoint.Win.Spread.SelectionBlockOptions.None
        Me.SprdList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdList_Sheet1})
        Me.SprdList.Size = New System.Drawing.Size(730, 506)
        Me.SprdList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdList.TabIndex = 1
        Me.SprdList.TitleInfo.Value = ""
        Me.SprdList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdList.VerticalScrollBar.Name = ""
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
        Me.SprdList.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.SprdList.VerticalScrollBar.TabIndex = 31
        Me.SprdList.VerticalScrollBarPolicy = CType(0, FarPoint.Win.Spread.ScrollBarPolicy)
        '
        'SprdList_Sheet1
        '
        Me.SprdList_Sheet1.Reset()
        Me.SprdList_Sheet1.SheetName = "Sheet1"
        Me.SprdList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdList_Sheet1.ColumnCount = 3
        Me.SprdList_Sheet1.RowCount = 3
        Me.SprdList_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.White
        Me.SprdList_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdList_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdList_Sheet1.Cells.Get(0, 0).Value = "崩積土による検討"
        Me.SprdList_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.White
        Me.SprdList_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdList_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdList_Sheet1.Cells.Get(0, 1).Value = "1　：　1.5"
        Me.SprdList_Sheet1.Cells.Get(0, 1).VerticalAlignment = CType(5, FarPoint.Win.Spread.CellVerticalAlignment)
        Me.SprdList_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.White
        TextCellType1.Multiline = True
        TextCellType1.WordWrap = True
        Me.SprdList_Sheet1.Cells.Get(0, 2).CellType = TextCellType1
        Me.SprdList_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdList_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdList_Sheet1.Cells.Get(0, 2).Value = "道路土工　切土工・斜面安定工指針"
        Me.SprdList_Sheet1.Cells.Get(0, 2).VerticalAlignment = CType(5, FarPoint.Win.Spread.CellVerticalAlignment)
        Me.SprdList_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.White
        Me.SprdList_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdList_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdList_Sheet1.Cells.Get(1, 0).Value = "溶結凝灰岩による検討"
        Me.SprdList_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.White
        Me.SprdList_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdList_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdList_Sheet1.Cells.Get(1, 1).Value = "1　：　1.2"
        Me.SprdList_Sheet1.Cells.Get(1, 1).VerticalAlignment = CType(5, FarPoint.Win.Spread.CellVerticalAlignment)
        Me.SprdList_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.White
        TextCellType2.Multiline = True
        TextCellType2.WordWrap = True
        Me.SprdList_Sheet1.Cells.Get(1, 2).CellType = TextCellType2
        Me.SprdList_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdList_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdList_Sheet1.Cells.Get(1, 2).Value = "道路土工　切土工・斜面安定工指針"
        Me.SprdList_Sheet1.Cells.Get(1, 2).VerticalAlignment = CType(5, FarPoint.Win.Spread.CellVerticalAlignment)
        Me.SprdList_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.White
        Me.SprdList_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdList_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdList_Sheet1.Cells.Get(2, 0).Value = "しらすの検討検討（鹿児島県しらす対策研究会）"
        Me.SprdList_Sheet1.Cells.Get(2, 1).BackColor = System.Drawing.Color.White
        Me.SprdList_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdList_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdList_Sheet1.Cells.Get(2, 1).Value = "1　：　1.2"
        Me.SprdList_Sheet1.Cells.Get(2, 1).VerticalAlignment = CType(5, FarPoint.Win.Spread.CellVerticalAlignment)
        Me.SprdList_Sheet1.Cells.Get(2, 2).BackColor = System.Drawing.Color.White
        TextCellType3.Multiline = True
        TextCellType3.WordWrap = True
        Me.SprdList_Sheet1.Cells.Get(2, 2).CellType = TextCellType3
        Me.SprdList_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdList_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdList_Sheet1.Cells.Get(2, 2).Value = "新・斜面崩壊防止工事の設計と実例"
        Me.SprdList_Sheet1.Cells.Get(2, 2).VerticalAlignment = CType(5, FarPoint.Win.Spread.CellVerticalAlignment)
        Me.SprdList_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdList_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "検討項目"
        Me.SprdList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "判定結果"
        Me.SprdList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "基準書名"
        Me.SprdList_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdList_Sheet1.ColumnHeader.Rows.Get(0).Height = 28.0!
        Me.SprdList_Sheet1.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SprdList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdList_Sheet1.Columns.Get(0).Label = "検討項目"
        Me.SprdList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdList_Sheet1.Columns.Get(0).Width = 330.0!
        Me.SprdList_Sheet1.Columns.Get(1).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SprdList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdList_Sheet1.Columns.Get(1).Label = "判定結果"
        Me.SprdList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdList_Sheet1.Columns.Get(1).Width = 110.0!
        Me.SprdList_Sheet1.Columns.Get(2).Label = "基準書名"
        Me.SprdList_Sheet1.Columns.Get(2).Width = 213.0!
        Me.SprdList_Sheet1.GrayAreaBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.SprdList_Sheet1.OperationMode = CType(3, FarPoint.Win.Spread.OperationMode)
        Me.SprdList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdList_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdList_Sheet1.Rows.Get(0).Height = 26.0!
        Me.SprdList_Sheet1.Rows.Get(1).Height = 25.0!
        Me.SprdList_Sheet1.Rows.Get(1).Locked = False
        Me.SprdList_Sheet1.Rows.Get(2).Height = 25.0!
        Me.SprdList_Sheet1.SelectionPolicy = CType(0, FarPoint.Win.Spread.Model.SelectionPolicy)
        Me.SprdList_Sheet1.SelectionUnit = CType(1, FarPoint.Win.Spread.Model.SelectionUnit)
        Me.SprdList_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdList_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'BtnDefault
        '
        Me.BtnDefault.Location = New System.Drawing.Point(18, 621)
        Me.BtnDefault.Name = "BtnDefault"
        Me.BtnDefault.Size = New System.Drawing.Size(93, 31)
        Me.BtnDefault.TabIndex = 132
        Me.BtnDefault.Text = "並びを元に戻す"
        Me.BtnDefault.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(491, 621)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(257, 12)
        Me.Label2.TabIndex = 133
        Me.Label2.Text = "※判定結果の一番緩い勾配は、黄色表示されます。"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(693, 85)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel1.TabIndex = 134
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "出力設定"
        '
        'frmKoubaiList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 654)
        Me.ControlBox = False
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnDefault)
        Me.Controls.Add(Me.SprdList)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UcTitlebar1)
        Me.Controls.Add(Me.BtnWord)
        Me.Controls.Add(Me.BtnDown)
        Me.Controls.Add(Me.BtnUP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKoubaiList"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.EditKoubai.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnWord As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BtnDown As System.Windows.Forms.Button
    Friend WithEvents BtnUP As System.Windows.Forms.Button
    Friend WithEvents UcTitlebar1 As UCTitlebar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SprdList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents EditKoubai As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents BtnDefault As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
