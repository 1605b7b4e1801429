''' <summary>
''' 出力設定ダイアログ
''' </summary>
Public Class DlgPrintOption
    ''' <summary>
    ''' Points at the caller's settings object; the event handlers write each change into it as soon
    ''' as the user makes it, not only when OK is pressed.
    ''' </summary>
    Private mPrintoption As CDataPrintOption
    ''' <summary>
    ''' Set True only by a successful OK click, and becomes ShowForm's return value.
    ''' </summary>
    Private IsOK As Boolean

    ''' <summary>
    ''' 表示設定クラスのフォーム表示
    ''' </summary>
    ''' <param name="data">表示設定用データ</param>
    ''' <returns>Boolean　</returns>
    Public Function ShowForm(ByVal data As CDataPrintOption) As Boolean
        ' Reset on every call, so closing by Cancel or the window's close box returns False.
        IsOK = False
        '画面を表示
        mPrintoption = data
        ' Blocks until Close is called; the Load handler runs inside this call and reads
        ' mPrintoption, so it must be assigned before this line.
        Me.ShowDialog()
        ' 画面で設定した値をセット
        data = mPrintoption
        ShowForm = IsOK
    End Function

    ''' <summary>
    ''' OKボタン押下
    ''' </summary>
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        'データチェック
        If CheckData() = False Then
            ' The dialog stays open so the user can correct the input.
            AppMessageBox("入力データが間違っています。確認してください。", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Must be set before Close, because ShowForm reads it once ShowDialog returns.
        IsOK = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' 画面入力チェック
    ''' </summary>
    Private Function CheckData() As Boolean
        CheckData = False
        CheckData = True
    End Function

    ''' <summary>
    ''' ダイアログクローズ
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Leaves IsOK False, but edits already written to mPrintoption by the change handlers stay
        ' there.
        Me.Close()
    End Sub

    ''' <summary>
    ''' ページ番号位置設定
    ''' </summary>
    Private Sub CmbPagePos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPagePos.SelectedIndexChanged
        'プレビュー状の番号位置変更
        Call SetCtrlPagePrintoutPageNo()

        ' Stores the same 0–5 index that SetCtrlPagePrintoutPageNo maps to a corner, e.g. 4 means
        ' bottom centre.
        mPrintoption.pagePosition = CmbPagePos.SelectedIndex
    End Sub

    ''' <summary>
    ''' ラベルの配置位置を揃える
    ''' </summary>
    Private Sub SetCtrlPagePrintoutPageNo()
        'プレビュー状の番号位置変更
        Select Case CmbPagePos.SelectedIndex
            ' An index outside 0–5, such as -1 when nothing is selected, matches no case and
            ' leaves the label's alignment unchanged.
            Case 0  '右上
                LblPreviewNo.TextAlign = ContentAlignment.TopRight
            Case 1  '中央上
                LblPreviewNo.TextAlign = ContentAlignment.TopCenter
            Case 2  '左上
                LblPreviewNo.TextAlign = ContentAlignment.TopLeft
            Case 3  '右下
                LblPreviewNo.TextAlign = ContentAlignment.BottomRight
            Case 4  '中央下
                LblPreviewNo.TextAlign = ContentAlignment.BottomCenter
            Case 5  '左下
                LblPreviewNo.TextAlign = ContentAlignment.BottomLeft
        End Select
        ' An empty box previews "1", the same default txtPageNo_LostFocus stores.
        If txtPageNo.Text = "" Then
            LblPreviewNo.Text = "1"
        Else
            LblPreviewNo.Text = txtPageNo.Text
        End If
    End Sub

    ''' <summary>
    ''' ページ番号出力可否の設定
    ''' </summary>
    ''' <param name="flag">出力可否（true:可  false:不可)</param>
    Private Sub SetCtrlPagePrintoutEnabled(ByVal flag As Boolean)
        LblPagePos.Enabled = flag
        CmbPagePos.Enabled = flag
        LblStartPageNo.Enabled = flag
        txtPageNo.Enabled = flag
        LblPreviewNo.Enabled = flag
        If flag Then
            ' A white paper shows that page numbering is on, and the system control colour shows
            ' that it is off.
            PicPaper.BackColor = Color.White
        Else
            PicPaper.BackColor = Color.FromKnownColor(KnownColor.Control)
        End If
        LblPreviewNo.BackColor = PicPaper.BackColor

        'プレビュー状の番号位置変更
        Call SetCtrlPagePrintoutPageNo()

    End Sub

    ''' <summary>
    ''' ページ番号出力チェックイベント
    ''' </summary>
    Private Sub ChkPage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkPage.CheckedChanged
        ' Reads Checked late-bound through the Object sender, which here is ChkPage.
        Call SetCtrlPagePrintoutEnabled(sender.Checked)
        mPrintoption.IsPage = sender.Checked

    End Sub

    ''' <summary>
    ''' ダイアログ初期化
    ''' </summary>
    Private Sub DlgPrintOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ページ番号設定を復元
        Call SetCtrlPagePrintoutEnabled(mPrintoption.IsPage)
        ChkHyoushi.Checked = mPrintoption.IsHyoushi
        ' CheckedChanged fires only if this differs from the control's current state, so the
        ' earlier explicit call sets the enabled state either way.
        ChkPage.Checked = mPrintoption.IsPage
        ' Raises SelectedIndexChanged when the index changes, which refreshes the preview and
        ' writes the same value back.
        CmbPagePos.SelectedIndex = mPrintoption.pagePosition
        ' Setting Text does not raise LostFocus, so the preview is refreshed by the call at the
        ' end of Load.
        txtPageNo.Text = mPrintoption.startpageNo
        ChkSoukatuReport.Checked = mPrintoption.IsSoukatuReport
        ChkHyoushi.Checked = mPrintoption.IsHyoushi

        'ページ番号設定を復元
        Call SetCtrlPagePrintoutPageNo()

    End Sub

    ''' <summary>
    ''' ページ番号開始ページ番号
    ''' </summary>
    Private Sub txtPageNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPageNo.LostFocus
        'プレビュー状の番号位置変更
        Call SetCtrlPagePrintoutPageNo()

        ' Clearing the box and leaving it stores 1 and puts "1" back in the box.
        If txtPageNo.Text <> "" Then
            mPrintoption.startpageNo = txtPageNo.Text
        Else
            mPrintoption.startpageNo = 1
            txtPageNo.Text = mPrintoption.startpageNo
        End If

    End Sub

    ''' <summary>
    ''' 総括表の出力可否設定
    ''' </summary>
    Private Sub ChkSoukatuReport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSoukatuReport.CheckedChanged
        ' Written immediately, so the change persists in the caller's object even after Cancel.
        mPrintoption.IsSoukatuReport = sender.Checked
    End Sub

    ''' <summary>
    ''' 表紙の出力可否設定
    ''' </summary>
    Private Sub ChkHyoushi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkHyoushi.CheckedChanged
        ' Takes effect at once in mPrintoption, like the other check boxes.
        mPrintoption.IsHyoushi = sender.Checked
    End Sub

End Class
