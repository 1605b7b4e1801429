<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou16
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DlgKentou16))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAlphaDash = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.txtThita = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.txtAlpha = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.UcKoubai = New CutPlan.UCKoubaiBox
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlphaDash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlpha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(740, 505)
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
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(20, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(599, 450)
        Me.PictureBox1.TabIndex = 213
        Me.PictureBox1.TabStop = False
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
        Me.SBtnKaisetu.Location = New System.Drawing.Point(20, 474)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 226
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(244, 438)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 12)
        Me.Label1.TabIndex = 227
        Me.Label1.Text = "断層面の見かけ傾斜角とのり勾配"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl9)
        Me.GroupControl4.Controls.Add(Me.PictureBox2)
        Me.GroupControl4.Controls.Add(Me.Label2)
        Me.GroupControl4.Controls.Add(Me.txtAlphaDash)
        Me.GroupControl4.Controls.Add(Me.LabelControl4)
        Me.GroupControl4.Controls.Add(Me.LabelControl5)
        Me.GroupControl4.Controls.Add(Me.LabelControl8)
        Me.GroupControl4.Controls.Add(Me.LabelControl7)
        Me.GroupControl4.Controls.Add(Me.LabelControl6)
        Me.GroupControl4.Controls.Add(Me.txtThita)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Controls.Add(Me.txtAlpha)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.ShapeContainer1)
        Me.GroupControl4.Location = New System.Drawing.Point(633, 12)
        Me.GroupControl4.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(250, 450)
        Me.GroupControl4.TabIndex = 229
        Me.GroupControl4.Text = "入力"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl9.Location = New System.Drawing.Point(62, 267)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(128, 12)
        Me.LabelControl9.TabIndex = 232
        Me.LabelControl9.Text = "tan α' = cos θ ・ tan α"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(9, 283)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(230, 160)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 231
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(20, 209)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 12)
        Me.Label2.TabIndex = 229
        Me.Label2.Text = "割れ目の見かけの傾斜角"
        '
        'txtAlphaDash
        '
        Me.txtAlphaDash.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAlphaDash.EnterMoveNextControl = True
        Me.txtAlphaDash.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAlphaDash.Location = New System.Drawing.Point(60, 230)
        Me.txtAlphaDash.Name = "txtAlphaDash"
        Me.txtAlphaDash.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtAlphaDash.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAlphaDash.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtAlphaDash.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.txtAlphaDash.Properties.Appearance.Options.UseBackColor = True
        Me.txtAlphaDash.Properties.Appearance.Options.UseFont = True
        Me.txtAlphaDash.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.txtAlphaDash.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAlphaDash.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAlphaDash.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.txtAlphaDash.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.txtAlphaDash.Properties.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAlphaDash.Properties.Mask.EditMask = "f1"
        Me.txtAlphaDash.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAlphaDash.Properties.MaxLength = 4
        Me.txtAlphaDash.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.txtAlphaDash.Properties.ReadOnly = True
        Me.txtAlphaDash.Properties.ValidateOnEnterKey = True
        Me.txtAlphaDash.Size = New System.Drawing.Size(63, 18)
        Me.txtAlphaDash.TabIndex = 227
        Me.txtAlphaDash.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(133, 233)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(20, 12)
        Me.LabelControl4.TabIndex = 226
        Me.LabelControl4.Text = "(°)"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(27, 233)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(24, 12)
        Me.LabelControl5.TabIndex = 225
        Me.LabelControl5.Text = "α' ="
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(18, 114)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl8.TabIndex = 224
        Me.LabelControl8.Text = "(割れ目の真の傾斜角)"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(18, 97)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(305, 19)
        Me.LabelControl7.TabIndex = 223
        Me.LabelControl7.Text = "割れ目の走向に直角方向の傾斜角"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl6.Location = New System.Drawing.Point(18, 39)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(165, 12)
        Me.LabelControl6.TabIndex = 222
        Me.LabelControl6.Text = "割れ目の走向とのり面走向の交角"
        '
        'txtThita
        '
        Me.txtThita.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtThita.EnterMoveNextControl = True
        Me.txtThita.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtThita.Location = New System.Drawing.Point(60, 59)
        Me.txtThita.Name = "txtThita"
        Me.txtThita.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtThita.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtThita.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.txtThita.Properties.Appearance.Options.UseFont = True
        Me.txtThita.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.txtThita.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtThita.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtThita.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.txtThita.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.txtThita.Properties.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtThita.Properties.Mask.EditMask = "f0"
        Me.txtThita.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtThita.Properties.MaxLength = 4
        Me.txtThita.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.txtThita.Properties.ValidateOnEnterKey = True
        Me.txtThita.Size = New System.Drawing.Size(63, 18)
        Me.txtThita.TabIndex = 220
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(27, 62)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 12)
        Me.LabelControl1.TabIndex = 213
        Me.LabelControl1.Text = "θ  ="
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl10.Location = New System.Drawing.Point(132, 62)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(20, 12)
        Me.LabelControl10.TabIndex = 214
        Me.LabelControl10.Text = "(°)"
        '
        'txtAlpha
        '
        Me.txtAlpha.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAlpha.EnterMoveNextControl = True
        Me.txtAlpha.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtAlpha.Location = New System.Drawing.Point(60, 140)
        Me.txtAlpha.Name = "txtAlpha"
        Me.txtAlpha.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtAlpha.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAlpha.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.txtAlpha.Properties.Appearance.Options.UseFont = True
        Me.txtAlpha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.txtAlpha.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAlpha.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAlpha.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.txtAlpha.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.txtAlpha.Properties.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAlpha.Properties.Mask.EditMask = "f0"
        Me.txtAlpha.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAlpha.Properties.MaxLength = 4
        Me.txtAlpha.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.txtAlpha.Properties.ValidateOnEnterKey = True
        Me.txtAlpha.Size = New System.Drawing.Size(63, 18)
        Me.txtAlpha.TabIndex = 221
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(27, 143)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(26, 12)
        Me.LabelControl3.TabIndex = 215
        Me.LabelControl3.Text = "α  ="
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(132, 143)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(20, 12)
        Me.LabelControl2.TabIndex = 216
        Me.LabelControl2.Text = "(°)"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(2, 23)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(246, 425)
        Me.ShapeContainer1.TabIndex = 230
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -2
        Me.LineShape1.X2 = 247
        Me.LineShape1.Y1 = 165
        Me.LineShape1.Y2 = 165
        '
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(672, 468)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(223, 28)
        Me.UcKoubai.TabIndex = 228
        '
        'DlgKentou16
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(898, 543)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou16"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DlgKentou16"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlphaDash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlpha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAlphaDash As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtThita As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAlpha As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
End Class
