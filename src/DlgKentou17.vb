' A modal dialog edits a copy of a CDataJyouken17 condition. ShowForm copies the caller's data in,
' shows the form, and copies the edited values back only when the dialog closes with OK. Load
' fills the editors from the copy, then SetAlphaDash and setImageData refresh the α' value, the
' slope text and the drawing. Each LostFocus on the two inputs stores the typed value, using
' DBLNULL when it is not numeric, and refreshes both again.
Imports System.Windows.Forms
Imports System.IO
Imports DevExpress
Public Class DlgKentou17

    Private m_hanteityep As Integer
    Private mJyouken As New CDataJyouken17

    Public Sub ShowForm(ByVal hanteityep As Integer, _
                        ByVal mdata As CDataJyouken17)

        m_hanteityep = hanteityep
        ' Because edits go to the copy, Cancel or closing the window leaves the caller's mdata
        ' unchanged.
        mJyouken.Copy(mdata)
        Me.ShowDialog()

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then

            'データの格納
            mdata.Copy(mJyouken)

        End If

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'OKボタン押下
        Dim iRet As Integer
        Dim sTmp As String

        ' GetKoubai sets iRet as well as returning text, and an empty string is treated as missing
        ' input.
        sTmp = mJyouken.GetKoubai(iRet, DBLNULL)

        '入力チェック
        If sTmp = "" Then
            basMain.AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Only a result code of 1 blocks the OK, and every other value is accepted.
        Select Case iRet

            Case 1
                '範囲外
                basMain.AppMessageBox("範囲外の値が入力されています。入力し直してください。", MsgBoxStyle.Information)
                Exit Sub
            Case Else

        End Select

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    '-----------------------------------------------------------------------------
    '　機能：画像データをセットする
    '　引数：
    '　戻値：
    '　備考：
    '-----------------------------------------------------------------------------
    Private Sub setImageData()
        Dim ms As MemoryStream        'メモリストリームクラス
        Dim sFile As String
        Dim dKoubai As Double
        Dim iRet As Integer = 0

        ' The previous image is disposed before it is replaced, so each redraw releases the old
        ' one.
        If Not PictureBox1.Image Is Nothing Then
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
        End If

        mJyouken.GetKoubai(iRet, dKoubai)

        'メタファイルを生成
        sFile = basDrawGraph.DrawMetaFile_17(0.77, dKoubai)
        ' The file is read into memory first, so the metafile can be deleted below while the
        ' picture still shows. The stream stays open because Image.FromStream needs it for the
        ' image's lifetime.
        ms = New MemoryStream(File.ReadAllBytes(sFile))
        PictureBox1.Image = Image.FromStream(ms)
        basDrawGraph.DeleteMetafile()    '図面用メタファイルを削除

    End Sub

    '-----------------------------------------------------------------------------
    '　機能：画面初期表示処理
    '　引数：
    '　戻値：
    '　備考：
    '-----------------------------------------------------------------------------
    Private Sub DlgKentou17_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        'スピンコントロールに値を設定
        txtThita.EditValue = IIf(mJyouken.Thita <> DBLNULL, mJyouken.Thita, System.DBNull.Value)
        ' DBNull.Value leaves the editor blank when the stored value is DBLNULL.
        txtAlpha.EditValue = IIf(mJyouken.Alpha <> DBLNULL, mJyouken.Alpha, System.DBNull.Value)

        SetAlphaDash()

        'タイトル表示
        Me.Text = basTable.HanteiTypeTBL(m_hanteityep).HanteiMeisyou

        'イメージ設定
        Call setImageData()

    End Sub

    Private Sub txtThita_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtThita.LostFocus

        If IsNumeric(sender.Text) Then
            mJyouken.Thita = sender.Text
        Else
            mJyouken.Thita = DBLNULL
        End If

        'α'の表示
        SetAlphaDash()

        '図面表示
        Call setImageData()
    End Sub

    Private Sub txtAlpha_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlpha.LostFocus
        If IsNumeric(sender.Text) Then
            mJyouken.Alpha = sender.Text
        Else
            mJyouken.Alpha = DBLNULL
        End If

        'α'の表示
        SetAlphaDash()

        '図面表示
        Call setImageData()
    End Sub

    Private Sub SetAlphaDash()


        ' The result code is not used here, and only the returned text is shown.
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(0, DBLNULL))

        '値を表示
        txtAlphaDash.EditValue = IIf(mJyouken.AlphaDash <> DBLNULL, mJyouken.AlphaDash, System.DBNull.Value)
    End Sub

    Private Sub SBtnKaisetu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click

        ' A new explanation dialog is created on each click and is closed and disposed once
        ' ShowForm returns.
        Dim dlgKentouKaisetu As New RefKentouKaisetu

        Call dlgKentouKaisetu.ShowForm(m_hanteityep)
        Call dlgKentouKaisetu.Close()
        Call dlgKentouKaisetu.Dispose()

    End Sub
End Class
