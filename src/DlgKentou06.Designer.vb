<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgKentou06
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
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer
        Dim CultureInfo1 As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("ja-JP", False)
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder2 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder3 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder4 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder5 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder6 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder7 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder8 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder9 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder10 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder11 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder12 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder13 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder14 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder15 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder16 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder17 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder18 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder19 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder20 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder21 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder22 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder23 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder24 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder25 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder26 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder27 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder28 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder29 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder30 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder31 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder32 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder33 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder34 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder35 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder36 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder37 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder38 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder39 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder40 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder41 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder42 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder43 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder44 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder45 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder46 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder47 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder48 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder49 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder50 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder51 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder52 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder53 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder54 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder55 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder56 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder57 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder58 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder59 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder60 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder61 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder62 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder63 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim ComplexBorder64 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType24 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType26 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType27 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType29 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType30 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType32 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType33 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType34 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType35 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType36 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.SprdMasado = New FarPoint.Win.Spread.FpSpread
        Me.SprdMasado_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.CmbKubun = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.UcKoubai = New CutPlan.UCKoubaiBox
        Me.CmbKirido = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.SBtnKaisetu = New DevExpress.XtraEditors.SimpleButton
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SprdMasado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprdMasado_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(706, 370)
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
        'SprdMasado
        '
        Me.SprdMasado.AccessibleDescription = "SprdMasado, Sheet1, Row 0, Column 0, 岩盤区分"
        Me.SprdMasado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SprdMasado.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdMasado.HorizontalScrollBar.Name = ""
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
        Me.SprdMasado.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.SprdMasado.HorizontalScrollBar.TabIndex = 14
        Me.SprdMasado.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.SprdMasado.Location = New System.Drawing.Point(12, 39)
        Me.SprdMasado.Name = "SprdMasado"
        Me.SprdMasado.RetainSelectionBlock = False
        Me.SprdMasado.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SprdMasado_Sheet1})
        Me.SprdMasado.Size = New System.Drawing.Size(838, 244)
        Me.SprdMasado.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Sandstorm
        Me.SprdMasado.TabIndex = 152
        Me.SprdMasado.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.SprdMasado.VerticalScrollBar.Name = ""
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
        Me.SprdMasado.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.SprdMasado.VerticalScrollBar.TabIndex = 15
        Me.SprdMasado.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'SprdMasado_Sheet1
        '
        Me.SprdMasado_Sheet1.Reset()
        Me.SprdMasado_Sheet1.SheetName = "Sheet1"
        Me.SprdMasado_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SprdMasado_Sheet1.ColumnCount = 12
        Me.SprdMasado_Sheet1.RowCount = 8
        Me.SprdMasado_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(0, 0).Border = ComplexBorder1
        Me.SprdMasado_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 0).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 0).RowSpan = 2
        Me.SprdMasado_Sheet1.Cells.Get(0, 0).Value = "岩盤区分"
        Me.SprdMasado_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(0, 1).Border = ComplexBorder2
        Me.SprdMasado_Sheet1.Cells.Get(0, 1).ColumnSpan = 6
        Me.SprdMasado_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 1).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 1).Value = "地盤の状況"
        Me.SprdMasado_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(0, 2).Border = ComplexBorder3
        Me.SprdMasado_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 2).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(0, 3).Border = ComplexBorder4
        Me.SprdMasado_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 3).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(0, 4).Border = ComplexBorder5
        Me.SprdMasado_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 4).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(0, 5).Border = ComplexBorder6
        Me.SprdMasado_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 5).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 6).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(0, 6).Border = ComplexBorder7
        Me.SprdMasado_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 6).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(0, 7).Border = ComplexBorder8
        Me.SprdMasado_Sheet1.Cells.Get(0, 7).ColumnSpan = 5
        Me.SprdMasado_Sheet1.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 7).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 7).Value = "のり高とこう配 (m)"
        Me.SprdMasado_Sheet1.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 8).Border = ComplexBorder9
        Me.SprdMasado_Sheet1.Cells.Get(0, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 8).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 9).Border = ComplexBorder10
        Me.SprdMasado_Sheet1.Cells.Get(0, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 9).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 10).Border = ComplexBorder11
        Me.SprdMasado_Sheet1.Cells.Get(0, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 10).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(0, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(0, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(1, 0).Border = ComplexBorder12
        Me.SprdMasado_Sheet1.Cells.Get(1, 0).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(1, 1).Border = ComplexBorder13
        Me.SprdMasado_Sheet1.Cells.Get(1, 1).ColumnSpan = 2
        Me.SprdMasado_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 1).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 1).Value = "従来の岩区分"
        Me.SprdMasado_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(1, 2).Border = ComplexBorder14
        Me.SprdMasado_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 2).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(1, 3).Border = ComplexBorder15
        Me.SprdMasado_Sheet1.Cells.Get(1, 3).ColumnSpan = 2
        Me.SprdMasado_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 3).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 3).Value = "風化状況"
        Me.SprdMasado_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(1, 4).Border = ComplexBorder16
        Me.SprdMasado_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 4).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(1, 5).Border = ComplexBorder17
        Me.SprdMasado_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 5).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 5).Value = "ボーリングコア状況"
        Me.SprdMasado_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 6).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(1, 6).Border = ComplexBorder18
        TextCellType1.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 6).CellType = TextCellType1
        Me.SprdMasado_Sheet1.Cells.Get(1, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 6).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 6).Value = "地山での弾性波速度(P波) km/s"
        Me.SprdMasado_Sheet1.Cells.Get(1, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(1, 7).Border = ComplexBorder19
        Me.SprdMasado_Sheet1.Cells.Get(1, 7).ColumnSpan = 5
        Me.SprdMasado_Sheet1.Cells.Get(1, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SprdMasado_Sheet1.Cells.Get(1, 7).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 7).Value = "0           10            20             30            50"
        Me.SprdMasado_Sheet1.Cells.Get(1, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.SprdMasado_Sheet1.Cells.Get(1, 8).Border = ComplexBorder20
        Me.SprdMasado_Sheet1.Cells.Get(1, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdMasado_Sheet1.Cells.Get(1, 8).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 8).ParseFormatInfo = CType(CultureInfo1.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdMasado_Sheet1.Cells.Get(1, 8).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdMasado_Sheet1.Cells.Get(1, 8).ParseFormatString = "n"
        Me.SprdMasado_Sheet1.Cells.Get(1, 8).Value = 20
        Me.SprdMasado_Sheet1.Cells.Get(1, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.SprdMasado_Sheet1.Cells.Get(1, 9).Border = ComplexBorder21
        Me.SprdMasado_Sheet1.Cells.Get(1, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdMasado_Sheet1.Cells.Get(1, 9).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 9).ParseFormatInfo = CType(CultureInfo1.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdMasado_Sheet1.Cells.Get(1, 9).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdMasado_Sheet1.Cells.Get(1, 9).ParseFormatString = "n"
        Me.SprdMasado_Sheet1.Cells.Get(1, 9).Value = 30
        Me.SprdMasado_Sheet1.Cells.Get(1, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.SprdMasado_Sheet1.Cells.Get(1, 10).Border = ComplexBorder22
        Me.SprdMasado_Sheet1.Cells.Get(1, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.SprdMasado_Sheet1.Cells.Get(1, 10).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(1, 10).ParseFormatInfo = CType(CultureInfo1.NumberFormat.Clone, System.Globalization.NumberFormatInfo)
        CType(Me.SprdMasado_Sheet1.Cells.Get(1, 10).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.SprdMasado_Sheet1.Cells.Get(1, 10).ParseFormatString = "n"
        Me.SprdMasado_Sheet1.Cells.Get(1, 10).Value = 50
        Me.SprdMasado_Sheet1.Cells.Get(1, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.SprdMasado_Sheet1.Cells.Get(1, 11).Border = ComplexBorder23
        Me.SprdMasado_Sheet1.Cells.Get(1, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(1, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.SprdMasado_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(2, 0).Border = ComplexBorder24
        Me.SprdMasado_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 0).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 0).Value = "まさ状風化岩"
        Me.SprdMasado_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 1).Border = ComplexBorder25
        Me.SprdMasado_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 1).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 1).Value = "D"
        Me.SprdMasado_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 2).Border = ComplexBorder26
        TextCellType2.Multiline = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 2).CellType = TextCellType2
        Me.SprdMasado_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 2).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 2).Value = "DL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DH"
        Me.SprdMasado_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 3).Border = ComplexBorder27
        Me.SprdMasado_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 3).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 3).Value = "土砂状岩"
        Me.SprdMasado_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 4).Border = ComplexBorder28
        Me.SprdMasado_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 4).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 4).Value = "まさ"
        Me.SprdMasado_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 5).Border = ComplexBorder29
        Me.SprdMasado_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 5).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 5).Value = "砂状"
        Me.SprdMasado_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 6).Border = ComplexBorder30
        Me.SprdMasado_Sheet1.Cells.Get(2, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 6).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 6).Value = "0.4 ～ 1.1"
        Me.SprdMasado_Sheet1.Cells.Get(2, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType3.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 7).CellType = TextCellType3
        Me.SprdMasado_Sheet1.Cells.Get(2, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 7).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(2, 7).Value = "1.0 ～ 1.2"
        Me.SprdMasado_Sheet1.Cells.Get(2, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType4.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 8).CellType = TextCellType4
        Me.SprdMasado_Sheet1.Cells.Get(2, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 8).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(2, 8).Value = "1.2 ～ 1.5"
        Me.SprdMasado_Sheet1.Cells.Get(2, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType5.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 9).CellType = TextCellType5
        Me.SprdMasado_Sheet1.Cells.Get(2, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 9).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(2, 9).Value = "1.5 ～ 1.8"
        Me.SprdMasado_Sheet1.Cells.Get(2, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType6.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 10).CellType = TextCellType6
        Me.SprdMasado_Sheet1.Cells.Get(2, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 10).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(2, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType7.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(2, 11).CellType = TextCellType7
        Me.SprdMasado_Sheet1.Cells.Get(2, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(2, 11).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(2, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(3, 0).Border = ComplexBorder31
        Me.SprdMasado_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 0).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 0).Value = "風化花崗岩"
        Me.SprdMasado_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 1).Border = ComplexBorder32
        Me.SprdMasado_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 1).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 1).RowSpan = 3
        Me.SprdMasado_Sheet1.Cells.Get(3, 1).Value = "C"
        Me.SprdMasado_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 2).Border = ComplexBorder33
        Me.SprdMasado_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 2).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 2).Value = "CL"
        Me.SprdMasado_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 3).Border = ComplexBorder34
        Me.SprdMasado_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 3).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 3).Value = "極軟岩"
        Me.SprdMasado_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 4).Border = ComplexBorder35
        TextCellType8.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 4).CellType = TextCellType8
        Me.SprdMasado_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdMasado_Sheet1.Cells.Get(3, 4).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 4).Value = "まさに近くなった岩で、割れ目の少ないものおよび割れ目が密集した岩。"
        Me.SprdMasado_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 5).Border = ComplexBorder36
        Me.SprdMasado_Sheet1.Cells.Get(3, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 5).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 5).Value = "砂状～細片状"
        Me.SprdMasado_Sheet1.Cells.Get(3, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 6).Border = ComplexBorder37
        Me.SprdMasado_Sheet1.Cells.Get(3, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 6).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 6).Value = "1.1 ～ 1.5"
        Me.SprdMasado_Sheet1.Cells.Get(3, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType9.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 7).CellType = TextCellType9
        Me.SprdMasado_Sheet1.Cells.Get(3, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 7).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(3, 7).Value = "0.6 ～ 0.8"
        Me.SprdMasado_Sheet1.Cells.Get(3, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType10.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 8).CellType = TextCellType10
        Me.SprdMasado_Sheet1.Cells.Get(3, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 8).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(3, 8).Value = "0.8 ～ 1.0"
        Me.SprdMasado_Sheet1.Cells.Get(3, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType11.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 9).CellType = TextCellType11
        Me.SprdMasado_Sheet1.Cells.Get(3, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 9).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(3, 9).Value = "1.0 ～ 1.2"
        Me.SprdMasado_Sheet1.Cells.Get(3, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType12.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 10).CellType = TextCellType12
        Me.SprdMasado_Sheet1.Cells.Get(3, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 10).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(3, 10).Value = "1.2 ～ 1.5"
        Me.SprdMasado_Sheet1.Cells.Get(3, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType13.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(3, 11).CellType = TextCellType13
        Me.SprdMasado_Sheet1.Cells.Get(3, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(3, 11).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(3, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(4, 0).Border = ComplexBorder38
        Me.SprdMasado_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 0).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 0).Value = "弱風化花崗岩"
        Me.SprdMasado_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 1).Border = ComplexBorder39
        Me.SprdMasado_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 1).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 2).Border = ComplexBorder40
        Me.SprdMasado_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 2).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 2).Value = "CM"
        Me.SprdMasado_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 3).Border = ComplexBorder41
        Me.SprdMasado_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 3).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 3).Value = "軟岩"
        Me.SprdMasado_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 4).Border = ComplexBorder42
        TextCellType14.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 4).CellType = TextCellType14
        Me.SprdMasado_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdMasado_Sheet1.Cells.Get(4, 4).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 4).Value = "岩芯まで黄褐色に変質した岩。節理が発達する。"
        Me.SprdMasado_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 5).Border = ComplexBorder43
        Me.SprdMasado_Sheet1.Cells.Get(4, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 5).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 5).Value = "角レキ状～短棒状"
        Me.SprdMasado_Sheet1.Cells.Get(4, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 6).Border = ComplexBorder44
        Me.SprdMasado_Sheet1.Cells.Get(4, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 6).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 6).Value = "1.5 ～ 2.3"
        Me.SprdMasado_Sheet1.Cells.Get(4, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType15.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 7).CellType = TextCellType15
        Me.SprdMasado_Sheet1.Cells.Get(4, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 7).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(4, 7).Value = "0.4 ～ 0.6"
        Me.SprdMasado_Sheet1.Cells.Get(4, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType16.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 8).CellType = TextCellType16
        Me.SprdMasado_Sheet1.Cells.Get(4, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 8).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(4, 8).Value = "0.6 ～ 0.8"
        Me.SprdMasado_Sheet1.Cells.Get(4, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType17.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 9).CellType = TextCellType17
        Me.SprdMasado_Sheet1.Cells.Get(4, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 9).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(4, 9).Value = "0.8 ～ 1.0"
        Me.SprdMasado_Sheet1.Cells.Get(4, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType18.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 10).CellType = TextCellType18
        Me.SprdMasado_Sheet1.Cells.Get(4, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 10).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(4, 10).Value = "1.0 ～ 1.2"
        Me.SprdMasado_Sheet1.Cells.Get(4, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType19.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(4, 11).CellType = TextCellType19
        Me.SprdMasado_Sheet1.Cells.Get(4, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(4, 11).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(4, 11).Value = "1.2 ～ 1.5"
        Me.SprdMasado_Sheet1.Cells.Get(4, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(5, 0).Border = ComplexBorder45
        Me.SprdMasado_Sheet1.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 0).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 0).RowSpan = 3
        Me.SprdMasado_Sheet1.Cells.Get(5, 0).Value = "未風化花崗岩"
        Me.SprdMasado_Sheet1.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 1).Border = ComplexBorder46
        Me.SprdMasado_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 1).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 2).Border = ComplexBorder47
        Me.SprdMasado_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 2).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 2).Value = "CH"
        Me.SprdMasado_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 3).Border = ComplexBorder48
        Me.SprdMasado_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 3).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 3).RowSpan = 3
        Me.SprdMasado_Sheet1.Cells.Get(5, 3).Value = "硬岩"
        Me.SprdMasado_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 4).Border = ComplexBorder49
        TextCellType20.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 4).CellType = TextCellType20
        Me.SprdMasado_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdMasado_Sheet1.Cells.Get(5, 4).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 4).RowSpan = 3
        Me.SprdMasado_Sheet1.Cells.Get(5, 4).Value = "大部分が新鮮な岩塊から成り、塊状に節理が発達する。"
        Me.SprdMasado_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 5).Border = ComplexBorder50
        Me.SprdMasado_Sheet1.Cells.Get(5, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 5).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 5).RowSpan = 3
        Me.SprdMasado_Sheet1.Cells.Get(5, 5).Value = "棒状"
        Me.SprdMasado_Sheet1.Cells.Get(5, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 6).Border = ComplexBorder51
        Me.SprdMasado_Sheet1.Cells.Get(5, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 6).Locked = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 6).RowSpan = 3
        Me.SprdMasado_Sheet1.Cells.Get(5, 6).Value = "2.3以上"
        Me.SprdMasado_Sheet1.Cells.Get(5, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType21.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 7).CellType = TextCellType21
        Me.SprdMasado_Sheet1.Cells.Get(5, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 7).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(5, 7).RowSpan = 3
        Me.SprdMasado_Sheet1.Cells.Get(5, 7).Value = "0.3 ～ 0.4"
        Me.SprdMasado_Sheet1.Cells.Get(5, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType22.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 8).CellType = TextCellType22
        Me.SprdMasado_Sheet1.Cells.Get(5, 8).ColumnSpan = 2
        Me.SprdMasado_Sheet1.Cells.Get(5, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 8).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(5, 8).RowSpan = 3
        Me.SprdMasado_Sheet1.Cells.Get(5, 8).Value = "0.4 ～ 0.6"
        Me.SprdMasado_Sheet1.Cells.Get(5, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType23.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 9).CellType = TextCellType23
        Me.SprdMasado_Sheet1.Cells.Get(5, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 9).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(5, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType24.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 10).CellType = TextCellType24
        Me.SprdMasado_Sheet1.Cells.Get(5, 10).ColumnSpan = 2
        Me.SprdMasado_Sheet1.Cells.Get(5, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 10).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(5, 10).RowSpan = 3
        Me.SprdMasado_Sheet1.Cells.Get(5, 10).Value = "0.6 ～ 0.8"
        Me.SprdMasado_Sheet1.Cells.Get(5, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType25.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(5, 11).CellType = TextCellType25
        Me.SprdMasado_Sheet1.Cells.Get(5, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(5, 11).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(5, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(6, 0).Border = ComplexBorder52
        Me.SprdMasado_Sheet1.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 1).Border = ComplexBorder53
        Me.SprdMasado_Sheet1.Cells.Get(6, 1).ColumnSpan = 2
        Me.SprdMasado_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 1).Value = "B"
        Me.SprdMasado_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 2).Border = ComplexBorder54
        Me.SprdMasado_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 3).Border = ComplexBorder55
        Me.SprdMasado_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 4).Border = ComplexBorder56
        TextCellType26.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(6, 4).CellType = TextCellType26
        Me.SprdMasado_Sheet1.Cells.Get(6, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdMasado_Sheet1.Cells.Get(6, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 5).Border = ComplexBorder57
        Me.SprdMasado_Sheet1.Cells.Get(6, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 6).Border = ComplexBorder58
        Me.SprdMasado_Sheet1.Cells.Get(6, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType27.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(6, 7).CellType = TextCellType27
        Me.SprdMasado_Sheet1.Cells.Get(6, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 7).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(6, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType28.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(6, 8).CellType = TextCellType28
        Me.SprdMasado_Sheet1.Cells.Get(6, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 8).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(6, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType29.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(6, 9).CellType = TextCellType29
        Me.SprdMasado_Sheet1.Cells.Get(6, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 9).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(6, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType30.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(6, 10).CellType = TextCellType30
        Me.SprdMasado_Sheet1.Cells.Get(6, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 10).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(6, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType31.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(6, 11).CellType = TextCellType31
        Me.SprdMasado_Sheet1.Cells.Get(6, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(6, 11).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(6, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.SprdMasado_Sheet1.Cells.Get(7, 0).Border = ComplexBorder59
        Me.SprdMasado_Sheet1.Cells.Get(7, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 1).ColumnSpan = 2
        Me.SprdMasado_Sheet1.Cells.Get(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 1).Value = "A"
        Me.SprdMasado_Sheet1.Cells.Get(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 2).Border = ComplexBorder60
        Me.SprdMasado_Sheet1.Cells.Get(7, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 3).Border = ComplexBorder61
        Me.SprdMasado_Sheet1.Cells.Get(7, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 4).Border = ComplexBorder62
        TextCellType32.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(7, 4).CellType = TextCellType32
        Me.SprdMasado_Sheet1.Cells.Get(7, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SprdMasado_Sheet1.Cells.Get(7, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 5).Border = ComplexBorder63
        Me.SprdMasado_Sheet1.Cells.Get(7, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 6).Border = ComplexBorder64
        Me.SprdMasado_Sheet1.Cells.Get(7, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType33.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(7, 7).CellType = TextCellType33
        Me.SprdMasado_Sheet1.Cells.Get(7, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 7).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(7, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType34.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(7, 8).CellType = TextCellType34
        Me.SprdMasado_Sheet1.Cells.Get(7, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 8).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(7, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType35.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(7, 9).CellType = TextCellType35
        Me.SprdMasado_Sheet1.Cells.Get(7, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 9).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(7, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType36.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(7, 10).CellType = TextCellType36
        Me.SprdMasado_Sheet1.Cells.Get(7, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 10).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(7, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType37.WordWrap = True
        Me.SprdMasado_Sheet1.Cells.Get(7, 11).CellType = TextCellType37
        Me.SprdMasado_Sheet1.Cells.Get(7, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SprdMasado_Sheet1.Cells.Get(7, 11).Locked = False
        Me.SprdMasado_Sheet1.Cells.Get(7, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMasado_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMasado_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdMasado_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMasado_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdMasado_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMasado_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderSandstorm"
        Me.SprdMasado_Sheet1.ColumnHeader.Visible = False
        Me.SprdMasado_Sheet1.Columns.Get(0).Width = 84.0!
        Me.SprdMasado_Sheet1.Columns.Get(1).Width = 38.0!
        Me.SprdMasado_Sheet1.Columns.Get(2).Width = 40.0!
        Me.SprdMasado_Sheet1.Columns.Get(3).Width = 62.0!
        Me.SprdMasado_Sheet1.Columns.Get(4).Width = 131.0!
        Me.SprdMasado_Sheet1.Columns.Get(5).Width = 106.0!
        Me.SprdMasado_Sheet1.Columns.Get(6).Width = 80.0!
        Me.SprdMasado_Sheet1.Columns.Get(7).Width = 59.0!
        Me.SprdMasado_Sheet1.Columns.Get(8).Width = 59.0!
        Me.SprdMasado_Sheet1.Columns.Get(9).Width = 59.0!
        Me.SprdMasado_Sheet1.Columns.Get(10).Width = 59.0!
        Me.SprdMasado_Sheet1.Columns.Get(11).Width = 59.0!
        Me.SprdMasado_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.SprdMasado_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMasado_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderSandstorm"
        Me.SprdMasado_Sheet1.RowHeader.Visible = False
        Me.SprdMasado_Sheet1.Rows.Get(0).Height = 23.0!
        Me.SprdMasado_Sheet1.Rows.Get(1).Height = 44.0!
        Me.SprdMasado_Sheet1.Rows.Get(2).Height = 29.0!
        Me.SprdMasado_Sheet1.Rows.Get(3).Height = 49.0!
        Me.SprdMasado_Sheet1.Rows.Get(4).Height = 37.0!
        Me.SprdMasado_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.SprdMasado_Sheet1.SheetCornerStyle.Parent = "CornerSandstorm"
        Me.SprdMasado_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(352, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(147, 12)
        Me.LabelControl1.TabIndex = 151
        Me.LabelControl1.Text = "まさ土に対する標準のり面勾配"
        '
        'CmbKubun
        '
        Me.CmbKubun.Location = New System.Drawing.Point(84, 33)
        Me.CmbKubun.Name = "CmbKubun"
        Me.CmbKubun.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKubun.Properties.Appearance.Options.UseFont = True
        Me.CmbKubun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKubun.Properties.Items.AddRange(New Object() {"まさ状風化岩", "風化花崗岩", "弱風化花崗岩", "未風化花崗岩"})
        Me.CmbKubun.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKubun.Size = New System.Drawing.Size(118, 18)
        Me.CmbKubun.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(14, 36)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl2.TabIndex = 148
        Me.LabelControl2.Text = "岩盤区分"
        '
        'UcKoubai
        '
        Me.UcKoubai.Location = New System.Drawing.Point(251, 360)
        Me.UcKoubai.Name = "UcKoubai"
        Me.UcKoubai.Size = New System.Drawing.Size(248, 31)
        Me.UcKoubai.TabIndex = 147
        Me.UcKoubai.TabStop = False
        '
        'CmbKirido
        '
        Me.CmbKirido.Location = New System.Drawing.Point(84, 60)
        Me.CmbKirido.Name = "CmbKirido"
        Me.CmbKirido.Properties.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CmbKirido.Properties.Appearance.Options.UseFont = True
        Me.CmbKirido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbKirido.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbKirido.Size = New System.Drawing.Size(118, 18)
        Me.CmbKirido.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(14, 63)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(57, 12)
        Me.LabelControl3.TabIndex = 153
        Me.LabelControl3.Text = "切土高 (m)"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.CmbKirido)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.CmbKubun)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 301)
        Me.GroupControl4.LookAndFeel.SkinName = "Caramel"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(229, 90)
        Me.GroupControl4.TabIndex = 181
        Me.GroupControl4.Text = "入力"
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
        Me.SBtnKaisetu.Location = New System.Drawing.Point(797, 300)
        Me.SBtnKaisetu.Name = "SBtnKaisetu"
        Me.SBtnKaisetu.Size = New System.Drawing.Size(49, 22)
        Me.SBtnKaisetu.TabIndex = 216
        Me.SBtnKaisetu.TabStop = False
        Me.SBtnKaisetu.Text = "解説"
        '
        'DlgKentou06
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(864, 408)
        Me.Controls.Add(Me.SBtnKaisetu)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.SprdMasado)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.UcKoubai)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgKentou06"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DlgKentou06"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SprdMasado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprdMasado_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKubun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbKirido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents SprdMasado As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SprdMasado_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbKubun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents UcKoubai As CutPlan.UCKoubaiBox
    Friend WithEvents CmbKirido As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SBtnKaisetu As DevExpress.XtraEditors.SimpleButton
End Class
