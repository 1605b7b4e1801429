''' <summary>
''' A modal dialog edits a working copy of a CDataJyouken14 condition set. ShowForm copies the
''' caller's data in, shows the form, and copies the edits back only when the dialog closes with OK.
''' Load fills the two combo boxes and UcKoubai from the copy and draws both pictures. The selection
''' handlers then write indexes into the copy and redraw, while IsLoad keeps them idle during Load.
''' </summary>
Public Class DlgKentou14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only by ShowForm; it selects the title entry in HanteiTypeTBL and is handed on to the
    ''' explanation form.
    ''' </summary>
    Private m_hanteityep As Integer                     '判定表ポインタ　（読み込み専用）
    Private mJyouken As New CDataJyouken14

    Private IsLoad As Boolean

    ''' <summary>
    '''  フォームを表示
    ''' </summary>
    ''' <param name="hanteityep">判定表ポインタ</param>
    ''' <param name="mdata">設定出力条件</param>
    ''' <remarks></remarks>
    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken14)

        m_hanteityep = hanteityep

        ' Editing a copy means Cancel or closing the window leaves the caller's mdata untouched.
        mJyouken.Copy(mdata)

        Me.ShowDialog()

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            mdata.Copy(mJyouken)
        End If

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' OK is refused while GetKoubai(DBLNULL) yields an empty string, so the dialog stays open
        ' and nothing is copied back.
        If mJyouken.GetKoubai(DBLNULL) = "" Then

            basMain.AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Exit Sub

        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()

    End Sub

    ''' <summary>
    '''  図の再描画
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setImageData()

        ' The picture is rebuilt on every selection change, so the previous image is disposed
        ' first to release it.
        If PicGraph2.Image IsNot Nothing Then
            PicGraph2.Image.Dispose()
            PicGraph2.Image = Nothing
        End If

        Dim pts As String = DrawMetaFile_14(0.76, mJyouken.KubunIndex, mJyouken.KiridoIndex)


        ' The bytes are read into memory so the image no longer depends on the file once
        ' DeleteMetafile runs.
        Dim ms As New System.IO.MemoryStream(System.IO.File.ReadAllBytes(pts))
        PicGraph2.Image = System.Drawing.Image.FromStream(ms)

        DeleteMetafile()

    End Sub

    ''' <summary>
    '''  図表示用再描画
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setImageData2()
        If PicGraph1.Image IsNot Nothing Then
            PicGraph1.Image.Dispose()
            PicGraph1.Image = Nothing
        End If

        ' This picture depends only on KubunIndex, which is why a Kirido change redraws PicGraph2
        ' alone.
        Dim pts As String = DrawMetaFile_14_Hyou(0.76, mJyouken.KubunIndex)


        Dim ms As New System.IO.MemoryStream(System.IO.File.ReadAllBytes(pts))
        PicGraph1.Image = System.Drawing.Image.FromStream(ms)

        DeleteMetafile()

    End Sub


    ''' <summary>
    '''  フォームロード時イベント
    ''' </summary>
    ''' <param name="sender">イベント生成オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>コントロール　データセット</remarks>
    Private Sub DlgKentou14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting SelectedIndex below raises the change handlers; IsLoad makes them return early
        ' so they don't write back or redraw mid-load.
        IsLoad = True

        CmbKubun.SelectedIndex = mJyouken.KubunIndex
        ' Kirido items must match the current Kubun before its index is set.
        SetCtrlCmbKirido(mJyouken.KubunIndex)

        CmbKirido.SelectedIndex = mJyouken.KiridoIndex

        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(DBLNULL))

        ' 判定表名称の表示
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou

        setImageData()
        setImageData2()

        IsLoad = False

    End Sub

    Private Sub CmbKubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKubun.SelectedIndexChanged

        If IsLoad = True Then Exit Sub

        mJyouken.KubunIndex = CmbKubun.SelectedIndex
        SetCtrlCmbKirido(mJyouken.KubunIndex)
        ' Read back after refilling: moving to Kubun 4 with Kirido 2 selected clears the
        ' selection, so -1 is stored.
        mJyouken.KiridoIndex = CmbKirido.SelectedIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(DBLNULL))

        setImageData()
        setImageData2()        'Graph表示用関数
    End Sub


    Private Sub SetCtrlCmbKirido(ByVal index As Integer)

        CmbKirido.Properties.Items.Clear()

        ' Kubun 4 offers only two ranges, so a stored third-range index 2 has no item and is
        ' cleared.
        If index = 4 Then
            CmbKirido.Properties.Items.Add(" 0 ～ 10")
            CmbKirido.Properties.Items.Add("10 ～ 20")

            If mJyouken.KiridoIndex = 2 Then
                CmbKirido.SelectedIndex = -1
            End If

        Else
            CmbKirido.Properties.Items.Add(" 0 ～ 10")
            CmbKirido.Properties.Items.Add("10 ～ 20")
            CmbKirido.Properties.Items.Add("20 ～")
        End If

    End Sub


    Private Sub CmbKirido_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKirido.SelectedIndexChanged

        If IsLoad = True Then Exit Sub

        mJyouken.KiridoIndex = CmbKirido.SelectedIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(DBLNULL))

        setImageData()

    End Sub

    Private Sub BtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click
        ' The explanation form receives the same table pointer and is closed and disposed once
        ' ShowForm returns.
        Dim Kentou As New RefKentouKaisetu
        Kentou.ShowForm(m_hanteityep)
        Kentou.Close()
        Kentou.Dispose()

    End Sub
End Class
