'*****************************************************************
'*
'*  履歴
'*  No    日付    名前   内容
'*  ----  ------  ------ --------------------------------------
'*   001  13.10.28  　   条件 弾性波速度によるのり面の検討
'*
'*****************************************************************

Public Class DlgKentou09

    '========================================
    ' ファイルスコープな変数
    '========================================
    Private m_hanteityep As Integer

    '========================================
    ' フィールド
    '========================================
    Private mJyouken As New CDataJyouken09

    ' ------------------------------------------------------
    '   画面表示
    '  <Arguments>
    '     ByVal hanteityep As Integer
    '     ByVal mdata As CDataJyouken09  
    '  </Arguments>
    ' ------------------------------------------------------
    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken09)

        ' This must be set before ShowDialog, because the Load handler uses it to pick the window
        ' title from HanteiTypeTBL.
        m_hanteityep = hanteityep

        ' 渡された条件情報を作業用の条件に保存
        mJyouken.Copy(mdata)

        ' The dialog is modal, so this call blocks, and all edits go only to the working copy
        ' mJyouken until the dialog closes.
        Me.ShowDialog()

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The caller's data is overwritten only on OK. Cancel or closing the window leaves
            ' mdata unchanged.
            mdata.Copy(mJyouken)
        End If

    End Sub


    'OK button
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim kbnum As Integer
        Dim sKoubai As String
        Dim dKoubai As Double = DBLNULL

        ' 入力チェック
        sKoubai = mJyouken.GetKoubai(kbnum, dKoubai)
        ' An empty string from GetKoubai is taken as missing input, and kbnum 1 as an out-of-range
        ' value. In either case the dialog stays open.
        If sKoubai = "" Then
            AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Exit Sub
        ElseIf kbnum = 1 Then
            AppMessageBox("範囲外の値が入力されています。入力し直してください。", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Setting DialogResult ends the modal loop, and ShowForm then copies the working data
        ' back.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    'Cancel button
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub setImageData()

        Dim stream As System.IO.MemoryStream
        Dim MetafileName As String


        ' The old image is disposed before it is replaced, so each redraw does not keep the
        ' previous bitmap's resources.
        If Not PictureBox1.Image Is Nothing Then
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
        End If

        Dim kbnum As Integer
        Dim dKoubai As Double
        mJyouken.GetKoubai(kbnum, dKoubai)
        ' The preview is drawn from the slope value that GetKoubai writes into dKoubai.
        MetafileName = DrawMetaFile_09(0.77, dKoubai)

        '作成したメタファイルをＰｉｃｔｕｒｅＢｏｘに読み込む
        stream = New System.IO.MemoryStream(System.IO.File.ReadAllBytes(MetafileName))
        ' The bytes are loaded into memory so the temporary metafile can be deleted next. The
        ' stream is left open because Image.FromStream needs it for the image's lifetime.
        PictureBox1.Image = System.Drawing.Image.FromStream(stream)

        '一時ファイルの削除
        DeleteMetafile()

    End Sub


    'Form Load
    Private Sub DlgKentou09_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        With Me
            ' DBLNULL is shown as DBNull so the editor appears empty rather than showing the
            ' placeholder number.
            txtDanseihasokudo.EditValue = IIf(mJyouken.daseihasokudo <> DBLNULL, mJyouken.daseihasokudo, DBNull.Value)

            ' Only the returned string is used here. The values passed for kbnum and the slope are
            ' not read back.
            UcKoubai.SetKoubaiString(mJyouken.GetKoubai(0, DBLNULL))

            .Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou
            setImageData()
        End With
    End Sub

    Private Sub txtDanseihasokudo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDanseihasokudo.LostFocus

        If IsNumeric(sender.Text) Then
            ' Non-numeric text, including an empty box, is stored as DBLNULL.
            mJyouken.daseihasokudo = sender.Text
        Else
            mJyouken.daseihasokudo = DBLNULL
        End If

        ' The slope text and the picture are refreshed after each edit so they follow the new
        ' velocity.
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(0, DBLNULL))

        setImageData()

    End Sub


    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click
        Dim referenceForm As RefKentouKaisetu

        referenceForm = New RefKentouKaisetu
        referenceForm.ShowForm(m_hanteityep)
        ' The reference form is closed and disposed once ShowForm returns.
        referenceForm.Close()
        referenceForm.Dispose()

    End Sub

    Private Sub txtDanseihasokudo_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDanseihasokudo.EditValueChanged

    End Sub
  
End Class
