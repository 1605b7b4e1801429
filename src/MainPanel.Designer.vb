<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainPanel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainPanel))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFile_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFile_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuFile_Overwrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFile_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuRecentFile0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentFile1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentFile2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentFile3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFile_Close = New System.Windows.Forms.ToolStripSeparator()
        Me.MeneFile_Close = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDF表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuHelp_Support = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHelp_knowhow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuHelpUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuHelpVersion = New System.Windows.Forms.ToolStripMenuItem()
        Me.StagePanel = New System.Windows.Forms.Panel()
        Me.FlowPanel = New System.Windows.Forms.Panel()
        Me.Button6 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button5 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button4 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.SelectLine = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.BtnStage3 = New System.Windows.Forms.Button()
        Me.BtnStage2 = New System.Windows.Forms.Button()
        Me.BtnStage1 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.StagePanel.SuspendLayout()
        Me.FlowPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(963, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFile_New, Me.MenuFile_Open, Me.ToolStripSeparator1, Me.MenuFile_Overwrite, Me.MenuFile_Save, Me.ToolStripSeparator2, Me.MenuRecentFile0, Me.MenuRecentFile1, Me.MenuRecentFile2, Me.MenuRecentFile3, Me.MenuFile_Close, Me.MeneFile_Close})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.ファイルToolStripMenuItem.Text = "ファイル"
        '
        'MenuFile_New
        '
        Me.MenuFile_New.Name = "MenuFile_New"
        Me.MenuFile_New.Size = New System.Drawing.Size(172, 22)
        Me.MenuFile_New.Text = "新規作成"
        '
        'MenuFile_Open
        '
        Me.MenuFile_Open.Name = "MenuFile_Open"
        Me.MenuFile_Open.Size = New System.Drawing.Size(172, 22)
        Me.MenuFile_Open.Text = "開く"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(169, 6)
        '
        'MenuFile_Overwrite
        '
        Me.MenuFile_Overwrite.Name = "MenuFile_Overwrite"
        Me.MenuFile_Overwrite.Size = New System.Drawing.Size(172, 22)
        Me.MenuFile_Overwrite.Text = "上書き保存"
        '
        'MenuFile_Save
        '
        Me.MenuFile_Save.Name = "MenuFile_Save"
        Me.MenuFile_Save.Size = New System.Drawing.Size(172, 22)
        Me.MenuFile_Save.Text = "名前を付けて保存"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(169, 6)
        '
        'MenuRecentFile0
        '
        Me.MenuRecentFile0.Name = "MenuRecentFile0"
        Me.MenuRecentFile0.Size = New System.Drawing.Size(172, 22)
        Me.MenuRecentFile0.Tag = "0"
        Me.MenuRecentFile0.Text = "RecentFile0"
        '
        'MenuRecentFile1
        '
        Me.MenuRecentFile1.Name = "MenuRecentFile1"
        Me.MenuRecentFile1.Size = New System.Drawing.Size(172, 22)
        Me.MenuRecentFile1.Tag = "1"
        Me.MenuRecentFile1.Text = "RecentFile1"
        '
        'MenuRecentFile2
        '
        Me.MenuRecentFile2.Name = "MenuRecentFile2"
        Me.MenuRecentFile2.Size = New System.Drawing.Size(172, 22)
        Me.MenuRecentFile2.Tag = "2"
        Me.MenuRecentFile2.Text = "RecentFile2"
        '
        'MenuRecentFile3
        '
        Me.MenuRecentFile3.Name = "MenuRecentFile3"
        Me.MenuRecentFile3.Size = New System.Drawing.Size(172, 22)
        Me.MenuRecentFile3.Tag = "3"
        Me.MenuRecentFile3.Text = "RecentFile3"
        '
        'MenuFile_Close
        '
        Me.MenuFile_Close.Name = "MenuFile_Close"
        Me.MenuFile_Close.Size = New System.Drawing.Size(169, 6)
        '
        'MeneFile_Close
        '
        Me.MeneFile_Close.Name = "MeneFile_Close"
        Me.MeneFile_Close.Size = New System.Drawing.Size(172, 22)
        Me.MeneFile_Close.Text = "終了"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PDF表示ToolStripMenuItem, Me.ToolStripMenuItem3, Me.MenuHelp_Support, Me.MenuHelp_knowhow, Me.ToolStripSeparator3, Me.MenuHelpUpdate, Me.ToolStripMenuItem1, Me.MenuHelpVersion})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        'PDF表示ToolStripMenuItem
        '
        Me.PDF表示ToolStripMenuItem.Name = "PDF表示ToolStripMenuItem"
        Me.PDF表示ToolStripMenuItem.Size = New System.Drawing.Size(280, 22)
        Me.PDF表示ToolStripMenuItem.Text = "取り扱い説明書(PDF)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(277, 6)
        '
        'MenuHelp_Support
        '
        Me.MenuHelp_Support.Name = "MenuHelp_Support"
        Me.MenuHelp_Support.Size = New System.Drawing.Size(280, 22)
        Me.MenuHelp_Support.Text = "サポートページ"
        '
        'MenuHelp_knowhow
        '
        Me.MenuHelp_knowhow.Name = "MenuHelp_knowhow"
        Me.MenuHelp_knowhow.Size = New System.Drawing.Size(280, 22)
        Me.MenuHelp_knowhow.Text = "技術情報サービス「いさぼうネット」"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(277, 6)
        '
        'MenuHelpUpdate
        '
        Me.MenuHelpUpdate.Name = "MenuHelpUpdate"
        Me.MenuHelpUpdate.Size = New System.Drawing.Size(280, 22)
        Me.MenuHelpUpdate.Text = "アップデート確認"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(277, 6)
        '
        'MenuHelpVersion
        '
        Me.MenuHelpVersion.Name = "MenuHelpVersion"
        Me.MenuHelpVersion.Size = New System.Drawing.Size(280, 22)
        Me.MenuHelpVersion.Text = "バージョン情報"
        '
        'StagePanel
        '
        Me.StagePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.StagePanel.Controls.Add(Me.FlowPanel)
        Me.StagePanel.Controls.Add(Me.BtnStage3)
        Me.StagePanel.Controls.Add(Me.BtnStage2)
        Me.StagePanel.Controls.Add(Me.BtnStage1)
        Me.StagePanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.StagePanel.Location = New System.Drawing.Point(0, 26)
        Me.StagePanel.Name = "StagePanel"
        Me.StagePanel.Size = New System.Drawing.Size(176, 689)
        Me.StagePanel.TabIndex = 10
        '
        'FlowPanel
        '
        Me.FlowPanel.AutoScroll = True
        Me.FlowPanel.Controls.Add(Me.Button6)
        Me.FlowPanel.Controls.Add(Me.Button5)
        Me.FlowPanel.Controls.Add(Me.Button4)
        Me.FlowPanel.Controls.Add(Me.Button3)
        Me.FlowPanel.Controls.Add(Me.Button2)
        Me.FlowPanel.Controls.Add(Me.Button1)
        Me.FlowPanel.Controls.Add(Me.ShapeContainer1)
        Me.FlowPanel.Location = New System.Drawing.Point(0, 172)
        Me.FlowPanel.Name = "FlowPanel"
        Me.FlowPanel.Size = New System.Drawing.Size(175, 312)
        Me.FlowPanel.TabIndex = 29
        '
        'Button6
        '
        Me.Button6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button6.Appearance.Options.UseBackColor = True
        Me.Button6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(16, 261)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(138, 33)
        Me.Button6.TabIndex = 33
        Me.Button6.TabStop = False
        Me.Button6.Text = "SimpleButton6"
        '
        'Button5
        '
        Me.Button5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button5.Appearance.Options.UseBackColor = True
        Me.Button5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(16, 215)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(138, 33)
        Me.Button5.TabIndex = 32
        Me.Button5.TabStop = False
        Me.Button5.Text = "SimpleButton5"
        '
        'Button4
        '
        Me.Button4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button4.Appearance.Options.UseBackColor = True
        Me.Button4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(16, 167)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(138, 33)
        Me.Button4.TabIndex = 31
        Me.Button4.TabStop = False
        Me.Button4.Text = "SimpleButton4"
        '
        'Button3
        '
        Me.Button3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Appearance.Options.UseBackColor = True
        Me.Button3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(16, 116)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(138, 33)
        Me.Button3.TabIndex = 30
        Me.Button3.TabStop = False
        Me.Button3.Text = "SimpleButton3"
        '
        'Button2
        '
        Me.Button2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button2.Appearance.Options.UseBackColor = True
        Me.Button2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(16, 63)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 33)
        Me.Button2.TabIndex = 29
        Me.Button2.TabStop = False
        Me.Button2.Text = "SimpleButton2"
        '
        'Button1
        '
        Me.Button1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button1.Appearance.Options.UseBackColor = True
        Me.Button1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(16, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 33)
        Me.Button1.TabIndex = 28
        Me.Button1.TabStop = False
        Me.Button1.Text = "SimpleButton1"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.SelectLine, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(175, 312)
        Me.ShapeContainer1.TabIndex = 27
        Me.ShapeContainer1.TabStop = False
        '
        'SelectLine
        '
        Me.SelectLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectLine.BorderWidth = 3
        Me.SelectLine.Location = New System.Drawing.Point(13, 60)
        Me.SelectLine.Name = "SelectLine"
        Me.SelectLine.Size = New System.Drawing.Size(142, 38)
        Me.SelectLine.Visible = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.DimGray
        Me.LineShape1.BorderWidth = 5
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 85
        Me.LineShape1.X2 = 85
        Me.LineShape1.Y1 = 75
        Me.LineShape1.Y2 = 276
        '
        'BtnStage3
        '
        Me.BtnStage3.Location = New System.Drawing.Point(0, 108)
        Me.BtnStage3.Name = "BtnStage3"
        Me.BtnStage3.Size = New System.Drawing.Size(175, 29)
        Me.BtnStage3.TabIndex = 28
        Me.BtnStage3.Tag = "2"
        Me.BtnStage3.Text = "BtnStage3"
        Me.BtnStage3.UseVisualStyleBackColor = True
        '
        'BtnStage2
        '
        Me.BtnStage2.Location = New System.Drawing.Point(0, 73)
        Me.BtnStage2.Name = "BtnStage2"
        Me.BtnStage2.Size = New System.Drawing.Size(175, 29)
        Me.BtnStage2.TabIndex = 27
        Me.BtnStage2.Tag = "1"
        Me.BtnStage2.Text = "調査準備"
        Me.BtnStage2.UseVisualStyleBackColor = True
        '
        'BtnStage1
        '
        Me.BtnStage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnStage1.Location = New System.Drawing.Point(0, 38)
        Me.BtnStage1.Name = "BtnStage1"
        Me.BtnStage1.Size = New System.Drawing.Size(175, 29)
        Me.BtnStage1.TabIndex = 26
        Me.BtnStage1.Tag = "0"
        Me.BtnStage1.Text = "切土勾配計画"
        Me.BtnStage1.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MainPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 715)
        Me.Controls.Add(Me.StagePanel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "MainPanel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "最適切土"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StagePanel.ResumeLayout(False)
        Me.FlowPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFile_New As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFile_Open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFile_Overwrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFile_Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentFile1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHelpVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuFile_Close As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MeneFile_Close As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StagePanel As System.Windows.Forms.Panel
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PDF表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuRecentFile0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentFile2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentFile3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnStage3 As System.Windows.Forms.Button
    Friend WithEvents BtnStage2 As System.Windows.Forms.Button
    Friend WithEvents BtnStage1 As System.Windows.Forms.Button
    Friend WithEvents FlowPanel As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Button6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectLine As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuHelp_Support As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHelp_knowhow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuHelpUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator

End Class
