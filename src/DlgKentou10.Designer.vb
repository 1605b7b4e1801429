<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou10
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.txtKiretuKeisuu = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton
        Me.UcKoubai = New CutPlan.UCKoubaiBox
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtKiretuKeisuu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(299, 471)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 167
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
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'txtKiretuKeisuu
        '
        Me.txtKiretuKeisuu.EditValue = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtKiretuKeisuu.EnterMoveNextControl = True
        Me.txtKiretuKeisuu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKiretuKeisuu.Location = New System.Drawing.Point(97, 398)
        Me.txtKiretuKeisuu.Name = "txtKiretuKeisuu"
        Me.txtKiretuKeisuu.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtKiretuKeisuu.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtKiretuKeisuu.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.txtKiretuKeisuu.Properties.Appearance.Options.UseFont = True
        Me.txtKiretuKeisuu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.txtKiretuKeisuu.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKiretuKeisuu.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKiretuKeisuu.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtKiretuKeisuu.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.txtKiretuKeisuu.Properties.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKiretuKeisuu.Properties.Mask.EditMask = "f2"
        Me.txtKiretuKeisuu.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtKiretuKeisuu.Properties.MaxLength = 4
        Me.txtKiretuKeisuu.Properties.MaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtKiretuKeisuu.Properties.ValidateOnEnterKey = True
        Me.txtKiretuKeisuu.Size = New System.Drawing.Size(63, 18)
        Me.txtKiretuKeisuu.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(21, 401)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl1.TabIndex = 204
        Me.LabelControl1.Text = "亀裂係数"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(430, 376)
        Me.PictureBox1.TabIndex = 171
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
        Me.SBtnKaisetu.Location = New System.Drawing.Point(393, 399)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 220
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(17, 431)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(248, 28)
        Me.UcKoubai.TabIndex = 168
        Me.UcKoubai.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(171, 359)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(198, 12)
        Me.LabelControl2.TabIndex = 221
        Me.LabelControl2.Text = "亀裂係数－のり面勾配とのり面の安定性"
        '
        'DlgKentou10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 510)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.txtKiretuKeisuu)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou10"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DlgKentou10"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.txtKiretuKeisuu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents txtKiretuKeisuu As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl

End Class
