''' <summary>
''' A modal dialog that edits a CDataJyouken16 record on a private working copy. ShowForm copies the
''' caller's data in, shows the dialog, and copies the edits back only when it closes with OK. On
''' load, the θ and α inputs are filled from the copy, the title is set from HanteiTypeTBL using the
''' stored type index, and a preview picture is drawn. Each time θ or α loses focus, the value is
''' written to the copy, then the gradient text, the α' field and the preview are refreshed. OK is
''' accepted only when GetKoubai reports the input as complete and in range.
''' </summary>
Public Class DlgKentou16
    '--------------------------------------------------
    '　変数定義
    '--------------------------------------------------
    Private m_hanteityep As Integer
    ''' <summary>
    ''' The controls edit this working copy, so the caller's object stays untouched until the dialog
    ''' is confirmed.
    ''' </summary>
    Private mJyouken As New CDataJyouken16

    '============================================================================
    ' MODULE NAME   : 起動処理。
    ' MODULE ID     : ShowForm
    ' CREATE DATE   :
    ' ----------------------------------------------------------------------------
    ' PARAMETER
    '   INPUT       : 
    '   OUTPUT      : 
    ' RETURN VALUE  : 
    ' ----------------------------------------------------------------------------
    ' REVISE HISTORY:
    '
    ' ----------------------------------------------------------------------------
    '============================================================================
    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken16)

        ' This must be set before ShowDialog, because the Load handler reads both the type index
        ' and the copied data.
        m_hanteityep = hanteityep

        mJyouken.Copy(mdata)
        Me.ShowDialog()
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The edits are copied back only on OK, so Cancel or closing the window leaves mdata
            ' as it was.
            mdata.Copy(mJyouken)
        End If
    End Sub
    '============================================================================
    ' MODULE NAME   : OKボタンが押された        
    ' MODULE ID     : OK_Button_Click
    '
    ' CREATE DATE   :
    ' ----------------------------------------------------------------------------
    ' PARAMETER     :  IN       :
    '                  OUT      :
    ' RETURN VALUE  :
    ' ----------------------------------------------------------------------------
    ' REVISE HISTORY:
    ' 
    '                  
    ' ----------------------------------------------------------------------------
    '============================================================================
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        '入力チェック
        Dim rc As String
        Dim shikiiki As Integer
        Dim shikikakudo As Double = DBLNULL

        ' GetKoubai fills shikiiki and shikikakudo as outputs, and an empty return string is taken
        ' to mean some input is missing.
        rc = mJyouken.GetKoubai(shikiiki, shikikakudo)
        If rc = "" Then
            AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Exit Sub
        Else
            ' shikiiki is compared with CheckState.Checked (value 1), so 1 flags an out-of-range
            ' value, while any other value, for example 0, lets the dialog close with OK.
            If shikiiki = CheckState.Checked Then
                AppMessageBox("範囲外の値が入力されています。入力し直してください。", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If
        ' An OK result is what makes ShowForm copy the working data back to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    '============================================================================
    ' MODULE NAME   : キャンセルボタンが押された        
    ' MODULE ID     : Cancel_Button_Click
    '
    ' CREATE DATE   :
    ' ----------------------------------------------------------------------------
    ' PARAMETER     :  IN       :
    '                  OUT      :
    ' RETURN VALUE  :
    ' ----------------------------------------------------------------------------
    ' REVISE HISTORY:
    ' 
    '                  
    ' ----------------------------------------------------------------------------
    '============================================================================
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' A Cancel result keeps ShowForm from copying the edits back.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    '============================================================================
    ' MODULE NAME   : PictureBox1にメタファイルを表示する
    ' MODULE ID     : setImageData
    '
    ' CREATE DATE   :
    ' ----------------------------------------------------------------------------
    ' PARAMETER     :  IN       :
    '                  OUT      :
    ' RETURN VALUE  :
    ' ----------------------------------------------------------------------------
    ' REVISE HISTORY:
    ' 
    '                  
    ' ----------------------------------------------------------------------------
    '============================================================================
    Private Sub setImageData()
        ' The previous preview is disposed before it is replaced, so its resources are released on
        ' every refresh.
        If PictureBox1.Image IsNot Nothing Then
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
        End If

        'メタファイル名を取得
        Dim metaFileName As String

        Dim xScale As Double = 0.77
        Dim shikibetuti As Double
        Dim nShikiIki As Integer = 0

        ' Only the second output is used here, as the value passed to the drawing call; the
        ' returned string and nShikiIki are ignored.
        mJyouken.GetKoubai(nShikiIki, shikibetuti)
        ' DrawMetaFile_16 writes a metafile with a horizontal scale of 0.77 from the current
        ' values and returns its path.
        metaFileName = DrawMetaFile_16(xScale, shikibetuti, mJyouken.AlphaDash)

        'メタファイルを読み込み、画像用のMemoryStreamを作成（画像の存続中は開いたまま）
        Dim ms As New System.IO.MemoryStream(System.IO.File.ReadAllBytes(metaFileName))

        ' The image is loaded from bytes in memory rather than from the file, which leaves the
        ' file unlocked so it can be deleted below while the image stays shown; GDI+ needs the
        ' stream open for the image's lifetime, so ms is not disposed here.
        PictureBox1.Image = Bitmap.FromStream(ms)

        'メタファイル削除
        DeleteMetafile()
    End Sub

    ''' <summary>
    ''' This runs inside ShowDialog, after ShowForm has set the type index and the working copy.
    ''' DBLNULL marks an unset value, and such a field is shown blank through DBNull.Value.
    ''' </summary>
    Private Sub DlgKentou16_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '地山条件画面，画面維持の場合
        txtThita.EditValue = IIf(mJyouken.Thita <> DBLNULL, mJyouken.Thita, DBNull.Value)
        txtAlpha.EditValue = IIf(mJyouken.Alpha <> DBLNULL, mJyouken.Alpha, DBNull.Value)

        ' α' and the gradient text are filled before drawing, so the preview matches the fields.
        SetAlphaDash()

        ' The title comes from the type table entry at m_hanteityep, so the index must be valid
        ' for HanteiTypeTBL.
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou

        'メタファイルを作成する
        setImageData()
    End Sub

    'alpha'の設定
    Private Sub SetAlphaDash()
        ' Literal arguments are passed, so any outputs are discarded and only the returned string
        ' is shown in UcKoubai.
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(0, DBLNULL))
        ' As with θ and α, an unset α' (DBLNULL) is shown as a blank field.
        txtAlphaDash.EditValue = IIf(mJyouken.AlphaDash <> DBLNULL, mJyouken.AlphaDash, DBNull.Value)
    End Sub

    '============================================================================
    ' MODULE NAME   : 解説ボタンをクリック時
    ' MODULE ID     : SBtnKaisetu_Click
    ' 
    ' CREATE DATE   : 
    ' ----------------------------------------------------------------------------
    ' PARAMETER     :  IN       : Sender - System.Object
    '                  OUT      : e - System.EventArgs
    ' RETURN VALUE  : 
    ' ----------------------------------------------------------------------------
    ' REVISE HISTORY:
    '
    '                 
    ' ----------------------------------------------------------------------------
    '============================================================================
    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click

        Dim frm As New RefKentouKaisetu

        ' After ShowForm returns, the form is closed and disposed, so each click uses a fresh
        ' instance.
        frm.ShowForm(m_hanteityep)
        frm.Close()
        frm.Dispose()

    End Sub

    '============================================================================
    ' MODULE NAME   : θ入力欄からフォーカスが離れた時
    ' MODULE ID     : txtThita_LostFocus
    ' 
    ' CREATE DATE   : 
    ' ----------------------------------------------------------------------------
    ' PARAMETER     :  IN       : Sender - System.Object
    '                  OUT      : e - System.EventArgs
    ' RETURN VALUE  : 
    ' ----------------------------------------------------------------------------
    ' REVISE HISTORY:
    '
    '                 
    ' ----------------------------------------------------------------------------
    '============================================================================
    Private Sub txtThita_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtThita.LostFocus
        ' sender is read late-bound. Numeric text such as 30 is converted into Thita, while empty
        ' or non-numeric text resets it to DBLNULL.
        If IsNumeric(sender.Text) Then
            mJyouken.Thita = sender.Text
        Else
            mJyouken.Thita = DBLNULL
        End If

        ' The gradient text, α' and the preview are refreshed so they reflect the new θ.
        SetAlphaDash()

        'メタファイルを作成する
        setImageData()

    End Sub

    '============================================================================
    ' MODULE NAME   : α入力欄からフォーカスが離れた時
    ' MODULE ID     : txtAlpha_LostFocus
    ' 
    ' CREATE DATE   : 
    ' ----------------------------------------------------------------------------
    ' PARAMETER     :  IN       : Sender - System.Object
    '                  OUT      : e - System.EventArgs
    ' RETURN VALUE  : 
    ' ----------------------------------------------------------------------------
    ' REVISE HISTORY:
    '
    '                 
    ' ----------------------------------------------------------------------------
    '============================================================================
    Private Sub txtAlpha_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlpha.LostFocus
        ' This works the same as θ: numeric text goes into Alpha, anything else sets DBLNULL, and
        ' the same refresh follows.
        If IsNumeric(sender.Text) Then
            mJyouken.Alpha = sender.Text
        Else
            mJyouken.Alpha = DBLNULL
        End If

        SetAlphaDash()

        'メタファイルを作成する
        setImageData()

    End Sub

End Class
