<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou07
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
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim CultureInfo As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("ja-JP", False)
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder2 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder3 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder4 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder5 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder6 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder7 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder8 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType24 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder9 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType26 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType27 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder10 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None))
        Dim TextCellType29 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType30 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType32 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EnhancedScrollBarRenderer3 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedScrollBarRenderer4 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim TextCellType33 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType34 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType35 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType36 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder11 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder12 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType38 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder13 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType39 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder14 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType40 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder15 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType41 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType42 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType43 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder16 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType44 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType45 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType46 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder17 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType47 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType48 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType49 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder18 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType50 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType51 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType52 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder19 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine))
        Dim TextCellType53 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType54 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType55 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder20 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None))
        Dim TextCellType56 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType57 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType58 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SprdKai = New FarPoint.Win.Spread.FpSpread()
        Me.SprdKai_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PicGraph = New System.Windows.Forms.PictureBox()
        Me.SprdHen = New FarPoint.Win.Spread.FpSpread()
        Me.SprdHen_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.CmbKirido = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbKubun = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbHenri = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.UcKoubai = New CutPlan.UCKoubaiBox()
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SprdKai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdKai_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdHen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdHen_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbHenri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(773, 609)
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
        'SprdKai
        '
        Me.SprdKai.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, あまり片理が発達していないもの　(塊状)"
        Me.SprdKai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdKai.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKai.HorizontalScrollBar.Name = ""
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
        Me.SprdKai.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.SprdKai.HorizontalScrollBar.TabIndex = 16
        Me.SprdKai.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.SprdKai.Location = New System.Drawing.Point(18, 18)
        Me.SprdKai.Name = "SprdKai"
        Me.SprdKai.RetainSelectionBlock = False
        Me.SprdKai.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdKai_Sheet1})
        Me.SprdKai.Size = New System.Drawing.Size(503, 235)
        Me.SprdKai.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdKai.TabIndex = 162
        Me.SprdKai.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdKai.VerticalScrollBar.Name = ""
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
        Me.SprdKai.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.SprdKai.VerticalScrollBar.TabIndex = 17
        Me.SprdKai.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'SprdKai_Sheet1
        '
        Me.SprdKai_Sheet1.Reset()
        Me.SprdKai_Sheet1.SheetName = "Sheet1"
        Me.SprdKai_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdKai_Sheet1.ColumnCount = 4
        Me.SprdKai_Sheet1.RowCount = 8
        Me.SprdKai_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType1.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.SprdKai_Sheet1.Cells.Get(0, 0).ColumnSpan = 4
        Me.SprdKai_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(0, 0).Value = "あまり片理が発達していないもの　(塊状)"
        Me.SprdKai_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType2.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.SprdKai_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType3.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.SprdKai_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType4.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.SprdKai_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(0, 3).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(1, 0).Border = ComplexBorder1
        TextCellType5.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(1, 0).CellType = TextCellType5
        Me.SprdKai_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(1, 0).Value = "区分"
        Me.SprdKai_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(1, 1).Border = ComplexBorder2
        TextCellType6.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(1, 1).CellType = TextCellType6
        Me.SprdKai_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(1, 1).Value = "亀裂間隔 (cm)"
        Me.SprdKai_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(1, 2).Border = ComplexBorder3
        TextCellType7.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(1, 2).CellType = TextCellType7
        Me.SprdKai_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(1, 2).Value = "岩の見かけ"
        Me.SprdKai_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(1, 3).Border = ComplexBorder4
        TextCellType8.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(1, 3).CellType = TextCellType8
        Me.SprdKai_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(1, 3).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(1, 3).Value = "ハンマーの打診"
        Me.SprdKai_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(2, 0).Border = ComplexBorder5
        TextCellType9.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(2, 0).CellType = TextCellType9
        Me.SprdKai_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(2, 0).ParseFormatInfo = CType(CultureInfo.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdKai_Sheet1.Cells.Get(2, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKai_Sheet1.Cells.Get(2, 0).ParseFormatString = "n"
        Me.SprdKai_Sheet1.Cells.Get(2, 0).Value = 1
        Me.SprdKai_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType10.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(2, 1).CellType = TextCellType10
        Me.SprdKai_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(2, 1).Value = "50～10"
        Me.SprdKai_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType11.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(2, 2).CellType = TextCellType11
        Me.SprdKai_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(2, 2).Value = "カンラン石はすべて蛇紋石に変化しているが、まだカンラン石等の組織構造を残し、色は暗褐色が多い。"
        Me.SprdKai_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType12.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(2, 3).CellType = TextCellType12
        Me.SprdKai_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(2, 3).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(2, 3).Value = "普通程度の打撃によって、割れ目に沿って割れる。打診によって澄んだ音、時に少し濁った音を出す。"
        Me.SprdKai_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(3, 0).Border = ComplexBorder6
        TextCellType13.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(3, 0).CellType = TextCellType13
        Me.SprdKai_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(3, 0).ParseFormatInfo = CType(CultureInfo.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdKai_Sheet1.Cells.Get(3, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKai_Sheet1.Cells.Get(3, 0).ParseFormatString = "n"
        Me.SprdKai_Sheet1.Cells.Get(3, 0).Value = 2
        Me.SprdKai_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType14.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(3, 1).CellType = TextCellType14
        Me.SprdKai_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(3, 1).Value = "10～2" & Global.Microsoft.VisualBasic.ChrW(10) & "亀裂開口"
        Me.SprdKai_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType15.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(3, 2).CellType = TextCellType15
        Me.SprdKai_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(3, 2).RowSpan = 2
        Me.SprdKai_Sheet1.Cells.Get(3, 2).Value = "原組織はほとんど認められない。色は脱色して帯褐色であることが多い。"
        Me.SprdKai_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType16.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(3, 3).CellType = TextCellType16
        Me.SprdKai_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(3, 3).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(3, 3).Value = "普通程度の打撃で割れる。打診によって濁った音を出す。"
        Me.SprdKai_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(4, 0).Border = ComplexBorder7
        TextCellType17.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(4, 0).CellType = TextCellType17
        Me.SprdKai_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(4, 0).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(4, 0).Value = "M3"
        Me.SprdKai_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType18.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(4, 1).CellType = TextCellType18
        Me.SprdKai_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType19.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(4, 2).CellType = TextCellType19
        Me.SprdKai_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType20.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(4, 3).CellType = TextCellType20
        Me.SprdKai_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(4, 3).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(4, 3).Value = "容易に小片になって割れる。"
        Me.SprdKai_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(5, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(5, 0).Border = ComplexBorder8
        TextCellType21.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(5, 0).CellType = TextCellType21
        Me.SprdKai_Sheet1.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(5, 0).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(5, 0).Value = "M4"
        Me.SprdKai_Sheet1.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType22.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(5, 1).CellType = TextCellType22
        Me.SprdKai_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(5, 1).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType23.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(5, 2).CellType = TextCellType23
        Me.SprdKai_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(5, 2).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(5, 2).Value = "風化または破砕によって、礫状部と基質部にわかれる。基質粒度は、砂～粘土サイズになっている。"
        Me.SprdKai_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType24.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(5, 3).CellType = TextCellType24
        Me.SprdKai_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(5, 3).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(5, 3).Value = "容易に崩れ、一部ハンマー先端がつきささる。岩はもろく指先で容易にこわれる。"
        Me.SprdKai_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(6, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(6, 0).Border = ComplexBorder9
        TextCellType25.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(6, 0).CellType = TextCellType25
        Me.SprdKai_Sheet1.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(6, 0).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(6, 0).ParseFormatInfo = CType(CultureInfo.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdKai_Sheet1.Cells.Get(6, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKai_Sheet1.Cells.Get(6, 0).ParseFormatString = "n"
        Me.SprdKai_Sheet1.Cells.Get(6, 0).Value = 5
        Me.SprdKai_Sheet1.Cells.Get(6, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType26.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(6, 1).CellType = TextCellType26
        Me.SprdKai_Sheet1.Cells.Get(6, 1).ColumnSpan = 3
        Me.SprdKai_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(6, 1).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(6, 1).Value = "ほとんど砂分の入らない軟質粘土"
        Me.SprdKai_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType27.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(6, 2).CellType = TextCellType27
        Me.SprdKai_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(6, 2).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType28.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(6, 3).CellType = TextCellType28
        Me.SprdKai_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(6, 3).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(7, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdKai_Sheet1.Cells.Get(7, 0).Border = ComplexBorder10
        TextCellType29.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(7, 0).CellType = TextCellType29
        Me.SprdKai_Sheet1.Cells.Get(7, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdKai_Sheet1.Cells.Get(7, 0).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(7, 0).ParseFormatInfo = CType(CultureInfo.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdKai_Sheet1.Cells.Get(7, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdKai_Sheet1.Cells.Get(7, 0).ParseFormatString = "n"
        Me.SprdKai_Sheet1.Cells.Get(7, 0).Value = 6
        Me.SprdKai_Sheet1.Cells.Get(7, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType30.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(7, 1).CellType = TextCellType30
        Me.SprdKai_Sheet1.Cells.Get(7, 1).ColumnSpan = 3
        Me.SprdKai_Sheet1.Cells.Get(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(7, 1).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(7, 1).Value = "ラテライト質土壌"
        Me.SprdKai_Sheet1.Cells.Get(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType31.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(7, 2).CellType = TextCellType31
        Me.SprdKai_Sheet1.Cells.Get(7, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(7, 2).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(7, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType32.WordWrap = True
        Me.SprdKai_Sheet1.Cells.Get(7, 3).CellType = TextCellType32
        Me.SprdKai_Sheet1.Cells.Get(7, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdKai_Sheet1.Cells.Get(7, 3).Locked = True
        Me.SprdKai_Sheet1.Cells.Get(7, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdKai_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKai_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKai_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKai_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKai_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKai_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdKai_Sheet1.ColumnHeader.Visible = False
        Me.SprdKai_Sheet1.Columns.Get(0).Width = 42.0!
        Me.SprdKai_Sheet1.Columns.Get(1).Width = 103.0!
        Me.SprdKai_Sheet1.Columns.Get(2).Width = 185.0!
        Me.SprdKai_Sheet1.Columns.Get(3).Width = 170.0!
        Me.SprdKai_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdKai_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKai_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdKai_Sheet1.RowHeader.Visible = False
        Me.SprdKai_Sheet1.Rows.Get(1).Height = 27.0!
        Me.SprdKai_Sheet1.Rows.Get(2).Height = 46.0!
        Me.SprdKai_Sheet1.Rows.Get(3).Height = 28.0!
        Me.SprdKai_Sheet1.Rows.Get(4).Height = 22.0!
        Me.SprdKai_Sheet1.Rows.Get(5).Height = 46.0!
        Me.SprdKai_Sheet1.Rows.Get(6).Height = 22.0!
        Me.SprdKai_Sheet1.Rows.Get(7).Height = 22.0!
        Me.SprdKai_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdKai_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdKai_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PicGraph
        '
        Me.PicGraph.BackColor = System.Drawing.Color.White
        Me.PicGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicGraph.Location = New System.Drawing.Point(540, 18)
        Me.PicGraph.Name = "PicGraph"
        Me.PicGraph.Size = New System.Drawing.Size(381, 484)
        Me.PicGraph.TabIndex = 163
        Me.PicGraph.TabStop = False
        '
        'SprdHen
        '
        Me.SprdHen.AccessibleDescription = "SprdHen, Sheet1, Row 0, Column 0, 片理が発達しているもの　(片状)"
        Me.SprdHen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdHen.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdHen.HorizontalScrollBar.Name = ""
        EnhancedScrollBarRenderer3.ArrowColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer3.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer3.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer3.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedScrollBarRenderer3.ButtonBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer3.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer3.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer3.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedScrollBarRenderer3.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer3.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer3.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdHen.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer3
        Me.SprdHen.HorizontalScrollBar.TabIndex = 24
        Me.SprdHen.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.SprdHen.Location = New System.Drawing.Point(18, 279)
        Me.SprdHen.Name = "SprdHen"
        Me.SprdHen.RetainSelectionBlock = False
        Me.SprdHen.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdHen_Sheet1})
        Me.SprdHen.Size = New System.Drawing.Size(503, 223)
        Me.SprdHen.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdHen.TabIndex = 165
        Me.SprdHen.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdHen.VerticalScrollBar.Name = ""
        EnhancedScrollBarRenderer4.ArrowColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer4.ArrowHoveredColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer4.ArrowSelectedColor = System.Drawing.Color.SaddleBrown
        EnhancedScrollBarRenderer4.ButtonBackgroundColor = System.Drawing.Color.NavajoWhite
        EnhancedScrollBarRenderer4.ButtonBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer4.ButtonHoveredBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer4.ButtonHoveredBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer4.ButtonSelectedBackgroundColor = System.Drawing.Color.Goldenrod
        EnhancedScrollBarRenderer4.ButtonSelectedBorderColor = System.Drawing.Color.Tan
        EnhancedScrollBarRenderer4.TrackBarBackgroundColor = System.Drawing.Color.BurlyWood
        EnhancedScrollBarRenderer4.TrackBarSelectedBackgroundColor = System.Drawing.Color.SandyBrown
        Me.SprdHen.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer4
        Me.SprdHen.VerticalScrollBar.TabIndex = 25
        Me.SprdHen.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'SprdHen_Sheet1
        '
        Me.SprdHen_Sheet1.Reset()
        Me.SprdHen_Sheet1.SheetName = "Sheet1"
        Me.SprdHen_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdHen_Sheet1.ColumnCount = 4
        Me.SprdHen_Sheet1.RowCount = 8
        Me.SprdHen_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType33.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(0, 0).CellType = TextCellType33
        Me.SprdHen_Sheet1.Cells.Get(0, 0).ColumnSpan = 4
        Me.SprdHen_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(0, 0).Value = "片理が発達しているもの　(片状)"
        Me.SprdHen_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType34.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(0, 1).CellType = TextCellType34
        Me.SprdHen_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType35.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(0, 2).CellType = TextCellType35
        Me.SprdHen_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        TextCellType36.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(0, 3).CellType = TextCellType36
        Me.SprdHen_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(0, 3).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(1, 0).Border = ComplexBorder11
        TextCellType37.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(1, 0).CellType = TextCellType37
        Me.SprdHen_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(1, 0).Value = "区分"
        Me.SprdHen_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(1, 1).Border = ComplexBorder12
        TextCellType38.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(1, 1).CellType = TextCellType38
        Me.SprdHen_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(1, 1).Value = "亀裂間隔 (cm)"
        Me.SprdHen_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(1, 2).Border = ComplexBorder13
        TextCellType39.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(1, 2).CellType = TextCellType39
        Me.SprdHen_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(1, 2).Value = "岩の見かけ"
        Me.SprdHen_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(1, 3).Border = ComplexBorder14
        TextCellType40.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(1, 3).CellType = TextCellType40
        Me.SprdHen_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(1, 3).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(1, 3).Value = "ハンマーの打診"
        Me.SprdHen_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(2, 0).Border = ComplexBorder15
        TextCellType41.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(2, 0).CellType = TextCellType41
        Me.SprdHen_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(2, 0).ParseFormatInfo = CType(CultureInfo.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdHen_Sheet1.Cells.Get(2, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdHen_Sheet1.Cells.Get(2, 0).ParseFormatString = "n"
        Me.SprdHen_Sheet1.Cells.Get(2, 0).Value = 1
        Me.SprdHen_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(2, 1).Value = "50～10"
        Me.SprdHen_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType42.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(2, 2).CellType = TextCellType42
        Me.SprdHen_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(2, 2).RowSpan = 2
        Me.SprdHen_Sheet1.Cells.Get(2, 2).Value = "片理面間隔は粗で片理面は密着してはがれずらい。"
        Me.SprdHen_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType43.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(2, 3).CellType = TextCellType43
        Me.SprdHen_Sheet1.Cells.Get(2, 3).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(2, 3).RowSpan = 2
        Me.SprdHen_Sheet1.Cells.Get(2, 3).Value = "普通程度の打撃で割れる。割れ方は片理面にあまり関係なく、塊状に割れることが多い。"
        Me.SprdHen_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(3, 0).Border = ComplexBorder16
        TextCellType44.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(3, 0).CellType = TextCellType44
        Me.SprdHen_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(3, 0).ParseFormatInfo = CType(CultureInfo.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdHen_Sheet1.Cells.Get(3, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdHen_Sheet1.Cells.Get(3, 0).ParseFormatString = "n"
        Me.SprdHen_Sheet1.Cells.Get(3, 0).Value = 2
        Me.SprdHen_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(3, 1).Value = "10～2"
        Me.SprdHen_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType45.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(3, 2).CellType = TextCellType45
        Me.SprdHen_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType46.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(3, 3).CellType = TextCellType46
        Me.SprdHen_Sheet1.Cells.Get(3, 3).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(4, 0).Border = ComplexBorder17
        TextCellType47.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(4, 0).CellType = TextCellType47
        Me.SprdHen_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(4, 0).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(4, 0).Value = "S3"
        Me.SprdHen_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(4, 1).Value = "10～2"
        Me.SprdHen_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType48.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(4, 2).CellType = TextCellType48
        Me.SprdHen_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(4, 2).Value = "片理面間隔は3mm～30mmではがれやすい。"
        Me.SprdHen_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType49.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(4, 3).CellType = TextCellType49
        Me.SprdHen_Sheet1.Cells.Get(4, 3).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(4, 3).Value = "容易に小片になって割れる。"
        Me.SprdHen_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(5, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(5, 0).Border = ComplexBorder18
        TextCellType50.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(5, 0).CellType = TextCellType50
        Me.SprdHen_Sheet1.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(5, 0).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(5, 0).Value = "S4"
        Me.SprdHen_Sheet1.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(5, 1).Locked = True
        TextCellType51.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(5, 2).CellType = TextCellType51
        Me.SprdHen_Sheet1.Cells.Get(5, 2).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(5, 2).Value = "片理面は非常に薄く、1mm～5mm程度、粘土質で、水を含むと軟弱になる。"
        Me.SprdHen_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType52.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(5, 3).CellType = TextCellType52
        Me.SprdHen_Sheet1.Cells.Get(5, 3).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(5, 3).Value = "容易に崩れ、一部ハンマー先端がつきささる。岩はもろく指先で容易にこわれる。"
        Me.SprdHen_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(6, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(6, 0).Border = ComplexBorder19
        TextCellType53.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(6, 0).CellType = TextCellType53
        Me.SprdHen_Sheet1.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(6, 0).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(6, 0).ParseFormatInfo = CType(CultureInfo.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdHen_Sheet1.Cells.Get(6, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdHen_Sheet1.Cells.Get(6, 0).ParseFormatString = "n"
        Me.SprdHen_Sheet1.Cells.Get(6, 0).Value = 5
        Me.SprdHen_Sheet1.Cells.Get(6, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(6, 1).ColumnSpan = 3
        Me.SprdHen_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdHen_Sheet1.Cells.Get(6, 1).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(6, 1).Value = "ほとんど砂分の入らない軟質粘土"
        Me.SprdHen_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType54.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(6, 2).CellType = TextCellType54
        Me.SprdHen_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdHen_Sheet1.Cells.Get(6, 2).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType55.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(6, 3).CellType = TextCellType55
        Me.SprdHen_Sheet1.Cells.Get(6, 3).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(7, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdHen_Sheet1.Cells.Get(7, 0).Border = ComplexBorder20
        TextCellType56.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(7, 0).CellType = TextCellType56
        Me.SprdHen_Sheet1.Cells.Get(7, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(7, 0).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(7, 0).ParseFormatInfo = CType(CultureInfo.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdHen_Sheet1.Cells.Get(7, 0).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdHen_Sheet1.Cells.Get(7, 0).ParseFormatString = "n"
        Me.SprdHen_Sheet1.Cells.Get(7, 0).Value = 6
        Me.SprdHen_Sheet1.Cells.Get(7, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdHen_Sheet1.Cells.Get(7, 1).ColumnSpan = 3
        Me.SprdHen_Sheet1.Cells.Get(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdHen_Sheet1.Cells.Get(7, 1).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(7, 1).Value = "ラテライト質土壌"
        Me.SprdHen_Sheet1.Cells.Get(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType57.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(7, 2).CellType = TextCellType57
        Me.SprdHen_Sheet1.Cells.Get(7, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdHen_Sheet1.Cells.Get(7, 2).Locked = True
        Me.SprdHen_Sheet1.Cells.Get(7, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType58.WordWrap = True
        Me.SprdHen_Sheet1.Cells.Get(7, 3).CellType = TextCellType58
        Me.SprdHen_Sheet1.Cells.Get(7, 3).Locked = True
        Me.SprdHen_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdHen_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdHen_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdHen_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdHen_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdHen_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdHen_Sheet1.ColumnHeader.Visible = False
        Me.SprdHen_Sheet1.Columns.Get(0).Width = 42.0!
        Me.SprdHen_Sheet1.Columns.Get(1).Width = 103.0!
        Me.SprdHen_Sheet1.Columns.Get(2).Width = 185.0!
        Me.SprdHen_Sheet1.Columns.Get(3).Width = 170.0!
        Me.SprdHen_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdHen_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdHen_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdHen_Sheet1.RowHeader.Visible = False
        Me.SprdHen_Sheet1.Rows.Get(1).Height = 27.0!
        Me.SprdHen_Sheet1.Rows.Get(2).Height = 28.0!
        Me.SprdHen_Sheet1.Rows.Get(3).Height = 28.0!
        Me.SprdHen_Sheet1.Rows.Get(4).Height = 28.0!
        Me.SprdHen_Sheet1.Rows.Get(5).Height = 46.0!
        Me.SprdHen_Sheet1.Rows.Get(6).Height = 22.0!
        Me.SprdHen_Sheet1.Rows.Get(7).Height = 22.0!
        Me.SprdHen_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdHen_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdHen_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(640, 479)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(192, 12)
        Me.LabelControl5.TabIndex = 166
        Me.LabelControl5.Text = "蛇紋岩類の岩質区分と実績のり面勾配"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.CmbKirido)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.CmbKubun)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.CmbHenri)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Location = New System.Drawing.Point(18, 517)
        Me.GroupControl4.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(243, 119)
        Me.GroupControl4.TabIndex = 180
        Me.GroupControl4.Text = "入力"
        '
        'CmbKirido
        '
        Me.CmbKirido.Location = New System.Drawing.Point(107, 87)
        Me.CmbKirido.Name = "CmbKirido"
        Me.CmbKirido.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKirido.Properties.Appearance.Options.UseFont = True
        Me.CmbKirido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKirido.Properties.Items.AddRange(New Object() {" 0 ～ 10", "10 ～ 20", "20 ～"})
        Me.CmbKirido.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKirido.Size = New System.Drawing.Size(118, 18)
        Me.CmbKirido.TabIndex = 167
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(18, 90)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(57, 12)
        Me.LabelControl1.TabIndex = 166
        Me.LabelControl1.Text = "切土高 (m)"
        '
        'CmbKubun
        '
        Me.CmbKubun.Location = New System.Drawing.Point(107, 60)
        Me.CmbKubun.Name = "CmbKubun"
        Me.CmbKubun.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun.Properties.Items.AddRange(New Object() {"1", "2", "Ｍ3、Ｓ3", "Ｍ4，Ｓ4"})
        Me.CmbKubun.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun.Size = New System.Drawing.Size(118, 18)
        Me.CmbKubun.TabIndex = 165
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(19, 63)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl3.TabIndex = 164
        Me.LabelControl3.Text = "岩質区分"
        '
        'CmbHenri
        '
        Me.CmbHenri.Location = New System.Drawing.Point(107, 33)
        Me.CmbHenri.Name = "CmbHenri"
        Me.CmbHenri.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbHenri.Properties.Appearance.Options.UseFont = True
        Me.CmbHenri.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbHenri.Properties.Items.AddRange(New Object() {"塊状", "片状"})
        Me.CmbHenri.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbHenri.Size = New System.Drawing.Size(118, 18)
        Me.CmbHenri.TabIndex = 163
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(19, 36)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(82, 12)
        Me.LabelControl2.TabIndex = 162
        Me.LabelControl2.Text = "片理の発達状況"
        '
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(273, 605)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(248, 28)
        Me.UcKoubai.TabIndex = 181
        Me.UcKoubai.TabStop = False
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
        Me.SBtnKaisetu.Location = New System.Drawing.Point(873, 508)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 217
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'DlgKentou07
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(934, 648)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.PicGraph)
        Me.Controls.Add(Me.SprdHen)
        Me.Controls.Add(Me.SprdKai)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou07"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DlgKentou07"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SprdKai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdKai_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdHen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdHen_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbHenri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents SprdKai As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdKai_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PicGraph As System.Windows.Forms.PictureBox
    Friend WithEvents SprdHen As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdHen_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CmbKirido As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbKubun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbHenri As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
End Class
