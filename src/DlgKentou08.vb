''' <summary>
''' A modal dialog that edits a working CDataJyouken08 instance and hands the result back to the
''' caller only on OK. ShowForm fills the instance from the caller's data and shows the form. Load
''' then sets the three combo boxes from the instance while IsLoad mutes their handlers. After that,
''' each combo change stores its index in the instance and refreshes the UcKoubai text, the spread
''' colours and the picture, in that order. OK will not close while GetKoubai returns an empty
''' string, and a Kubun1Index of 2 disables the second combo and spread.
''' </summary>
Public Class DlgKentou08
    ''' <summary>
    ''' Index into HanteiTypeTBL for the window title; it is also passed on to RefKentouKaisetu.
    ''' </summary>
    Private m_hanteityep As Integer             '判定システム画面区分
    ''' <summary>
    ''' Working instance edited by the controls; the caller's object is only written from it after
    ''' OK.
    ''' </summary>
    Private mJyouken As New CDataJyouken08      '入力データインスタンス
    ''' <summary>
    ''' True only during Load, so that setting SelectedIndex there does not run the change handlers
    ''' before setup is done.
    ''' </summary>
    Private IsLoad As Boolean                   'ロード中フラグ

    '==============================================================================
    '   機能：初期化処理の呼び出し
    '   引数：hanteityep : 判定種別
    '         mdata      : データクラス
    '   戻値：なし
    '==============================================================================
    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken08)
        m_hanteityep = hanteityep
        ' Edits go to the working instance, so a Cancel leaves the caller's data as it was.
        mJyouken.Copy(mdata)                                                        'データをコピー
        ' ShowDialog blocks until the form closes, so DialogResult below already holds the
        ' button's result.
        Me.ShowDialog()

        'OKの時のみデータインスタンスに保存
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            mdata.Copy(mJyouken)
        End If

    End Sub

    '==============================================================================
    'OKボタンイベント
    '==============================================================================
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' An empty result for the current indexes is treated as unfinished input.
        Dim judge As String = mJyouken.GetKoubai(DBLNULL)     '勾配

        '評価データが未入力の場合はメッセージ表示し終了
        If judge = "" Then
            Call AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Setting OK here is what makes ShowForm copy the working data back.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    '==============================================================================
    'キャンセルボタンイベント
    '==============================================================================
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' With Cancel, ShowForm skips the copy back.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()
    End Sub

    '==============================================================================
    ' 図画像の読込み
    '==============================================================================
    Private Sub setImageData()
        Dim mstrm As System.IO.MemoryStream

        ' The previous image is disposed before it is replaced, so repeated redraws do not keep
        ' old images alive.
        If PictureBox1.Image IsNot Nothing Then
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
        End If

        ' Draws the figure for the current three indexes and returns the path of the file written.
        Dim filePath As String = basDrawGraph.DrawMetaFile_08(0.76, mJyouken.Kubun1Index, mJyouken.Kubun2Index, mJyouken.KiridoIndex)

        ' The file's bytes are read into memory first, so the image does not keep the file open
        ' and DeleteMetafile can remove it right away.
        mstrm = New System.IO.MemoryStream(System.IO.File.ReadAllBytes(filePath))
        PictureBox1.Image = System.Drawing.Image.FromStream(mstrm)

        'テンポラリファイルを全て削除する
        basDrawGraph.DeleteMetafile()

    End Sub
    '==============================================================================
    ' 画面ロード時の初期処理
    '==============================================================================
    Private Sub DlgKentou08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        IsLoad = True

        CmbKubun1.SelectedIndex = mJyouken.Kubun1Index
        CmbKubun2.SelectedIndex = mJyouken.Kubun2Index
        CmbKirido.SelectedIndex = mJyouken.KiridoIndex
        ' Same rule as the Kubun1 handler: an index of 2 disables the second combo.
        CmbKubun2.Enabled = (mJyouken.Kubun1Index <> 2)
        Call SetCtrlColor()
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(DBLNULL))
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou
        ' The picture is drawn once here because the change handlers returned early during Load.
        setImageData()

        IsLoad = False

    End Sub

    '==============================================================================
    ' 画面項目の切替処理
    '==============================================================================
    Private Sub CmbKubun1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKubun1.SelectedIndexChanged

        If IsLoad = True Then Exit Sub

        mJyouken.Kubun1Index = CmbKubun1.SelectedIndex

        ' Clearing CmbKubun2 to -1 raises its own handler if it was not already -1. Since IsLoad
        ' is False by now, that handler stores -1 in Kubun2Index and refreshes before this method
        ' goes on.
        If CmbKubun1.SelectedIndex = 2 Then
            CmbKubun2.Enabled = False
            CmbKubun2.SelectedIndex = -1
        Else
            CmbKubun2.Enabled = True
        End If

        ' The text is refreshed after the index is stored, because GetKoubai reads the updated
        ' instance.
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(DBLNULL))
        Call SetCtrlColor()
        Call setImageData()

    End Sub
    '==============================================================================
    ' 画面項目の切替処理
    '==============================================================================
    Private Sub CmbKubun2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKubun2.SelectedIndexChanged

        If IsLoad = True Then Exit Sub

        mJyouken.Kubun2Index = CmbKubun2.SelectedIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(DBLNULL))
        Call SetCtrlColor()
        Call setImageData()

    End Sub
    '==============================================================================
    ' 画面項目の切替処理
    '==============================================================================
    Private Sub CmbKirido_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKirido.SelectedIndexChanged
        If IsLoad = True Then Exit Sub

        mJyouken.KiridoIndex = CmbKirido.SelectedIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(DBLNULL))
        Call SetCtrlColor()
        Call setImageData()

    End Sub

    '==============================================================================
    ' 画面項目の色制御
    '==============================================================================
    Private Sub SetCtrlColor()
        '初期化
        SprdKubun1.Sheets(0).Cells(1, 1, SprdKubun1.Sheets(0).RowCount - 1, SprdKubun1.Sheets(0).ColumnCount - 1).BackColor = System.Drawing.Color.White

        '着色処理
        If mJyouken.Kubun1Index <> -1 Then
            ' Row 0 is the header row, so the index is shifted by one; for example, Kubun1Index 0
            ' colours row 1 from column 1 to the last column.
            SprdKubun1.Sheets(0).Cells(mJyouken.Kubun1Index + 1, 1, mJyouken.Kubun1Index + 1, SprdKubun1.Sheets(0).ColumnCount - 1).BackColor = SPREAD_BACKCOLOR_SELECT
        End If

        '初期化
        SprdKubun2.Sheets(0).Cells(1, 1, SprdKubun2.Sheets(0).RowCount - 1, SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = System.Drawing.Color.White
        '着色処理
        If mJyouken.Kubun1Index = 2 Then
            ' With Kubun1Index 2, the headers are greyed and no Kubun2 row is highlighted.
            SprdKubun2.Enabled = False      '入力不可にする
            SprdKubun2.Sheets(0).Cells(0, 0, SprdKubun2.Sheets(0).RowCount - 1, 0).BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
            SprdKubun2.Sheets(0).Cells(0, 0, 0, SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
            SprdKubun2.ActiveSheet.LockForeColor = Color.Gray
        Else
            SprdKubun2.Enabled = True
            SprdKubun2.Sheets(0).Cells(0, 0, SprdKubun2.Sheets(0).RowCount - 1, 0).BackColor = SPREAD_HEADERCOLOR
            SprdKubun2.Sheets(0).Cells(0, 0, 0, SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = SPREAD_HEADERCOLOR
            SprdKubun2.ActiveSheet.LockForeColor = Color.Black
            ' A Kubun2 row is highlighted only when that spread is enabled and an index is
            ' selected.
            If mJyouken.Kubun2Index <> -1 Then
                SprdKubun2.Sheets(0).Cells(mJyouken.Kubun2Index + 1, 1, mJyouken.Kubun2Index + 1, SprdKubun2.Sheets(0).ColumnCount - 1).BackColor = SPREAD_BACKCOLOR_SELECT
            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the explanation form with the same type index, then closes and disposes it once
    ''' ShowForm returns.
    ''' </summary>
    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click
        Dim FRefKentou As New RefKentouKaisetu
        FRefKentou.ShowForm(m_hanteityep)
        FRefKentou.Close()
        FRefKentou.Dispose()
    End Sub
End Class
