<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgPrintOption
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtPageNo = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPreviewNo = New System.Windows.Forms.Label()
        Me.PicPaper = New System.Windows.Forms.PictureBox()
        Me.CmbPagePos = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ChkPage = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkSoukatuReport = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkHyoushi = New DevExpress.XtraEditors.CheckEdit()
        Me.LblPagePos = New DevExpress.XtraEditors.LabelControl()
        Me.LblStartPageNo = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtPageNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPaper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbPagePos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSoukatuReport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkHyoushi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(280, 274)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.TabIndex = 6
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(199, 274)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.TabIndex = 5
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.LblStartPageNo)
        Me.GroupControl1.Controls.Add(Me.LblPagePos)
        Me.GroupControl1.Controls.Add(Me.txtPageNo)
        Me.GroupControl1.Controls.Add(Me.LblPreviewNo)
        Me.GroupControl1.Controls.Add(Me.PicPaper)
        Me.GroupControl1.Controls.Add(Me.CmbPagePos)
        Me.GroupControl1.Controls.Add(Me.ChkPage)
        Me.GroupControl1.Location = New System.Drawing.Point(20, 72)
        Me.GroupControl1.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(335, 190)
        Me.GroupControl1.TabIndex = 122
        Me.GroupControl1.Text = "ページ番号"
        '
        'txtPageNo
        '
        Me.txtPageNo.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtPageNo.EnterMoveNextControl = True
        Me.txtPageNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPageNo.Location = New System.Drawing.Point(131, 103)
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtPageNo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPageNo.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.txtPageNo.Properties.Appearance.Options.UseFont = True
        Me.txtPageNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.txtPageNo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPageNo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPageNo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtPageNo.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.txtPageNo.Properties.HideSelection = False
        Me.txtPageNo.Properties.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPageNo.Properties.Mask.EditMask = "f0"
        Me.txtPageNo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPageNo.Properties.MaxLength = 4
        Me.txtPageNo.Properties.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtPageNo.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtPageNo.Properties.ValidateOnEnterKey = True
        Me.txtPageNo.Size = New System.Drawing.Size(79, 18)
        Me.txtPageNo.TabIndex = 4
        '
        'LblPreviewNo
        '
        Me.LblPreviewNo.BackColor = System.Drawing.Color.White
        Me.LblPreviewNo.Location = New System.Drawing.Point(234, 73)
        Me.LblPreviewNo.Name = "LblPreviewNo"
        Me.LblPreviewNo.Size = New System.Drawing.Size(78, 96)
        Me.LblPreviewNo.TabIndex = 127
        Me.LblPreviewNo.Text = "1"
        '
        'PicPaper
        '
        Me.PicPaper.BackColor = System.Drawing.Color.White
        Me.PicPaper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicPaper.Location = New System.Drawing.Point(229, 67)
        Me.PicPaper.Name = "PicPaper"
        Me.PicPaper.Size = New System.Drawing.Size(87, 108)
        Me.PicPaper.TabIndex = 126
        Me.PicPaper.TabStop = False
        '
        'CmbPagePos
        '
        Me.CmbPagePos.EditValue = "右上"
        Me.CmbPagePos.Location = New System.Drawing.Point(131, 66)
        Me.CmbPagePos.Name = "CmbPagePos"
        Me.CmbPagePos.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbPagePos.Properties.Appearance.Options.UseFont = True
        Me.CmbPagePos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbPagePos.Properties.Items.AddRange(New Object() {"右上", "中央上", "左上", "右下", "中央下", "左下"})
        Me.CmbPagePos.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbPagePos.Size = New System.Drawing.Size(79, 18)
        Me.CmbPagePos.TabIndex = 3
        '
        'ChkPage
        '
        Me.ChkPage.Location = New System.Drawing.Point(18, 40)
        Me.ChkPage.Name = "ChkPage"
        Me.ChkPage.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ChkPage.Properties.Appearance.Options.UseFont = True
        Me.ChkPage.Properties.Caption = "ページ番号を出力する"
        Me.ChkPage.Size = New System.Drawing.Size(181, 19)
        Me.ChkPage.TabIndex = 2
        '
        'ChkSoukatuReport
        '
        Me.ChkSoukatuReport.Location = New System.Drawing.Point(18, 39)
        Me.ChkSoukatuReport.Name = "ChkSoukatuReport"
        Me.ChkSoukatuReport.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ChkSoukatuReport.Properties.Appearance.Options.UseFont = True
        Me.ChkSoukatuReport.Properties.Caption = "総括表を出力"
        Me.ChkSoukatuReport.Size = New System.Drawing.Size(101, 19)
        Me.ChkSoukatuReport.TabIndex = 1
        '
        'ChkHyoushi
        '
        Me.ChkHyoushi.Location = New System.Drawing.Point(18, 14)
        Me.ChkHyoushi.Name = "ChkHyoushi"
        Me.ChkHyoushi.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ChkHyoushi.Properties.Appearance.Options.UseFont = True
        Me.ChkHyoushi.Properties.Caption = "表紙を出力"
        Me.ChkHyoushi.Size = New System.Drawing.Size(101, 19)
        Me.ChkHyoushi.TabIndex = 0
        '
        'LblPagePos
        '
        Me.LblPagePos.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LblPagePos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblPagePos.Location = New System.Drawing.Point(36, 66)
        Me.LblPagePos.Name = "LblPagePos"
        Me.LblPagePos.Size = New System.Drawing.Size(89, 19)
        Me.LblPagePos.TabIndex = 224
        Me.LblPagePos.Text = "ページ番号位置"
        '
        'LblStartPageNo
        '
        Me.LblStartPageNo.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LblStartPageNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblStartPageNo.Location = New System.Drawing.Point(36, 103)
        Me.LblStartPageNo.Name = "LblStartPageNo"
        Me.LblStartPageNo.Size = New System.Drawing.Size(89, 19)
        Me.LblStartPageNo.TabIndex = 225
        Me.LblStartPageNo.Text = "開始ページ番号"
        '
        'DlgPrintOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(367, 305)
        Me.Controls.Add(Me.ChkHyoushi)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.ChkSoukatuReport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgPrintOption"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "出力設定"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtPageNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPaper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbPagePos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSoukatuReport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkHyoushi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPageNo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPreviewNo As System.Windows.Forms.Label
    Friend WithEvents PicPaper As System.Windows.Forms.PictureBox
    Friend WithEvents CmbPagePos As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ChkPage As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkSoukatuReport As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkHyoushi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LblStartPageNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblPagePos As DevExpress.XtraEditors.LabelControl
End Class
