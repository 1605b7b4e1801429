''' <summary>
''' A child window of the main MDI form that edits the standard-slope settings of one book on a
''' private copy of the main data. OpenForm copies the caller's CDataMain, takes the item of the
''' selected book, and shows the form; the Load handler then fills the spread and restores the check
''' boxes and the adopted row from that item. Clicks in spread column 4 and on the two check boxes
''' write back into that item, and the main form reads the result through GetDataMain and
''' IsChangedData. IsLoad is true only while OpenForm runs, which includes the Load raised by Show.
''' </summary>
Public Class frmNorimenKoubaiTable
    Implements IChildForm

    Private WithEvents TitleBarEvent As New UCTitlebar
    Private mDataMain As New CDataMain
    ''' <summary>
    ''' Holds the selected book's item, taken from the working copy in OpenForm; every edit on this
    ''' form is written to it.
    ''' </summary>
    Private mBookItem As New CDataCommonBookItem 'ステータスバー更新用

    Private mMainForm As IMainForm   'メインフォームインターフェース
    ''' <summary>
    ''' Lets CheckSyousai_CheckedChanged ignore the check state that Load restores from the saved
    ''' data.
    ''' </summary>
    Private IsLoad As Boolean
    ''' <summary>
    ''' Spread row currently adopted in column 4, or -1 when no row is adopted; it is kept equal to
    ''' mBookItem.NoriTableIndex after each selection.
    ''' </summary>
    Private mSelectIndex As Integer 'ラジオボタン選択IDX
    ''' <summary>
    ''' フォームを閉じる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowMenu() Implements IChildForm.CloseForm
        ' After this, GetDataMain returns Nothing.
        mDataMain = Nothing
        Me.Close()
    End Sub

    ''' <summary>
    ''' 画面表示
    ''' </summary>
    ''' <param name="ObjmForm"></param>
    ''' <remarks></remarks>
    Private Sub OpenForm(ByVal ObjmForm As IMainForm, ByVal theDataMain As CDataMain) Implements IChildForm.OpenForm
        IsLoad = True
        '自身のデータ誌作成
        Dim mDataLocal As New CDataMain
        ' The form works on a copy, so the caller's data stays unchanged until the main form takes
        ' the result back through GetDataMain.
        mDataLocal.Copy(theDataMain)
        mDataMain = mDataLocal
        mBookItem = mDataLocal.BookInfo.Item(mDataLocal.SelectBookIndex)

        'メインデータセット　ング
        Me.MdiParent = DirectCast(ObjmForm, Form)
        ' Show raises Load before it returns, and Load reads mDataMain and mBookItem, so both must
        ' be set before this call.
        Me.Show()
        mMainForm = ObjmForm

        IsLoad = False
    End Sub

    ''' <summary>
    ''' メイン画面へデータを受け渡す
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDataMain() As CDataMain Implements IChildForm.GetDataMain
        Return mDataMain
    End Function

    ''' <summary>
    ''' データに変更があるかどうか
    ''' </summary>
    ''' <param name="theDataMain">親データ</param>
    ''' <returns>True:変更あり、False:変更事項なし</returns>
    ''' <remarks></remarks>
    Private Function IsChangedData(ByVal theDataMain As CDataMain) As Boolean Implements IChildForm.IsChangedData

        '-------------------------------------------
        '変更があるかをチェック
        '-------------------------------------------
        mBookItem.SetDataKekkaList(theDataMain.SelectBookIndex, mBookItem.NoriTableIndex)

        ' The result depends only on comparing the working copy with the parent's data.
        If mDataMain.CheckModify(theDataMain) = True Then
            Return True

        Else
            Return False

        End If

    End Function

    ''' <summary>
    ''' チェックを押下した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ChkJyouken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mChkBtn As DevExpress.XtraEditors.CheckButton = DirectCast(sender, DevExpress.XtraEditors.CheckButton)

        If sender.checked = False Then
            mChkBtn.Image = My.Resources.チェック4
            mChkBtn.ForeColor = Color.Green

        Else
            mChkBtn.Image = Nothing
            mChkBtn.ForeColor = Color.Black

        End If


    End Sub

    ''' <summary>
    ''' 更新ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TitleBarEvent_UpdateEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitleBarEvent.UpdateEvent, UcTitlebar1.UpdateEvent
    End Sub

    ''' <summary>
    ''' 終了ボタンがクリックされた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TitleBarEvent_CancelEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitleBarEvent.CancelEvent, UcTitlebar1.CancelEvent
    End Sub


    ''' <summary>
    ''' データに標準のり面勾配を用いるかを設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckEdit2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckNorimenkoubai.CheckedChanged

        '通年表を用いるフラグを立てる
        mBookItem.IsNoriTable = sender.Checked
        ' The warning depends on both check boxes, so it is refreshed after every change.
        SetCtrlSprdNoriTable(sender.Checked)

        'コメントをセットする
        DispWarningComment()

    End Sub

    ''' <summary>
    ''' スプレッドのコントロールを設定する
    ''' </summary>
    ''' <param name="flag"></param>
    ''' <remarks></remarks>
    Private Sub SetCtrlSprdNoriTable(ByVal flag As Boolean)

        SprdNoriTable.Enabled = flag
        PanelComment.Enabled = flag
        ' The colour image is reloaded on every call, so the grayscale conversion in the disabled
        ' branch always starts from the original picture.
        PictureBox1.Image = My.Resources.標準のり面勾配

        If flag = True Then
            ' Columns 0 to 3 of every row get the normal background, and the adopted row's column
            ' 3 is then repainted as selected.
            SprdNoriTable.Sheets(0).Cells(0, 0, SprdNoriTable.Sheets(0).RowCount - 1, 3).BackColor = SPREAD_BACKCOLOR
            SprdNoriTable.ActiveSheet.LockForeColor = Color.Black
            If mBookItem.NoriTableIndex <> -1 Then
                SetBackColorSelectCel(True, mBookItem.NoriTableIndex)
            End If

        Else
            SprdNoriTable.Sheets(0).Cells(0, 0, SprdNoriTable.Sheets(0).RowCount - 1, 3).BackColor = Color.FromKnownColor(KnownColor.Control)
            SprdNoriTable.ActiveSheet.LockForeColor = Color.Gray
            Call SetGrayScale(PictureBox1)

        End If


    End Sub

    ''' <summary>
    ''' データに詳細検討項目を用いるフラグを設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckSyousai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkSyousai.CheckedChanged
        ' Without this guard, restoring the saved flag in Load would write it back and refresh the
        ' flow buttons.
        If IsLoad = True Then
            Exit Sub
        End If
        mBookItem.IsSyousaiKentou = checkSyousai.Checked
        ' The updated flag is already stored in mDataMain when it is passed on here.
        MainPanel.SetFlowButton(mDataMain)

        'コメントをセットする
        DispWarningComment()
    End Sub

    ''' <summary>
    ''' 警告メッセージをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispWarningComment()
        If CheckNorimenkoubai.Checked = True And checkSyousai.Checked = True Then
            '警告を出す
            LblWarning.Visible = True

        Else
            '警告を出さない
            LblWarning.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' チェックを設定する
    ''' </summary>
    ''' <param name="row">行番号</param>
    ''' <remarks></remarks>
    Private Sub SetCheckNorikoubai(ByVal row As Integer)

        '選択IDXがあれば、オフにする
        If mSelectIndex <> -1 Then
            ' Clearing the previous row first keeps at most one row checked in column 4.
            SprdNoriTable.Sheets(0).Cells(mSelectIndex, 4).Value = False
            SetBackColorSelectCel(False, mSelectIndex)
        End If

        ' The cell is read after the previous row was cleared. For example, if row 5 is adopted
        ' and row 5 is clicked again, it has just been set False, so the adoption is removed. If
        ' row 2 is clicked instead, row 5 is cleared and row 2's new value decides.
        If SprdNoriTable.Sheets(0).Cells(row, 4).Value = False Then
            mBookItem.NoriTableIndex = -1
            mSelectIndex = -1
            mBookItem.NoriiTableKoubai = ""
        Else
            mBookItem.NoriTableIndex = row
            mSelectIndex = mBookItem.NoriTableIndex
            ' The slope string comes from the same table row whose text Load writes into column 3.
            mBookItem.NoriiTableKoubai = BaseNorikoubaiReportTBL(row).KoubaiString
            SetBackColorSelectCel(True, mSelectIndex)
        End If

    End Sub

    ''' <summary>
    ''' 採用列の背景色を設定する
    ''' </summary>
    ''' <param name="IsCheck"></param>
    ''' <param name="index"></param>
    ''' <remarks></remarks>
    Private Sub SetBackColorSelectCel(ByVal IsCheck As Boolean, ByVal index As Integer)
        If IsCheck = True Then
            ' Only column 3 of the row marks the selection.
            SprdNoriTable.Sheets(0).Cells(index, 3).BackColor = SPREAD_BACKCOLOR_SELECT

        Else
            SprdNoriTable.Sheets(0).Cells(index, 3).BackColor = SPREAD_BACKCOLOR
        End If
    End Sub

    ''' <summary>
    ''' スプレッドがクリックされた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SprdNoriTable_ButtonClicked(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles SprdNoriTable.ButtonClicked

        ' The active cell stands for the clicked cell, and only buttons in column 4 change the
        ' adopted row.
        If SprdNoriTable.ActiveSheet.ActiveColumnIndex = 4 Then
            SetCheckNorikoubai(SprdNoriTable.ActiveSheet.ActiveRowIndex)
        End If
    End Sub

    Private Sub BtnWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWeb.Click

        ' The page opens in the default browser only when the user answers Yes.
        If AppMessageBox("最適切土の技術情報ページにアクセスしますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            System.Diagnostics.Process.Start("http://www.software-vendor.example/soft/technicalinfo/Kirido/index.htm")
        End If
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim theForm As New RefBookInfo

        ' The two reference buttons differ only in this first argument, 0 or 1. The form is closed
        ' and disposed once ShowForm returns.
        theForm.ShowForm(0, mDataMain.SelectBookIndex)
        theForm.Close()
        theForm.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim theForm As New RefBookInfo

        theForm.ShowForm(1, mDataMain.SelectBookIndex)
        theForm.Close()
        theForm.Dispose()

    End Sub


    Private Sub frmNorimenKoubaiTable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = 0
        Me.Left = 0
        SetDefaultFormSize(Me)
        UcTitlebar1.Width = Me.Width

        UcTitlebar1.setTitle("標準勾配" + "　" + "《" + GetBookName(mDataMain.SelectBookIndex) + "》")

        ' CheckedChanged fires only when the value actually changes, and this handler does not
        ' test IsLoad.
        CheckNorimenkoubai.Checked = mBookItem.IsNoriTable

        ' Called directly so the spread state is applied even when the assignment above raised no
        ' event.
        SetCtrlSprdNoriTable(mBookItem.IsNoriTable)

        checkSyousai.Checked = mBookItem.IsSyousaiKentou
        ' Seeding this from the saved index makes the first click in column 4 clear the restored
        ' row.
        mSelectIndex = mBookItem.NoriTableIndex 'チェックされていたラジオボタン保存

        If mBookItem.NoriTableIndex <> -1 Then
            '採用列をデータ有りにする
            SprdNoriTable.Sheets(0).Cells(mBookItem.NoriTableIndex, 4).Value = 1

            If mBookItem.IsNoriTable = True Then
                Call SetBackColorSelectCel(True, mSelectIndex)
                SprdNoriTable.Sheets(0).SetActiveCell(mBookItem.NoriTableIndex, 4)

            End If
        Else
            ' With no saved row, the cursor starts on the first row's column 4.
            SprdNoriTable.Sheets(0).SetActiveCell(0, 4)

        End If

        DispWarningComment()

        '詳細設計の表示
        Dim posLeft As Integer = 450
        Dim posTop As Integer = 105

        ' Only book indexes 1, 2 and 3 show a details group box, each placed at the same position;
        ' any other index shows none.
        Select Case mDataMain.SelectBookIndex
            Case 1
                GroupBox1.Left = posLeft
                GroupBox1.Top = posTop
                GroupBox1.Visible = True
            Case 2
                GroupBox2.Left = posLeft
                GroupBox2.Top = posTop
                GroupBox2.Visible = True
            Case 3
                GroupBox3.Left = posLeft
                GroupBox3.Top = posTop
                GroupBox3.Visible = True
        End Select

        ' Rows 0 to 13 receive the indented slope strings, so both the table and the sheet need at
        ' least 14 rows. Only values are written here, so the colours set above remain.
        For mIndex As Integer = 0 To 13


            SprdNoriTable.Sheets(0).Cells(mIndex, 3).Value = "    " + BaseNorikoubaiReportTBL(mIndex).KoubaiString
        Next


    End Sub
End Class
