<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou01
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DlgKentou01))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.txtKirido = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbKubun = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.UcKoubai = New CutPlan.UCKoubaiBox()
        CType(Me.txtKirido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtKirido
        '
        Me.txtKirido.EditValue = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtKirido.EnterMoveNextControl = True
        Me.txtKirido.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKirido.Location = New System.Drawing.Point(87, 65)
        Me.txtKirido.Name = "txtKirido"
        Me.txtKirido.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtKirido.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtKirido.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.txtKirido.Properties.Appearance.Options.UseFont = True
        Me.txtKirido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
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
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(159, 68)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(17, 12)
        Me.LabelControl2.TabIndex = 205
        Me.LabelControl2.Text = "(m)"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(18, 68)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 12)
        Me.LabelControl3.TabIndex = 204
        Me.LabelControl3.Text = "切土高"
        '
        'CmbKubun
        '
        Me.CmbKubun.Location = New System.Drawing.Point(87, 38)
        Me.CmbKubun.Name = "CmbKubun"
        Me.CmbKubun.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun.Properties.Items.AddRange(New Object() {"Ⅰ", "Ⅱ", "Ⅲ"})
        Me.CmbKubun.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun.Size = New System.Drawing.Size(131, 18)
        Me.CmbKubun.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(18, 41)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl4.TabIndex = 202
        Me.LabelControl4.Text = "地山区分"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(660, 696)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 207
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 4
        Me.Cancel_Button.Text = "キャンセル"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl4)
        Me.GroupControl4.Controls.Add(Me.CmbKubun)
        Me.GroupControl4.Controls.Add(Me.txtKirido)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Location = New System.Drawing.Point(558, 12)
        Me.GroupControl4.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(240, 95)
        Me.GroupControl4.TabIndex = 208
        Me.GroupControl4.Text = "入力"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(556, 472)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 44)
        Me.Label1.TabIndex = 209
        Me.Label1.Text = "　また、物性値では、マトリックス（礫2mm以上を除く)における自然含水比が40％以上、74μ通過率が40％～60％のものが最も崩壊しや" & _
            "すい。"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(556, 442)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(255, 30)
        Me.Label2.TabIndex = 210
        Me.Label2.Text = "　崩積土は地質構造的には、基盤傾斜角が急で崩積土の厚さが厚いほど崩壊しやすい。"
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
        Me.SBtnKaisetu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SBtnKaisetu.Location = New System.Drawing.Point(752, 407)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 212
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(568, 519)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(220, 141)
        Me.PictureBox3.TabIndex = 211
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(529, 709)
        Me.PictureBox2.TabIndex = 37
        Me.PictureBox2.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(160, 412)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(233, 12)
        Me.LabelControl1.TabIndex = 213
        Me.LabelControl1.Text = "崩積土地山区分と切土高による限界のり面勾配"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl5.Location = New System.Drawing.Point(207, 698)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(134, 14)
        Me.LabelControl5.TabIndex = 214
        Me.LabelControl5.Text = "崩積土における地山区分表"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(16, 430)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(516, 262)
        Me.PictureBox1.TabIndex = 215
        Me.PictureBox1.TabStop = False
        '
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(568, 135)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(218, 33)
        Me.UcKoubai.TabIndex = 2
        Me.UcKoubai.TabStop = False
        '
        'DlgKentou01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(818, 733)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.PictureBox2)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou01"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "崩積土による検討"
        CType(Me.txtKirido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents txtKirido As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbKubun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
