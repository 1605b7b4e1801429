' A modal dialog edits a working copy of condition data. ShowForm records the pattern number,
' copies the caller's data into mJyouken and shows the dialog. Load fills the category combo and
' slope control from that copy and titles the window from the pattern table. Category changes
' update the copy and highlight a spreadsheet row, and the caller's data receives the edits only
' on OK.
Option Explicit On

Public Class DlgKentou11

    Private m_hanteityep As Integer         '抽出パターン番号

    Private mJyouken As New CDataJyouken11  '条件データのローカルコピー用


    '----------<Public SUB>----------------------------------------
    '　機能：ダイアログのメイン処理
    '　引数：I/ hantei   :判定種類
    '　　　：I/O mdata   :条件データクラス
    '　備考：データの設定を行った上、ダイアログの戻り値によって処理を行う
    '-------------------------------------------------------------
    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken11)

        '番号記録（照会処理にて使用する）
        m_hanteityep = hanteityep

        ' Edits go to this copy, so a cancelled dialog leaves the caller's object unchanged.
        mJyouken.Copy(mdata)

        '----<ダイアログ表示>----
        Me.ShowDialog()

        'OKの時はデータを戻す
        If DialogResult = Windows.Forms.DialogResult.OK Then

            mdata.Copy(mJyouken)


        End If 'DialogResult = Windows.Forms.DialogResult.OK

    End Sub


    '-------------------------------------------------------------------
    '　機能：OKボタン_クリック時処理 'チェック追加時
    '　引数：ボタンに設定されたオブジェクト情報,クリックされた時のイベント()
    '　備考：
    '-------------------------------------------------------------------
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' OK is refused while the slope text is empty, and the dialog then stays open.
        If mJyouken.GetKoubai() = "" Then
            AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Exit Sub
        End If

        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    '-------------------------------------------------------------------
    '　機能：キャンセルボタン_クリック時処理
    '　引数：ボタンに設定されたオブジェクト情報,クリックされた時のイベント()
    '　備考：
    '-------------------------------------------------------------------
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    '------------------------------------------------------------------
    '　機能：ダイアログ_ロード時処理
    '　引数：ダイアログのオブジェクト情報,ロード時のイベント
    '　備考：
    '------------------------------------------------------------------
    Private Sub DlgKentou11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '土質の区分
        CmbKubun.SelectedIndex = mJyouken.KubunIndex

        '勾配
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai())

        ' This relies on ShowForm having set m_hanteityep before ShowDialog raised Load.
        Me.Text = basTable.HanteiTypeTBL(m_hanteityep).HanteiMeisyou

    End Sub

    Private Sub CmbKubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKubun.SelectedIndexChanged

        '土質の区分
        mJyouken.KubunIndex = CmbKubun.SelectedIndex

        ' The slope shown is re-derived from the newly chosen category.
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai())

        'スプレットに色設定
        SprdShirasu.Sheets(0).Cells(1, 0, SprdShirasu.Sheets(0).RowCount - 1, SprdShirasu.Sheets(0).ColumnCount - 1).BackColor = Color.White
        ' Row 0 is never recoloured, and category index k maps to row k+1, so index 2 highlights
        ' row 3. Index -1 (no selection) only clears the highlight.
        If mJyouken.KubunIndex <> -1 Then
            SprdShirasu.Sheets(0).Cells(mJyouken.KubunIndex + 1, 0, mJyouken.KubunIndex + 1, SprdShirasu.Sheets(0).ColumnCount - 1).BackColor = SPREAD_BACKCOLOR_SELECT
        End If


    End Sub


    '解説ボタン
    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click
        ' The explanation dialog gets the same pattern number and is disposed once it returns.
        Dim RefK As New RefKentouKaisetu
        RefK.ShowForm(m_hanteityep)
        RefK.Close()
        RefK.Dispose()
    End Sub


End Class
