' Lists the check results of the book item chosen in the main data, lets the user reorder them and
' enter the decided cut-slope gradient, and writes the result to Word. OpenForm copies the
' incoming CDataMain, so edits here go to that copy. IsChangedData compares the copy with the
' caller's data, and GetDataMain hands the copy back. SetData fills the grid from mBookItem, and
' SetColorMinValue then highlights a row. The Word output runs on BackgroundWorker1 behind a
' cancel dialog, and the form and its MDI parent stay disabled until RunWorkerCompleted turns them
' back on.
Option Strict Off
Option Explicit On

Public Class frmKoubaiList
    Implements IChildForm

    ''' <summary>
    ''' Working copy built in OpenForm; the field initializer is replaced there.
    ''' </summary>
    Private mDataMain As New CDataMain
    ''' <summary>
    ''' Book item at the selected index of the working copy; the grid, the slope box and the reorder
    ''' buttons all read it.
    ''' </summary>
    Private mBookItem As New CDataCommonBookItem
    ''' <summary>
    ''' Kept so that BtnDefault can rebuild the list for the same book.
    ''' </summary>
    Private mSelectBookIndex As Integer


    Private Sub CloseForm() Implements IChildForm.CloseForm
        mDataMain = Nothing
        Me.Close()
    End Sub

    Private Sub OpenForm(ByVal ObjmForm As IMainForm, ByVal theDataMain As CDataMain) Implements IChildForm.OpenForm

        ' Copying first keeps edits off the caller's object until GetDataMain returns the copy.
        Dim wDataMain = New CDataMain
        wDataMain.Copy(theDataMain)
        mDataMain = wDataMain
        mBookItem = wDataMain.BookInfo.Item(wDataMain.SelectBookIndex)
        mSelectBookIndex = wDataMain.SelectBookIndex
        ' mBookItem must be set before Show, because Show raises Load, and Load reads mBookItem.
        Me.MdiParent = ObjmForm
        Me.Show()
    End Sub

    Private Function GetDataMain() As CDataMain Implements IChildForm.GetDataMain
        Return mDataMain
    End Function

    Private Function IsChangedData(ByVal theDataMain As CDataMain) As Boolean Implements IChildForm.IsChangedData
        ' CheckModify decides whether the working copy differs from the given data.
        If mDataMain.CheckModify(theDataMain) Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub BtnWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWord.Click
        For i As Integer = 0 To mBookItem.KekkaList.Count - 1
            ' And binds tighter than Or, so the test is (HanteiType 0 with no NoriiTableKoubai) Or
            ' (any other type with no KekkaKoubai). The first such row stops the output.
            If mBookItem.KekkaList(i).HanteiType = 0 And mBookItem.NoriiTableKoubai = "" Or mBookItem.KekkaList(i).HanteiType <> 0 And mBookItem.KekkaList(i).KekkaKoubai = "" Then
                Call AppMessageBox("未設定の項目があります。確認してください。", MsgBoxStyle.Information)
                Exit Sub
            End If
        Next

        ' The loop above does nothing on an empty list, so this case needs its own check.
        If mBookItem.KekkaList.Count = 0 Then
            Call AppMessageBox("検討項目がありません。", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' DBLNULL marks a gradient that was never entered; EditKoubai_EditValueChanged stores it
        ' for non-numeric text.
        If mBookItem.KetteiKoubai = DBLNULL Then
            Call AppMessageBox("切土のり面勾配が未入力です。", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Disabling the form and its parent blocks a second run and any edits while the worker
        ' reads mDataMain.
        BtnWord.Enabled = False
        Me.Enabled = False
        Me.MdiParent.Enabled = False

        '中止ボタン表示
        Call frmCancelDlg.ShowForm(Me, BackgroundWorker1)

        ' DoWork runs on a worker thread; RunWorkerCompleted turns the controls back on.
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' The order is start, print, end. WordPrintOut gets the worker, and WordEnd gets the
        ' cancellation flag.
        Call WordStart()
        Call WordPrintOut(BackgroundWorker1, mDataMain)
        Call WordEnd(BackgroundWorker1.CancellationPending)

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        BtnWord.Enabled = True
        Me.Enabled = True
        Me.MdiParent.Enabled = True

        Call frmCancelDlg.Close()

        ' When the run reports cancellation, WordEnd is called once more with the pending flag.
        If e.Cancelled = True Then
            '中止
            Call WordEnd(BackgroundWorker1.CancellationPending)
        End If


    End Sub
   
    Private Sub frmKoubaiList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Top = 0
        Me.Left = 0

        Call SetDefaultFormSize(Me)

        UcTitlebar1.Width = Me.Width
        Call UcTitlebar1.setTitle("勾配の決定および検討書")

        ' A DBLNULL gradient shows as an empty box instead of a number.
        If mBookItem.KetteiKoubai = DBLNULL Then
            EditKoubai.EditValue = System.DBNull.Value
        Else
            EditKoubai.Value = mBookItem.KetteiKoubai
        End If

        Call SetData()

    End Sub

    Private Sub SetData()

        ' Sets one grid row for each result. Each row is then reset to the base format and
        ' refilled.
        SprdList.Sheets(0).RowCount = mBookItem.KekkaList.Count

        For i As Integer = 0 To SprdList.Sheets(0).RowCount - 1
            Call SeSprdMainPropertyRow(i)
            ' HanteiType is used as an index into HanteiTypeTBL to get the display name.
            SprdList.Sheets(0).Cells(i, 0).Value = HanteiTypeTBL(mBookItem.KekkaList(i).HanteiType).HanteiMeisyou
            SprdList.Sheets(0).Cells(i, 1).Value = "      " & mBookItem.KekkaList(i).KekkaKoubai

            ' Type 0 rows show the selected book's name. Other rows list the names from
            ' BookTypeList, which this loop reads from index 1 up to Count.
            If mBookItem.KekkaList(i).HanteiType = 0 Then
                SprdList.Sheets(0).Cells(i, 2).Value = GetBookName(mDataMain.SelectBookIndex)

            Else
                Dim wTekiyou As String = ""
                For j As Integer = 1 To mBookItem.KekkaList(i).BookTypeList.Count
                    ' Names are joined with line feeds; for example, two entries A and B become
                    ' "A", a line feed, then "B".
                    wTekiyou = wTekiyou + GetBookName(mBookItem.KekkaList(i).BookTypeList(j))
                    If j <> mBookItem.KekkaList(i).BookTypeList.Count Then
                        wTekiyou = wTekiyou + vbLf
                    End If
                Next
                SprdList.Sheets(0).Cells(i, 2).Value = wTekiyou

                If mBookItem.KekkaList(i).BookTypeList.Count > 1 Then
                    ' Rows with more than one name are made 1.6 times taller.
                    ' SeSprdMainPropertyRow sets the normal height again on each rebuild.
                    SprdList.Sheets(0).Cells(i, 1).Row.Height = SPREAD_ROW_HEIGHT * 1.6
                End If
            End If

        Next i

        Call SetColorMinValue()

    End Sub

    ''' <summary>
    ''' Highlights the gradient cell of every row whose minKoubai equals the largest value. For
    ''' example, with values 1.0, 1.2 and 1.2, the last two rows are highlighted.
    ''' </summary>
    Private Sub SetColorMinValue()

        '一番緩い勾配を探す
        Dim wMaxminValue As Double = -1

        If mBookItem.KekkaList.Count = 0 Then Exit Sub

        For i As Integer = 0 To mBookItem.KekkaList.Count - 1
            If wMaxminValue < mBookItem.KekkaList(i).minKoubai Then
                wMaxminValue = mBookItem.KekkaList(i).minKoubai
            End If
        Next

        For i As Integer = 0 To mBookItem.KekkaList.Count - 1
            ' Exact equality means every tied row is highlighted; all other rows get the default
            ' colours.
            If wMaxminValue = mBookItem.KekkaList(i).minKoubai Then
                SprdList.Sheets(0).Cells(i, 1).ForeColor = Color.FromArgb(100, 0, 0)
                SprdList.Sheets(0).Cells(i, 1).BackColor = Color.FromArgb(248, 220, 92)
            Else
                SprdList.Sheets(0).Cells(i, 1).ForeColor = Color.Black
                SprdList.Sheets(0).Cells(i, 1).BackColor = SPREAD_BACKCOLOR
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Resets one row to read-only, multiline text with the base height, alignment and colour.
    ''' Multiline is needed for the line feeds in column 2.
    ''' </summary>
    Private Sub SeSprdMainPropertyRow(ByVal row As Integer)

        Dim wTextCellType As New FarPoint.Win.Spread.CellType.TextCellType
        wTextCellType.Multiline = True
        SprdList.Sheets(0).Cells(row, 0, row, 2).CellType = wTextCellType
        SprdList.Sheets(0).Cells(row, 0, row, 2).Locked = True
        SprdList.Sheets(0).Cells(row, 1).Row.Height = SPREAD_ROW_HEIGHT

        SprdList.Sheets(0).Cells(row, 0, row, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        SprdList.Sheets(0).Cells(row, 0, row, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        SprdList.Sheets(0).Cells(row, 0, row, 2).BackColor = SPREAD_BACKCOLOR

    End Sub

    Private Sub BtnUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUP.Click

        Dim wRowIdx As Integer = SprdList.ActiveSheet.ActiveRowIndex

        ' -1 means there is no active row.
        If wRowIdx = -1 Then Exit Sub

        If wRowIdx > 0 Then
            ' The item is swapped in the model first, then the active cell follows it, and SetData
            ' redraws the grid from the new order.
            mBookItem.SwapKekkaItems(wRowIdx, wRowIdx - 1)
            SprdList.ActiveSheet.SetActiveCell(wRowIdx - 1, SprdList.ActiveSheet.ActiveColumnIndex)
            Call SetData()
        End If
    End Sub

    Private Sub BtnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDown.Click

        Dim wRowIdx As Integer = SprdList.ActiveSheet.ActiveRowIndex

        If wRowIdx = -1 Then Exit Sub

        ' The last row cannot move down.
        If wRowIdx <> SprdList.ActiveSheet.RowCount - 1 Then
            mBookItem.SwapKekkaItems(wRowIdx, wRowIdx + 1)
            SprdList.ActiveSheet.SetActiveCell(wRowIdx + 1, SprdList.ActiveSheet.ActiveColumnIndex)
            Call SetData()
        End If
    End Sub

    Private Sub EditKoubai_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditKoubai.EditValueChanged
        ' Any text that is not numeric, including an empty box, resets the gradient to DBLNULL.
        If IsNumeric(EditKoubai.Text) Then
            mBookItem.KetteiKoubai = Convert.ToDouble(EditKoubai.Value)
        Else
            mBookItem.KetteiKoubai = DBLNULL
        End If
    End Sub

    Private Sub BtnDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDefault.Click
        ' With zero or one result there is no order to restore.
        If mBookItem.KekkaList.Count <= 1 Then Exit Sub

        If AppMessageBox("検討項目の並び順を、元に戻してもよろしいですか？", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            mBookItem.KekkaList.Clear()
            ' The list is cleared and built again from the saved book index and NoriTableIndex,
            ' which restores the default order.
            Call mBookItem.SetDataKekkaList(mSelectBookIndex, mBookItem.NoriTableIndex)

            Call SetData()
            SprdList.ActiveSheet.SetActiveCell(0, 0)
        End If
    End Sub

    Private Sub SprdList_LeaveCell(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles SprdList.LeaveCell
        ' Only a change of row matters. The old row gets its base format back, which also clears
        ' its highlight.
        If e.NewRow <> e.Row Then
            If e.Row <> -1 Then
                Call SeSprdMainPropertyRow(e.Row)
            End If

            ' Needed because the reset above also overwrote the gradient highlight.
            Call SetColorMinValue()

            '選択位置表示
            sender.ActiveSheet.Cells(e.NewRow, 0, e.NewRow, 2).BackColor = SPREAD_BACKCOLOR_SELECT
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim wPrintOption As New CDataPrintOption
        ' The dialog edits a copy. The print options are replaced only when ShowForm returns True,
        ' so cancelling leaves them as they were.
        wPrintOption.Copy(mDataMain.BookInfo.Item(mDataMain.SelectBookIndex).PrintOption)

        If DlgPrintOption.ShowForm(wPrintOption) = True Then
            mDataMain.BookInfo.Item(mDataMain.SelectBookIndex).PrintOption = wPrintOption
        End If
    End Sub

End Class
