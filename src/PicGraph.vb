' A modal dialog that edits a working copy of a CDataJyouken15 condition set and hands it back to
' the caller only when the user confirms with OK. ShowForm copies the caller's data in, and the
' Load handler fills the category combo, the cut-height editor and the slope control from that
' copy. Each later edit updates the copy, then refreshes the slope text, the highlighted sheet row
' and the graph image, in that order. IsLoad stops the combo's change handler from running while
' Load is filling the controls.
Option Explicit On

Imports DevExpress.Utils
Imports System.IO

Public Class PicGraph

    Private m_hanteityep As Integer

    ''' <summary>
    ''' Working copy; the caller's object is only written when the dialog ends with OK.
    ''' </summary>
    Private mJyouken As New CDataJyouken15
    Private IsLoad As Boolean


    '-------------------------------------------------------------------------------
    '　機能：検討画面
    '　引数：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken15)


        m_hanteityep = hanteityep

        ' Copying in, rather than keeping a reference, lets Cancel discard every edit made in the
        ' dialog.
        mJyouken.Copy(mdata)

        Me.ShowDialog()
        ' キャンセルの場合は、以後の処理はなにもしない。

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            mdata.Copy(mJyouken)
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　機能：OKボタンクリック
    '　引数：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        '入力チェック
        Dim Kubun As Integer
        ' GetKoubai fills Kubun by reference; an empty result means missing input, and Kubun = 1
        ' means out of range. Either case leaves the dialog open without setting a result.
        Dim strKoubai As String
        ' 勾配
        strKoubai = mJyouken.GetKoubai(Kubun)
        If strKoubai = "" Then
            AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Exit Sub
        End If
        If Kubun = 1 Then
            AppMessageBox("範囲外の値が入力されています。入力し直してください。", MsgBoxStyle.Information)
            Exit Sub
        End If


        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    '-------------------------------------------------------------------------------
    '　機能：キャンセルボタンクリック
    '　引数：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    '-------------------------------------------------------------------------------
    '　機能：画像データセット
    '　引数：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub setImageData()

        '画像ファイル開放
        If PictureBox1.Image IsNot Nothing Then
            ' The previous image is disposed before it is replaced, so redrawing on every edit
            ' does not keep old images alive.
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
        End If

        Dim Stream As MemoryStream
        ' グラフ描画
        Dim tmpPath As String = DrawMetaFile_15(0.77, mJyouken.KubunIndex, mJyouken.GetKiridoIndex())

        ' Reading all the bytes into memory first means the image does not hold the temporary file
        ' open, so DeleteMetafile can remove it. The stream is left open because the image reads
        ' from it.
        Stream = New MemoryStream(File.ReadAllBytes(tmpPath))

        PictureBox1.Image = Image.FromStream(Stream)

        'メモリに読み込んでいるので一時ファイルを削除
        DeleteMetafile()

    End Sub

    '-------------------------------------------------------------------------------
    '　機能：画面ロード
    '　引数：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub PicGraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting SelectedIndex below raises SelectedIndexChanged; this flag makes that handler
        ' return early, so the graph is drawn once, at the end of Load.
        IsLoad = True

        '画面設定
        CmbKubun.SelectedIndex = mJyouken.KubunIndex

        ' The DBLNULL marker is shown as an empty editor rather than as a number.
        txtKirido.EditValue = IIf(Not (mJyouken.Kirido = DBLNULL), mJyouken.Kirido, DBNull.Value)      ' 切り土高（m）

        UcKoubai.SetKoubaiString(mJyouken.GetKoubai())       '勾配ユーザコントロール

        ' タイトル（判定タイプ）
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou

        SetCtrlColor()

        setImageData()

        IsLoad = False

    End Sub

    '-------------------------------------------------------------------------------
    '　機能：岩質区分コンボボックスのselectedindexchangedイベント
    '　引数：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub CmbKubun_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbKubun.SelectedIndexChanged

        If IsLoad Then
            Exit Sub
        End If

        mJyouken.KubunIndex = CmbKubun.SelectedIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai())
        SetCtrlColor()
        setImageData()

    End Sub

    '-------------------------------------------------------------------------------
    '　機能：切土高テキストのlostfocusイベント
    '　引数：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub txtKirido_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKirido.LostFocus

        ' Text that is not numeric, including empty text, is stored as DBLNULL, the same marker
        ' Load shows as empty.
        If IsNumeric(sender.Text) Then
            mJyouken.Kirido = CDbl(sender.Text)
        Else
            mJyouken.Kirido = DBLNULL
        End If
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai())
        SetCtrlColor()
        setImageData()

    End Sub

    '-------------------------------------------------------------------------------
    '　機能：コントロールの色をセットする
    '　引数: 
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub SetCtrlColor()

        ' Sheet rows from index 2 onward are data rows, so category index n is row n + 2. For
        ' example, index 1 highlights row 3. With index -1 every data row stays white.
        SprdKubun.Sheets(0).Cells(2, 1, SprdKubun.Sheets(0).RowCount - 1, SprdKubun.Sheets(0).ColumnCount - 1).BackColor = System.Drawing.Color.White

        If mJyouken.KubunIndex <> -1 Then
            SprdKubun.Sheets(0).Cells(mJyouken.KubunIndex + 2, 1, mJyouken.KubunIndex + 2, SprdKubun.Sheets(0).ColumnCount - 1).BackColor = SPREAD_BACKCOLOR_SELECT
        End If

    End Sub

    ''' <summary>
    ''' Opens the explanation dialog for the same judgment type. It is closed and disposed as soon
    ''' as ShowForm returns.
    ''' </summary>
    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click
        Dim dlgRefKentouKaisetu As RefKentouKaisetu
        dlgRefKentouKaisetu = New RefKentouKaisetu
        dlgRefKentouKaisetu.ShowForm(m_hanteityep)
        dlgRefKentouKaisetu.Close()
        dlgRefKentouKaisetu.Dispose()
        Exit Sub

    End Sub
End Class
