''' <summary>
''' A modal dialog edits a private copy of a CDataJyouken13 and writes it back to the caller's
''' object only when OK is accepted. ShowForm fills the copy before showing the dialog. The load
''' handler then sets the combos, the koubai text, the title, the row highlight and the preview from
''' that copy. Each combo change updates one index in the copy and refreshes the same displays.
''' </summary>
Public Class DlgKentou13

  Private m_hanteityep As Integer
  Private mJyouken As New CDataJyouken13

  Private IsLoad As Boolean

  Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken13)

    m_hanteityep = hanteityep

    ' Editing a copy leaves mdata untouched when the dialog is cancelled or closed.
    mJyouken.Copy(mdata)

    Me.ShowDialog()

    If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
      mdata.Copy(mJyouken)
    End If

  End Sub

  Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

    With mJyouken

      ' OK is refused while the koubai string is empty, so the dialog stays open.
      If .GetKoubai = "" Then
        AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
        Exit Sub
      End If

    End With

    Me.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Close()

  End Sub

  Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Close()

  End Sub


  '-----------------------------------------------------------------------------
  '　機能：イメージデータセット
  '-----------------------------------------------------------------------------
  Private Sub setImageData()

    ' The previous image is disposed before being replaced, so each redraw releases the old
    ' bitmap's resources.
    If Me.PicGraph.Image IsNot Nothing Then
      Me.PicGraph.Image.Dispose()
      Me.PicGraph.Image = Nothing
    End If

    Dim rfile As String
    rfile = DrawMetaFile_07(0.76, mJyouken.KubunIndex, mJyouken.KiridoIndex)

    ' The image is built from bytes held in memory, not from the file, so DeleteMetafile can run
    ' right after without the image needing the file.
    Dim ms As New System.IO.MemoryStream(System.IO.File.ReadAllBytes(rfile))
    Me.PicGraph.Image = Image.FromStream(ms)

    DeleteMetafile()

  End Sub

  Private Sub DlgKentou13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    ' Setting SelectedIndex below raises the change handlers, and IsLoad makes them return early
    ' so the preview is drawn once.
    IsLoad = True

    CmbKubun.SelectedIndex = mJyouken.KubunIndex
    CmbKirido.SelectedIndex = mJyouken.KiridoIndex

    UcKoubai.SetKoubaiString(mJyouken.GetKoubai)

    Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou

    SetCtrlColor()

    setImageData()

    IsLoad = False

  End Sub

  Private Sub CmbKubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKubun.SelectedIndexChanged

    If IsLoad = True Then
      Exit Sub
    End If

    mJyouken.KubunIndex = CmbKubun.SelectedIndex
    UcKoubai.SetKoubaiString(mJyouken.GetKoubai)

    SetCtrlColor()

    setImageData()

  End Sub

  Private Sub CmbKirido_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKirido.SelectedIndexChanged

    If IsLoad = True Then
      Exit Sub
    End If

    mJyouken.KiridoIndex = CmbKirido.SelectedIndex
    UcKoubai.SetKoubaiString(mJyouken.GetKoubai)

    SetCtrlColor()

    setImageData()
  End Sub

  Private Sub SetCtrlColor()

    'テーブル部分の色を白に
    SprdKubun.Sheets(0).Cells(3, 1, SprdKubun.Sheets(0).RowCount - 1, SprdKubun.Sheets(0).ColumnCount - 1).BackColor = Color.White

    '選択行に選択色を設定
    If mJyouken.KubunIndex <> -1 Then
      ' Data rows begin at sheet row 3, so KubunIndex 2 highlights row 5, from column 1 to the
      ' last column.
      SprdKubun.Sheets(0).Cells(mJyouken.KubunIndex + 3, 1, mJyouken.KubunIndex + 3, SprdKubun.Sheets(0).ColumnCount - 1).BackColor = SPREAD_BACKCOLOR_SELECT
    End If

  End Sub

  Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click

    Dim objRef As New RefKentouKaisetu
    objRef.ShowForm(m_hanteityep)
    objRef.Close()
    objRef.Dispose()

  End Sub

  Private Sub UcKoubai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcKoubai.Load

  End Sub
End Class
