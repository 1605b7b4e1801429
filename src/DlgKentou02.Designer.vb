<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou02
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.UcSankouShirasu = New UCSankouShirasu
        Me.UcKoubai = New UCKoubaiBox
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.CmbWakimizu = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.CmbBunrui = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.CmbWakimizu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBunrui.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(497, 625)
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
        'UcSankouShirasu
        '
        Me.UcSankouShirasu.Location = New System.Drawing.Point(10, 14)
        Me.UcSankouShirasu.Name = "UcSankouShirasu"
        Me.UcSankouShirasu.Size = New System.Drawing.Size(641, 515)
        Me.UcSankouShirasu.TabIndex = 133
        '
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(302, 575)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(248, 28)
        Me.UcKoubai.TabIndex = 134
        Me.UcKoubai.TabStop = False
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.CmbWakimizu)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.CmbBunrui)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 545)
        Me.GroupControl4.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(275, 95)
        Me.GroupControl4.TabIndex = 182
        Me.GroupControl4.Text = "選択"
        '
        'CmbWakimizu
        '
        Me.CmbWakimizu.Location = New System.Drawing.Point(62, 62)
        Me.CmbWakimizu.Name = "CmbWakimizu"
        Me.CmbWakimizu.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbWakimizu.Properties.Appearance.Options.UseFont = True
        Me.CmbWakimizu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbWakimizu.Properties.Items.AddRange(New Object() {"あり", "なし"})
        Me.CmbWakimizu.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbWakimizu.Size = New System.Drawing.Size(76, 18)
        Me.CmbWakimizu.TabIndex = 123
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(20, 65)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(24, 12)
        Me.LabelControl2.TabIndex = 122
        Me.LabelControl2.Text = "湧水"
        '
        'CmbBunrui
        '
        Me.CmbBunrui.Location = New System.Drawing.Point(62, 33)
        Me.CmbBunrui.Name = "CmbBunrui"
        Me.CmbBunrui.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbBunrui.Properties.Appearance.Options.UseFont = True
        Me.CmbBunrui.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbBunrui.Properties.Items.AddRange(New Object() {"極軟質しらす", "軟質しらす", "中硬質しらす（植生工が容易）", "中硬質しらす（植生工が困難）", "硬質しらす"})
        Me.CmbBunrui.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbBunrui.Size = New System.Drawing.Size(193, 18)
        Me.CmbBunrui.TabIndex = 121
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(20, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(24, 12)
        Me.LabelControl1.TabIndex = 120
        Me.LabelControl1.Text = "分類"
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
        Me.SBtnKaisetu.Location = New System.Drawing.Point(602, 537)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 213
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'DlgKentou02
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(659, 664)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.UcSankouShirasu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou02"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "しらすによる検討"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.CmbWakimizu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBunrui.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents UcSankouShirasu As CutPlan.UCSankouShirasu
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CmbWakimizu As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbBunrui As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton

End Class
