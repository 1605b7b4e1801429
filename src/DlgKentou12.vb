''' <summary>
''' Modal dialog that edits a private copy of a CDataJyouken12 judgement condition through three
''' combo boxes, and writes that copy back to the caller's object only when closed with OK. ShowForm
''' copies the caller's data in, and the Load handler pushes it into the controls while IsLoad is
''' set. Each combo change then updates the copy, refreshes the Koubai control, recolours the two
''' spread grids in SetCtrlColor and redraws the preview image in setImageData. When Kubun1 index is
''' 2, Kubun2 is disabled and cleared and its grid is greyed.
''' </summary>
Public Class DlgKentou12

    ''' <summary>
    ''' Index into HanteiTypeTBL for the window title; it is also passed on to the explanation
    ''' dialog.
    ''' </summary>
    Private m_hanteityep As Integer     '判定条件（引数）

    Private mJyouken As New CDataJyouken12   '判定条件

    ''' <summary>
    ''' True only while Load assigns the combo indices, so the SelectedIndexChanged handlers exit at
    ''' once instead of writing back into mJyouken and redrawing the image on each assignment.
    ''' </summary>
    Private IsLoad As Boolean

    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken12)
        Me.m_hanteityep = hanteityep
        ' Editing a copy leaves the caller's mdata untouched if the dialog is cancelled or closed.
        mJyouken.Copy(mdata)

        Me.ShowDialog()

        '…（実行処理）
        'DialogResult.OKならば，必要なコレクションを親フォームに返す
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            mdata.Copy(mJyouken)
        End If

    End Sub

    'OK_Buttonをクリックした時の処理 （System.EventArgs が必要）
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim mCol As CDataJyouken12 = mJyouken
        ' OK is refused while GetKoubai returns an empty string; DialogResult stays unset, so the
        ' dialog remains open.
        If mCol.GetKoubai() = "" Then
            Call AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Exit Sub
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    '  Cancel_Buttonをクリックした時の処理 （System.EventArgs が必要）
    '  …サンプルでは，特別な処理を行っていません
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub setImageData()

        '念のため、イメージを先に破棄する
        If Me.PictureBox1.Image IsNot Nothing Then
            ' The previous image is disposed before each redraw so repeated combo changes do not
            ' pile up undisposed images.
            Me.PictureBox1.Image.Dispose()
            Me.PictureBox1.Image = Nothing
        End If

        Dim filepath As String

        ' The preview is drawn to a file from the current three indices, so it must be redrawn
        ' whenever any of them changes.
        filepath = DrawMetaFile_08(0.76, mJyouken.Kubun1Index, _
                                    mJyouken.Kubun2Index, mJyouken.KiridoIndex)

        '指定したファイルを読み込む
        Dim r As New System.IO.MemoryStream(System.IO.File.ReadAllBytes(filepath))

        'Streamの読み込み
        Me.PictureBox1.Image = System.Drawing.Image.FromStream(r)

        'ファイル削除
        DeleteMetafile()

    End Sub

    Private Sub DlgKentou12_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        IsLoad = True

        'データを表示
        CmbKubun1.SelectedIndex = mJyouken.Kubun1Index
        CmbKubun2.SelectedIndex = mJyouken.Kubun2Index
        CmbKirido.SelectedIndex = mJyouken.KiridoIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai())
        ' Applies on load the same rule the Kubun1 handler enforces: index 2 disables Kubun2.
        CmbKubun2.Enabled = (mJyouken.Kubun1Index <> 2)
        SetCtrlColor()

        'タイトル設定
        Me.Text = HanteiTypeTBL(Me.m_hanteityep).HanteiMeisyou

        '画像表示
        Call setImageData()
        ' Cleared so later user selections reach the handlers.
        IsLoad = False
    End Sub

    Private Sub CmbKubun1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbKubun1.SelectedIndexChanged
        If IsLoad Then Exit Sub
        mJyouken.Kubun1Index = CmbKubun1.SelectedIndex
        If CmbKubun1.SelectedIndex = 2 Then
            '区分２は無効にする
            CmbKubun2.Enabled = False
            ' If the index was not already -1, this raises CmbKubun2_SelectedIndexChanged, which
            ' stores -1 in Kubun2Index and refreshes Koubai, colours and image before this handler
            ' does so again.
            CmbKubun2.SelectedIndex = -1
        Else
            CmbKubun2.Enabled = True
        End If
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai())

        SetCtrlColor()

        '画像表示
        Call setImageData()
    End Sub

    Private Sub CmbKubun2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbKubun2.SelectedIndexChanged
        If IsLoad Then Exit Sub
        mJyouken.Kubun2Index = CmbKubun2.SelectedIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai())
        SetCtrlColor()

        '画像表示
        Call setImageData()
    End Sub

    Private Sub CmbKirido_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbKirido.SelectedIndexChanged
        If IsLoad Then Exit Sub
        mJyouken.KiridoIndex = CmbKirido.SelectedIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai())
        SetCtrlColor()

        '画像表示
        Call setImageData()
    End Sub


    Private Sub SetCtrlColor()

        ' Kubun1 data rows start at row 2, so combo index i highlights row i+2 (index 0 gives row
        ' 2, index 2 gives row 4); column 0 is left as is.
        Me.SprdKubun1.Sheets(0).Cells(2, 1, Me.SprdKubun1.Sheets(0).RowCount - 1, Me.SprdKubun1.Sheets(0).ColumnCount - 1).BackColor = Color.White
        If mJyouken.Kubun1Index <> -1 Then
            Me.SprdKubun1.Sheets(0).Cells(mJyouken.Kubun1Index + 2, 1, _
                                         mJyouken.Kubun1Index + 2, Me.SprdKubun1.Sheets(0).ColumnCount - 1).BackColor = SPREAD_BACKCOLOR_SELECT
        End If

        ' Kubun2 data rows start at row 3, so index i maps to row i+3. Header rows 0 to 2 and
        ' column 0 are recoloured below depending on the Kubun1 choice.
        Me.SprdKubun2.Sheets(0).Cells(3, 1, Me.SprdKubun2.Sheets(0).RowCount - 1, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = Color.White
        If mJyouken.Kubun1Index = 2 Then
            ' With Kubun1 index 2, the grid is disabled, its headers take the control colour,
            ' locked text turns grey and no row is highlighted.
            Me.SprdKubun2.Enabled = False

            Me.SprdKubun2.Sheets(0).Cells(0, 0, Me.SprdKubun2.Sheets(0).RowCount - 1, 0).BackColor = Color.FromKnownColor(KnownColor.Control)

            Me.SprdKubun2.Sheets(0).Cells(0, 1, 0, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdKubun2.Sheets(0).Cells(1, 1, 1, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = Color.FromKnownColor(KnownColor.Control)

            Me.SprdKubun2.Sheets(0).Cells(1, 2, 1, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdKubun2.Sheets(0).Cells(2, 0, 2, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = Color.FromKnownColor(KnownColor.Control)

            Me.SprdKubun2.ActiveSheet.LockForeColor = Color.Gray
        Else
            Me.SprdKubun2.Enabled = True

            Me.SprdKubun2.Sheets(0).Cells(0, 0, Me.SprdKubun2.Sheets(0).RowCount - 1, 0).BackColor = SPREAD_HEADERCOLOR

            Me.SprdKubun2.Sheets(0).Cells(0, 1, 0, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = SPREAD_HEADERCOLOR

            Me.SprdKubun2.Sheets(0).Cells(1, 1, 1, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = SPREAD_HEADERCOLOR
            Me.SprdKubun2.Sheets(0).Cells(1, 2, 1, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = SPREAD_HEADERCOLOR
            Me.SprdKubun2.Sheets(0).Cells(2, 0, 2, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = SPREAD_HEADERCOLOR

            ' A Kubun2Index of -1 (no selection, as set when Kubun1 was index 2) highlights no
            ' row.
            If mJyouken.Kubun2Index <> -1 Then
                Me.SprdKubun2.Sheets(0).Cells(mJyouken.Kubun2Index + 3, 1, _
                                             mJyouken.Kubun2Index + 3, Me.SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = SPREAD_BACKCOLOR_SELECT
            End If

            Me.SprdKubun2.ActiveSheet.LockForeColor = Color.Black

        End If
    End Sub


    Private Sub SBtnKaisetu_Click(sender As System.Object, e As System.EventArgs) Handles SBtnKaisetu.Click
        ' The explanation dialog gets the same judgement type, and is closed and disposed once its
        ' ShowForm returns.
        Dim dlgRefKentouKaisetu As New RefKentouKaisetu
        dlgRefKentouKaisetu.ShowForm(Me.m_hanteityep)
        dlgRefKentouKaisetu.Close()
        dlgRefKentouKaisetu.Dispose()
    End Sub
End Class
