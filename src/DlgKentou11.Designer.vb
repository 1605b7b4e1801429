<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou11
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim enhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim enhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.UcKoubai = New CutPlan.UCKoubaiBox
        Me.CmbKubun = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.SprdShirasu = New FarPoint.Win.Spread.FpSpread
        Me.SprdShirasu_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdShirasu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdShirasu_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(280, 262)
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
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(12, 220)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(248, 28)
        Me.UcKoubai.TabIndex = 3
        Me.UcKoubai.TabStop = False
        '
        'CmbKubun
        '
        Me.CmbKubun.Location = New System.Drawing.Point(91, 179)
        Me.CmbKubun.Name = "CmbKubun"
        Me.CmbKubun.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun.Properties.Items.AddRange(New Object() {"硬質しらす", "中硬質しらす（硬度27mm以上）", "中硬質しらす（硬度27mm以下）", "軟質しらす"})
        Me.CmbKubun.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun.Size = New System.Drawing.Size(214, 18)
        Me.CmbKubun.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(16, 182)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(58, 12)
        Me.LabelControl2.TabIndex = 132
        Me.LabelControl2.Text = "土質の区分"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(168, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(103, 12)
        Me.LabelControl1.TabIndex = 135
        Me.LabelControl1.Text = "しらすの切土のり勾配"
        '
        'SprdShirasu
        '
        Me.SprdShirasu.AccessibleDescription = "SprdShirasu, Sheet1, Row 0, Column 0, 土質の区分"
        Me.SprdShirasu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdShirasu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.SprdShirasu.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdShirasu.HorizontalScrollBar.Name = ""
        enhancedScrollBarRenderer1.ArrowColor = System.Drawing.Color.SaddleBrown
        enhancedScrollBarRenderer1.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        enhancedScrollBarRenderer1.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        enhancedScrollBarRenderer1.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        enhancedScrollBarRenderer1.ButtonBorderColor = System.Drawing.Color.Tan
        enhancedScrollBarRenderer1.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        enhancedScrollBarRenderer1.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        enhancedScrollBarRenderer1.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        enhancedScrollBarRenderer1.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        enhancedScrollBarRenderer1.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        enhancedScrollBarRenderer1.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdShirasu.HorizontalScrollBar.Renderer = enhancedScrollBarRenderer1
        Me.SprdShirasu.HorizontalScrollBar.TabIndex = 8
        Me.SprdShirasu.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.SprdShirasu.Location = New System.Drawing.Point(12, 32)
        Me.SprdShirasu.Name = "SprdShirasu"
        Me.SprdShirasu.RetainSelectionBlock = False
        Me.SprdShirasu.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdShirasu_Sheet1})
        Me.SprdShirasu.Size = New System.Drawing.Size(411, 122)
        Me.SprdShirasu.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdShirasu.TabIndex = 146
        Me.SprdShirasu.TabStop = False
        Me.SprdShirasu.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdShirasu.VerticalScrollBar.Name = ""
        enhancedScrollBarRenderer2.ArrowColor = System.Drawing.Color.SaddleBrown
        enhancedScrollBarRenderer2.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        enhancedScrollBarRenderer2.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        enhancedScrollBarRenderer2.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        enhancedScrollBarRenderer2.ButtonBorderColor = System.Drawing.Color.Tan
        enhancedScrollBarRenderer2.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        enhancedScrollBarRenderer2.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        enhancedScrollBarRenderer2.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        enhancedScrollBarRenderer2.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        enhancedScrollBarRenderer2.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        enhancedScrollBarRenderer2.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdShirasu.VerticalScrollBar.Renderer = enhancedScrollBarRenderer2
        Me.SprdShirasu.VerticalScrollBar.TabIndex = 9
        Me.SprdShirasu.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'SprdShirasu_Sheet1
        '
        Me.SprdShirasu_Sheet1.Reset()
        Me.SprdShirasu_Sheet1.SheetName = "Sheet1"
        Me.SprdShirasu_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdShirasu_Sheet1.ColumnCount = 3
        Me.SprdShirasu_Sheet1.RowCount = 5
        Me.SprdShirasu_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdShirasu_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(0, 0).Value = "土質の区分"
        Me.SprdShirasu_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdShirasu_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(0, 1).Value = "のり勾配（割）"
        Me.SprdShirasu_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdShirasu_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(0, 2).Value = "適用"
        Me.SprdShirasu_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(1, 0).Value = "硬質しらす"
        Me.SprdShirasu_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(1, 1).Value = "1 ： 0.3 より緩"
        Me.SprdShirasu_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(1, 2).Value = "植生困難"
        Me.SprdShirasu_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(2, 0).Value = "中硬質しらす"
        Me.SprdShirasu_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(2, 1).Value = "1 ： 0.5　〃"
        Me.SprdShirasu_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(2, 2).Value = "土壌硬度おおよそ27mm以上で植生困難"
        Me.SprdShirasu_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(3, 0).Value = "中硬質しらす"
        Me.SprdShirasu_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(3, 1).Value = "1 ： 0.6　〃"
        Me.SprdShirasu_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(3, 2).Value = "　　　〃 　　　27mm以下で植生可能"
        Me.SprdShirasu_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(4, 0).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(4, 0).Value = "軟質しらす"
        Me.SprdShirasu_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(4, 1).Value = "1 ： 0.8　〃"
        Me.SprdShirasu_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdShirasu_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdShirasu_Sheet1.Cells.Get(4, 2).Value = "　　　〃 　　　25mm以下で植生可能"
        Me.SprdShirasu_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdShirasu_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdShirasu_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdShirasu_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdShirasu_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdShirasu_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdShirasu_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdShirasu_Sheet1.ColumnHeader.Visible = False
        Me.SprdShirasu_Sheet1.Columns.Get(0).Width = 93.0!
        Me.SprdShirasu_Sheet1.Columns.Get(1).Width = 104.0!
        Me.SprdShirasu_Sheet1.Columns.Get(2).Width = 212.0!
        Me.SprdShirasu_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdShirasu_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdShirasu_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdShirasu_Sheet1.RowHeader.Visible = False
        Me.SprdShirasu_Sheet1.Rows.Get(0).Height = 28.0!
        Me.SprdShirasu_Sheet1.Rows.Get(1).Height = 23.0!
        Me.SprdShirasu_Sheet1.Rows.Get(2).Height = 23.0!
        Me.SprdShirasu_Sheet1.Rows.Get(3).Height = 23.0!
        Me.SprdShirasu_Sheet1.Rows.Get(4).Height = 23.0!
        Me.SprdShirasu_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdShirasu_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdShirasu_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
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
        Me.SBtnKaisetu.Location = New System.Drawing.Point(374, 163)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 221
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'DlgKentou11
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(438, 300)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.SprdShirasu)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.CmbKubun)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou11"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DlgKentou11"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdShirasu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdShirasu_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents CmbKubun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SprdShirasu As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdShirasu_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
End Class
