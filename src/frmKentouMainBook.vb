' Runs the detailed-study screen for one selected book, hosted as an MDI child of the main form
' through IChildForm. OpenForm takes a working copy of the data, and Load builds two FarPoint
' spreads from basTable.pKentouList. SprdMain lists the study types enabled for the selected book.
' SprdSub lists types enabled only in the other two books, with one checkbox column per book.
' Button clicks write check states and dialog results into mBookItem, then call SetData to repaint
' every row from it. IsChangedData rebuilds mBookItem.KekkaList from those checks before comparing
' data, using index arrays filled at load that must stay in step with the spread rows.
Option Explicit On

Public Class frmKentouMainBook
    Implements IChildForm

    Private WithEvents TitleBarEvent As New UCTitlebar

    Private mDataMain As New CDataMain          '処理データ
    Private mBookItem As New CDataCommonBookItem        '基準書データ
    Private mMainForm As IMainForm              'メインフォームのインスタンス

    ''' <summary>
    ''' True only while Load runs, so that setting ChkOthersReference during setup does not fire the
    ''' handler that writes IsSubBook back.
    ''' </summary>
    Private IsLoad As Boolean
    ''' <summary>
    ''' The two books other than the selected one, in ascending order, set in Load (book 2 selected
    ''' gives 1 and 3). Lblbook1Index goes with the SprdSub col4 column and SubIndexList1,
    ''' Lblbook2Index with col5 and SubIndexList2. Both stay 0 if SelectBookIndex is outside 1 to 3.
    ''' </summary>
    Private Lblbook1Index As Integer
    Private Lblbook2Index As Integer
    ''' <summary>
    ''' HanteiType of each SprdMain row, 1-based: row r is at MainIndexList(r + 1), and element 0 is
    ''' never set.
    ''' </summary>
    Private MainIndexList() As Integer
    ''' <summary>
    ''' HanteiType per SprdSub row (1-based like MainIndexList) for the first and second other book,
    ''' with 0 where that book does not enable the type. Both arrays are grown together, so each has
    ''' length row count plus one. They are only allocated when at least one sub row exists.
    ''' </summary>
    Private SubIndexList1() As Integer
    Private SubIndexList2() As Integer
    '--------------------------------------------------------------------------------
    'IChildForm メソッド
    '--------------------------------------------------------------------------------
    ''' <summary>
    ''' フォームを閉じる場合に呼ばれる
    ''' </summary>
    ''' <remarks>なし</remarks>
    Private Sub ICloseForm() Implements IChildForm.CloseForm
        ' Clearing the data first means GetDataMain returns Nothing once the form has been closed.
        Me.mDataMain = Nothing
        Me.Close()
    End Sub

    ''' <summary>
    ''' フォームを表示する場合に呼ばれる
    ''' </summary>
    ''' <param name="ObjmForm">メインフォーム</param>
    ''' <param name="theDataMain">データクラス</param>
    ''' <remarks>なし</remarks>
    Private Sub IOpenForm(ByVal ObjmForm As IMainForm, ByVal theDataMain As CDataMain) Implements IChildForm.OpenForm
        ' The form works on a new CDataMain filled by Copy from theDataMain, so the object the
        ' caller passed stays available for the CheckModify comparison in IsChangedData.
        Dim wkDataMain As New CDataMain
        wkDataMain.Copy(theDataMain)
        Me.mDataMain = wkDataMain                                                       'データクラスのコピー
        ' mBookItem is read from the working copy, and SelectBookIndex decides which book's study
        ' items this form edits.
        Me.mBookItem = wkDataMain.BookInfo.Item(wkDataMain.SelectBookIndex) '選択されている基準書のデータのコピー
        Me.mMainForm = ObjmForm                                                         'メインフォームを保持
        ' The cast requires the main form object to also be a Form, as MdiParent needs one.
        Me.MdiParent = CType(ObjmForm, Form)
        Me.Show()
    End Sub

    ''' <summary>
    ''' データクラスを返すメソッド
    ''' </summary>
    Private Function IGetDataMain() As CDataMain Implements IChildForm.GetDataMain
        Return Me.mDataMain
    End Function

    ''' <summary>
    ''' データに変更があったかを返す
    ''' </summary>
    Private Function IIsChangedData(ByVal theDataMain As CDataMain) As Boolean Implements IChildForm.IsChangedData
        ' KekkaList is rebuilt from the current check states first, so the comparison includes
        ' results picked on this form.
        MakeKekkaList() '結果リストをつくる
        If Me.mDataMain.CheckModify(theDataMain) Then
            Return True
        Else
            Return False
        End If
    End Function

    '--------------------------------------------------------------------------------
    'Private メソッド
    '--------------------------------------------------------------------------------
    ''' <summary>
    ''' フォームがロードされる際の処理
    ''' </summary>
    Private Sub frmKentouMainBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load order matters: SetSpredJyouken and SetOtherKentou size the spreads and fill the
        ' index arrays before SetData reads them, and IsLoad is cleared only at the very end.
        Me.IsLoad = True
        Me.Top = 0 : Me.Left = 0
        basMain.SetDefaultFormSize(Me)
        UcTitlebar1.Width = Me.Width
        UcTitlebar1.setTitle("詳細検討" & "　《" & basMain.GetBookName(Me.mDataMain.SelectBookIndex) & "》")
        SetSpredJyouken()
        SetOtherKentou()
        ' IsLoad is True here, so the CheckedChanged handler returns early, and SetSplitContrl is
        ' called directly on the next line instead.
        ChkOthersReference.Checked = Me.mBookItem.IsSubBook
        SetSplitContrl(Me.mBookItem.IsSubBook)
        ' Picks the two other books in ascending order, matching SetOtherKentou, where the first
        ' book other than the selected one gets column 3 (col4) and the second gets column 4
        ' (col5).
        Select Case Me.mDataMain.SelectBookIndex
            Case 1
                Lblbook1Index = 2
                Lblbook2Index = 3
            Case 2
                Lblbook1Index = 1
                Lblbook2Index = 3
            Case 3
                Lblbook1Index = 1
                Lblbook2Index = 2
        End Select
        ' The circled numbers label the sub spread's two checkbox columns in the same order as
        ' col4 and col5.
        Lblbook1.Text = "① " & basMain.GetBookName(Lblbook1Index)
        Lblbook2.Text = "② " & basMain.GetBookName(Lblbook2Index)


        SetData()
        Me.IsLoad = False
    End Sub

    ''' <summary>
    ''' Repaints both spreads from mBookItem: the check value, the result text in col3, and whether
    ''' the checkbox is editable. A checkbox stays locked on a gray back until InputData is set,
    ''' which KentouDialogShow does when a dialog ends with OK. Result text is light gray while the
    ''' item is unchecked. Every click handler calls this afterwards so the grid always shows the
    ''' model.
    ''' </summary>
    Private Sub SetData()
        Dim row As Integer
        ' row advances only for types enabled in the selected book, so rows are filled in the same
        ' order SetSpredJyouken created them.
        For i As Integer = 0 To HanteiTypeTBLCount
            If basTable.pKentouList(i, Me.mDataMain.SelectBookIndex) Then
                Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col4).Value = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).Checked
                Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col3).Value = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).KekkaKoubai

                If Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).InputData Then
                    Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col4).BackColor = Color.White
                    Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col4).Locked = False
                    If Not Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).Checked Then
                        Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col3).ForeColor = Color.LightGray
                    Else
                        Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col3).ForeColor = Color.Black
                    End If
                Else
                    Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col4).BackColor = Color.FromArgb(230, 230, 230)
                    Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col4).Locked = True
                End If

                ' Writes the cell value just set back into the item and recolors the row, keeping
                ' Checked and HanteiType in line with what is displayed.
                SelectSpreadRowItem(Me.SprdMain, row, SprdMainCol.col4, Me.mDataMain.SelectBookIndex)
                SetColorSelectMainRow(row, SprdMainCol.col4)
                row = row + 1
            End If
        Next

        ' With no sub rows the arrays were never allocated by ReDim, and UBound on them would
        ' fail, so the whole block is skipped.
        If Me.SprdSub.ActiveSheet.RowCount <> 0 Then
            ' UBound equals the row count because index 0 is unused, so i runs 0 to count - 1 and
            ' i + 1 selects the row's entry. Example: two rows give UBound 2 and i = 0, 1.
            For i As Integer = 0 To UBound(Me.SubIndexList1) - 1
                If Me.SubIndexList1(i + 1) <> 0 Then
                    Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col4).Value = Me.mBookItem.Item(Me.SubIndexList1(i + 1), Me.Lblbook1Index).Checked
                    SetColorSelectSubRow(i, SprdSubCol.col4)
                    Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col3).Value = Me.mBookItem.Item(Me.SubIndexList1(i + 1), Me.Lblbook1Index).KekkaKoubai

                    If Me.mBookItem.Item(Me.SubIndexList1(i + 1), Me.Lblbook1Index).InputData Then
                        Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col4).BackColor = Color.White
                        Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col4).Locked = False
                        ' The result text turns gray only when neither other book has the type
                        ' checked; one checked book keeps it black.
                        If Not Me.mBookItem.Item(Me.SubIndexList1(i + 1), Me.Lblbook1Index).Checked And Not Me.mBookItem.Item(Me.SubIndexList2(i + 1), Me.Lblbook2Index).Checked Then
                            Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col3).ForeColor = Color.LightGray
                        Else
                            Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col3).ForeColor = Color.Black
                        End If
                    Else
                        Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col4).BackColor = Color.FromArgb(230, 230, 230)
                        Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col4).Locked = True
                    End If
                End If
            Next

            ' Same pass for the second other book in col5. When both books carry the type, col3
            ' ends up with the second book's result text because this loop runs after the first.
            For i As Integer = 0 To UBound(Me.SubIndexList2) - 1
                If Me.SubIndexList2(i + 1) <> 0 Then
                    Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col5).Value = Me.mBookItem.Item(Me.SubIndexList2(i + 1), Me.Lblbook2Index).Checked
                    SetColorSelectSubRow(i, SprdSubCol.col5)
                    Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col3).Value = Me.mBookItem.Item(Me.SubIndexList2(i + 1), Me.Lblbook2Index).KekkaKoubai
                    If Me.mBookItem.Item(Me.SubIndexList2(i + 1), Me.Lblbook2Index).InputData Then
                        Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col5).BackColor = Color.White
                        Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col5).Locked = False
                        If Not Me.mBookItem.Item(Me.SubIndexList1(i + 1), Me.Lblbook1Index).Checked And Not Me.mBookItem.Item(Me.SubIndexList2(i + 1), Me.Lblbook2Index).Checked Then
                            Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col3).ForeColor = Color.LightGray
                        Else
                            Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col3).ForeColor = Color.Black
                        End If
                    Else
                        Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col5).BackColor = Color.FromArgb(230, 230, 230)
                        Me.SprdSub.ActiveSheet.Cells(i, SprdSubCol.col5).Locked = True
                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' spredにデータをセットする
    ''' </summary>
    Private Sub SetSpredJyouken()
        '検討
        Dim idx As Integer
        ' Appends one row per type enabled for the selected book, growing RowCount one at a time.
        ' Example: if only types 2 and 5 are enabled, rows 0 and 1 are made and MainIndexList
        ' becomes {0, type of 2, type of 5}.
        For i As Integer = 1 To HanteiTypeTBLCount
            If basTable.pKentouList(i, Me.mDataMain.SelectBookIndex) Then
                idx = idx + 1
                Me.SprdMain.Sheets(0).RowCount = idx
                SeSprdMainPropertyRow(idx - 1)
                Me.SprdMain.Sheets(0).Cells(idx - 1, 1).Value = basTable.HanteiTypeTBL(i).HanteiMeisyou

                ' ReDim Preserve to idx keeps the earlier entries and leaves slot 0 unused, which
                ' gives the row + 1 lookup used in the click handler.
                ReDim Preserve Me.MainIndexList(idx)
                Me.MainIndexList(idx) = basTable.HanteiTypeTBL(i).HanteiType
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds SprdSub with a row for each type that the selected book does not enable but at least
    ''' one other book does. In each row, the columns from 3 on get a checkbox where that other book
    ''' enables the type, or a locked "-" where it does not. The type is recorded in SubIndexList1
    ''' or SubIndexList2 to match. If no row is made, the sub spread is emptied and
    ''' ChkOthersReference is hidden.
    ''' </summary>
    Private Sub SetOtherKentou()
        Dim col As Integer
        Dim idx As Integer
        Dim flag As Boolean
        Dim cbo As New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Dim Text As New FarPoint.Win.Spread.CellType.TextCellType
        For i As Integer = 1 To HanteiTypeTBLCount
            flag = False
            'まず、このメニューが選択されていない場合のみ処理を行う
            If Not basTable.pKentouList(i, Me.mDataMain.SelectBookIndex) Then
                '基準書で選択されているかを見る
                For j As Integer = 1 To BOOK_COUNT
                    ' flag becomes True at the first other book that enables the type; the
                    ' selected book itself is skipped.
                    If Me.mDataMain.SelectBookIndex <> j Then
                        If basTable.pKentouList(i, j) Then
                            flag = True
                            Exit For
                        End If
                    End If
                Next
                '別マニュアルの検討で選択されていれば表示する
                If flag Then
                    idx = idx + 1
                    Me.SprdSub.Sheets(0).RowCount = idx
                    SetSprdSubPropertyRow(idx - 1)
                    Me.SprdSub.Sheets(0).Cells(idx - 1, 1).Value = basTable.HanteiTypeTBL(i).HanteiMeisyou

                    ' Both arrays grow together so every row has a slot in each. A book that lacks
                    ' the type leaves its slot at 0, which later code reads as no entry for that
                    ' book.
                    ReDim Preserve Me.SubIndexList1(idx)
                    ReDim Preserve Me.SubIndexList2(idx)
                End If
                If Not flag Then Continue For

                ' Columns 3 and 4 are col4 and col5 of SprdSubCol, and col advances once per book
                ' other than the selected one. Example: with book 2 selected and a type enabled
                ' only in book 3, book 1 puts "-" in column 3 and SubIndexList1 stays 0, while
                ' book 3 puts a checkbox in column 4 and sets SubIndexList2.
                col = 3               '検討項目は3列目から
                For j As Integer = 1 To BOOK_COUNT
                    If Me.mDataMain.SelectBookIndex <> j Then
                        If basTable.pKentouList(i, j) Then
                            ' The same cbo and Text cell type instances are assigned to every cell
                            ' built in this method.
                            Me.SprdSub.Sheets(0).Cells(idx - 1, col).CellType = cbo
                            Me.SprdSub.Sheets(0).Cells(idx - 1, col).Value = False
                            If col = 3 Then
                                Me.SubIndexList1(idx) = basTable.HanteiTypeTBL(i).HanteiType
                            Else
                                Me.SubIndexList2(idx) = basTable.HanteiTypeTBL(i).HanteiType
                            End If
                        Else
                            Me.SprdSub.Sheets(0).Cells(idx - 1, col).CellType = Text
                            Me.SprdSub.Sheets(0).Cells(idx - 1, col).Locked = True
                            Me.SprdSub.Sheets(0).Cells(idx - 1, col).Text = "-"
                        End If
                        Me.SprdSub.Sheets(0).Cells(idx - 1, col).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                        Me.SprdSub.Sheets(0).Cells(idx - 1, col).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                        col = col + 1
                    End If
                Next
            End If
        Next

        ' idx stays 0 only when no type qualified; SetData then skips the sub spread because its
        ' RowCount is 0.
        If idx = 0 Then
            Me.SprdSub.Sheets(0).RowCount = idx
            ChkOthersReference.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Prepares one SprdMain row: a "詳細検討" button in col1 and locked text cells for the name (col2,
    ''' which also sets the row height) and the result (col3). It also puts an unchecked checkbox in
    ''' col4. Only col1 to col3 get the default back color, and SetColorSelectMainRow later switches
    ''' col2 and col3.
    ''' </summary>
    Private Sub SeSprdMainPropertyRow(ByVal row As Integer)
        Dim btn As New FarPoint.Win.Spread.CellType.ButtonCellType
        btn.Text = "詳細検討"
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col1).CellType = btn

        Dim Text As New FarPoint.Win.Spread.CellType.TextCellType
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col2).CellType = Text
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col2).Locked = True
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col2).Row.Height = basMain.SPREAD_ROW_HEIGHT
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left


        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col3).CellType = Text
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col3).Locked = True
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center


        Dim txt4 As New FarPoint.Win.Spread.CellType.CheckBoxCellType
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col4).CellType = txt4
        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col4).Value = False

        Me.SprdMain.Sheets(0).Cells(row, SprdMainCol.col1, row, SprdMainCol.col3).BackColor = basMain.SPREAD_BACKCOLOR
    End Sub

    ''' <summary>
    ''' Same layout as the main row but without checkbox columns, which SetOtherKentou adds per
    ''' book; the default back color covers col2 and col3.
    ''' </summary>
    Private Sub SetSprdSubPropertyRow(ByVal row As Integer)
        Dim btn As New FarPoint.Win.Spread.CellType.ButtonCellType
        btn.Text = "詳細検討"
        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col1).CellType = btn

        Dim Text As New FarPoint.Win.Spread.CellType.TextCellType
        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col2).CellType = Text
        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col2).Locked = True
        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col2).Row.Height = basMain.SPREAD_ROW_HEIGHT
        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left


        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col3).CellType = Text
        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col3).Locked = True
        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center

        Me.SprdSub.Sheets(0).Cells(row, SprdSubCol.col2, row, SprdSubCol.col3).BackColor = basMain.SPREAD_BACKCOLOR
    End Sub


    Private Sub TitleBarEvent_UpdateEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleBarEvent.UpdateEvent, UcTitlebar1.UpdateEvent
    End Sub

    Private Sub TitleBarEvent_CancelEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleBarEvent.CancelEvent, UcTitlebar1.CancelEvent
    End Sub

    ''' <summary>
    ''' Ignored during Load. Otherwise it stores the choice in IsSubBook, which MakeKekkaList reads
    ''' to decide whether results from the other books are kept.
    ''' </summary>
    Private Sub ChkOthersReference_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkOthersReference.CheckedChanged
        If IsLoad Then Return
        Me.mBookItem.IsSubBook = ChkOthersReference.Checked
        SetSplitContrl(Me.mBookItem.IsSubBook)
    End Sub

    ''' <summary>
    ''' False shows only Panel1 with the main spread; True shows both panels so SprdSub is visible.
    ''' </summary>
    Private Sub SetSplitContrl(ByVal flag As Boolean)
        If Not flag Then
            Me.SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
        Else
            Me.SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
        End If
    End Sub

    ''' <summary>
    ''' The clicked cell is taken from the active cell, not from the event arguments. col4 is the
    ''' checkbox: its state is stored, the row recolored and everything repainted. col1 is the
    ''' detail button, which opens the study dialog for that row's type.
    ''' </summary>
    Private Sub SprdMain_ButtonClicked(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles SprdMain.ButtonClicked
        Dim row As Integer = Me.SprdMain.ActiveSheet.ActiveRowIndex
        Dim col As Integer = Me.SprdMain.ActiveSheet.ActiveColumnIndex

        Select Case col
            Case SprdMainCol.col4
                SelectSpreadRowItem(Me.SprdMain, row, col, Me.mDataMain.SelectBookIndex)
                SetColorSelectMainRow(row, col)
                SetData()
            Case SprdMainCol.col1
                Dim wkKentouItem As New CDataKentouItem
                ' MainIndexList(row + 1) and the item's HanteiType are both used as the first
                ' index into Item, so the code treats a HanteiType value and its Item index as the
                ' same number. The item is replaced by the dialog result only on OK, but SetData
                ' runs either way.
                If KentouDialogShow(Me.mBookItem.Item(MainIndexList(row + 1), Me.mDataMain.SelectBookIndex).HanteiType, wkKentouItem) Then
                    Me.mBookItem.Item(Me.mBookItem.Item(MainIndexList(row + 1), Me.mDataMain.SelectBookIndex).HanteiType, Me.mDataMain.SelectBookIndex).Copy(wkKentouItem)
                End If
                SetData()
        End Select
    End Sub

    ''' <summary>
    ''' Sub spread counterpart of SprdMain_ButtonClicked. col4 and col5 are the checkboxes of the
    ''' first and second other book, and col1 opens the dialog whose result is written to every
    ''' other book that has the type.
    ''' </summary>
    Private Sub SprdSub_ButtonClicked(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles SprdSub.ButtonClicked
        Dim row As Integer = Me.SprdSub.ActiveSheet.ActiveRowIndex
        Dim col As Integer = Me.SprdSub.ActiveSheet.ActiveColumnIndex

        Select Case Me.SprdSub.ActiveSheet.ActiveColumnIndex
            Case SprdSubCol.col4, SprdSubCol.col5
                Dim bookidx As Integer
                If Me.SprdSub.ActiveSheet.ActiveColumnIndex = SprdSubCol.col4 Then
                    bookidx = Lblbook1Index
                Else
                    bookidx = Lblbook2Index
                End If

                SelectSpreadSubRowItem(Me.SprdSub, row, col, bookidx)
                SetColorSelectSubRow(row, col)
                SetData()
            Case SprdSubCol.col1
                Dim wkKentouItem As New CDataKentouItem
                Dim hantei As Integer
                ' Both arrays are filled from the same table entry in SetOtherKentou, so when both
                ' are nonzero they hold the same value and the last branch can take either.
                If Me.SubIndexList1(row + 1) = 0 Then
                    hantei = Me.SubIndexList2(row + 1)
                ElseIf Me.SubIndexList2(row + 1) = 0 Then
                    hantei = Me.SubIndexList1(row + 1)
                Else
                    hantei = Me.SubIndexList1(row + 1)
                End If

                ' On OK the same result is copied into each book whose slot is nonzero, so both
                ' other books end up with identical input for this type.
                If KentouDialogShow(hantei, wkKentouItem) Then
                    If Me.SubIndexList1(row + 1) <> 0 Then
                        Me.mBookItem.Item(Me.SubIndexList1(row + 1), Lblbook1Index).Copy(wkKentouItem)
                    End If
                    If Me.SubIndexList2(row + 1) <> 0 Then
                        Me.mBookItem.Item(Me.SubIndexList2(row + 1), Lblbook2Index).Copy(wkKentouItem)
                    End If

                End If
                SetData()
        End Select
    End Sub

    ''' <summary>
    ''' Opens the input dialog that matches hanteitype and passes it the book's condition object for
    ''' that type. On OK it fills retKentouItem with the condition, the result text, and koubai as
    ''' minKoubai. Types 4 and 5 share DlgKentou04, which has no condition object and returns a
    ''' description and koubai instead. A type with no case opens nothing and returns False. Each
    ''' dialog is closed and disposed whatever its result.
    ''' </summary>
    Private Function KentouDialogShow(ByVal hanteitype As Integer, ByVal retKentouItem As CDataKentouItem) As Boolean
        Dim value As Boolean
        Dim ret As Boolean = False
        Dim koubai As Double

        Select Case hanteitype
            Case 1
                Dim dlg As New DlgKentou01
                ' The dialog is given mBookItem.Jyouken01, and after OK the condition and
                ' KekkaKoubai are read back from that same property; koubai is passed to GetKoubai
                ' and then stored as minKoubai.
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken01)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken01.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken01.GetKoubai(Nothing, koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 2
                Dim dlg As New DlgKentou02
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken02)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken02.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken02.GetKoubai(koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 3
                Dim dlg As New DlgKentou03
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken03)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken03.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken03.GetKoubai(koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 4, 5
                Dim dlg As New DlgKentou04
                ' setumei starts empty and koubai at 0; after OK, setumei becomes the KekkaKoubai
                ' text and koubai the minKoubai.
                Dim setumei As String = ""
                dlg.ShowForm(hanteitype, setumei, koubai)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.KekkaKoubai = setumei
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()
            Case 6
                Dim dlg As New DlgKentou06
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken06)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken06.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken06.GetKoubai(koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 7
                Dim dlg As New DlgKentou07
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken07)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken07.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken07.GetKoubai(koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 8
                Dim dlg As New DlgKentou08
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken08)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken08.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken08.GetKoubai(koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 9
                Dim dlg As New DlgKentou09
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken09)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken09.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken09.GetKoubai(Nothing, koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 10
                Dim dlg As New DlgKentou10
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken10)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken10.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken10.GetKoubai(Nothing, koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 11
                Dim dlg As New DlgKentou11
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken11)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken11.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken11.GetKoubai(koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 12
                Dim dlg As New DlgKentou12
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken12)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken12.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken12.GetKoubai(koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 13
                Dim dlg As New DlgKentou13
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken13)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken13.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken13.GetKoubai(koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 14
                Dim dlg As New DlgKentou14
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken14)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken14.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken14.GetKoubai(koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            ' Type 15 uses PicGraph rather than a DlgKentou class, with the same OK handling.
            Case 15
                Dim dlg As New PicGraph
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken15)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken15.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken15.GetKoubai(Nothing, koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 16
                Dim dlg As New DlgKentou16
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken16)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken16.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken16.GetKoubai(Nothing, koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()

            Case 17
                Dim dlg As New DlgKentou17
                dlg.ShowForm(hanteitype, Me.mBookItem.Jyouken17)
                If dlg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    retKentouItem.Jyouken = Me.mBookItem.Jyouken17.GetJyouken
                    retKentouItem.KekkaKoubai = Me.mBookItem.Jyouken17.GetKoubai(Nothing, koubai)
                    retKentouItem.minKoubai = koubai
                    value = True
                End If
                dlg.Close()
                dlg.Dispose()
        End Select

        ' Only an OK result marks the item: it records the type, sets InputData so SetData unlocks
        ' its checkbox, and checks it.
        If value Then
            retKentouItem.HanteiType = hanteitype
            retKentouItem.InputData = True
            retKentouItem.Checked = True
        End If
        ret = value
        Return ret
    End Function

    '--------------------------------------------------------------------------------
    '表示用メソッド
    '--------------------------------------------------------------------------------
    ''' <summary>
    ''' 検討メニューのチェック状態に対応して色を設定するメソッド
    ''' </summary>
    ''' <param name="row">行</param>
    ''' <param name="col">列</param>
    Private Sub SetColorSelectMainRow(ByVal row As Integer, ByVal col As Integer)
        ' Highlights col2 and col3 when the checkbox cell at (row, col) is True; otherwise it
        ' restores the default back color.
        If Me.SprdMain.ActiveSheet.Cells(row, col).Value = True Then
            Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col2, row, SprdMainCol.col3).BackColor = basMain.SPREAD_BACKCOLOR_SELECT
        Else
            Me.SprdMain.ActiveSheet.Cells(row, SprdMainCol.col2, row, SprdMainCol.col3).BackColor = basMain.SPREAD_BACKCOLOR
        End If
    End Sub

    ''' <summary>
    ''' 検討メニューのチェック状態に対応して色を設定するメソッド
    ''' </summary>
    ''' <param name="row">行</param>
    ''' <param name="col">列</param>
    Private Sub SetColorSelectSubRow(ByVal row As Integer, ByVal col As Integer)
        ' A sub row has two checkboxes, so unchecking one restores the default color only when the
        ' model shows neither other book checked. It reads mBookItem, so the item must be updated
        ' before this is called, as SprdSub_ButtonClicked does.
        If Me.SprdSub.ActiveSheet.Cells(row, col).Value = True Then
            Me.SprdSub.ActiveSheet.Cells(row, SprdSubCol.col2, row, SprdSubCol.col3).BackColor = basMain.SPREAD_BACKCOLOR_SELECT
        Else
            If Not Me.mBookItem.Item(Me.SubIndexList1(row + 1), Lblbook1Index).Checked And Not Me.mBookItem.Item(Me.SubIndexList2(row + 1), Lblbook2Index).Checked Then
                Me.SprdSub.ActiveSheet.Cells(row, SprdSubCol.col2, row, SprdSubCol.col3).BackColor = basMain.SPREAD_BACKCOLOR
            End If
        End If
    End Sub

    ''' <summary>
    ''' Spredの行を選択する
    ''' </summary>
    Private Sub SelectSpreadRowItem(ByVal sprdObj As FarPoint.Win.Spread.FpSpread, ByVal row As Integer, ByVal col As Integer, ByVal bookIndex As Integer)
        ' Finds the table entry for a spread row by counting only types enabled in bookIndex, then
        ' writes the cell's check state and the table's HanteiType into that item. Example: with
        ' types 2 and 5 enabled, row 1 is reached at i = 5.
        Dim idx As Integer = 0

        For i As Integer = 1 To HanteiTypeTBLCount
            If basTable.pKentouList(i, bookIndex) Then
                If idx = row Then
                    Me.mBookItem.Item(i, bookIndex).Checked = CBool(sprdObj.ActiveSheet.Cells(row, col).Value)
                    Me.mBookItem.Item(i, bookIndex).HanteiType = basTable.HanteiTypeTBL(i).HanteiType
                    Exit For
                End If
                idx = idx + 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Uses the row's SubIndexList entry directly as the Item index. col4 belongs to the first
    ''' other book and col5 to the second; any other column changes nothing.
    ''' </summary>
    Private Sub SelectSpreadSubRowItem(ByVal sprdObj As FarPoint.Win.Spread.FpSpread, ByVal row As Integer, ByVal col As Integer, ByVal bookIndex As Integer)
        If col = SprdSubCol.col4 Then
            Me.mBookItem.Item(Me.SubIndexList1(row + 1), bookIndex).Checked = CBool(sprdObj.ActiveSheet.Cells(row, col).Value)
            Me.mBookItem.Item((Me.SubIndexList1(row + 1)), bookIndex).HanteiType = Me.SubIndexList1(row + 1)
        ElseIf col = SprdSubCol.col5 Then
            Me.mBookItem.Item(Me.SubIndexList2(row + 1), bookIndex).Checked = CBool(sprdObj.ActiveSheet.Cells(row, col).Value)
            Me.mBookItem.Item((Me.SubIndexList2(row + 1)), bookIndex).HanteiType = Me.SubIndexList2(row + 1)
        End If
    End Sub


    ''' <summary>
    ''' 詳細検討の結果リストを作成するメソッド
    ''' </summary>
    Private Sub MakeKekkaList()
        ' Brings KekkaList in line with the check states. First, each checked main-book type adds
        ' or updates an entry with MainBookType 1, and each unchecked one removes the first entry
        ' with that HanteiType. If IsSyousaiKentou is False, all other entries are then dropped.
        ' Last comes each SprdSub row: with IsSubBook off, one MainBookType 2 entry is removed per
        ' row. Otherwise the row's type-2 entry is removed when neither other book is checked, and
        ' updated or added when at least one is.
        Dim addflag As Boolean

        'まず、チェックが入っているものを優先で入れていく
        For i As Integer = 1 To HanteiTypeTBLCount
            'チェングが入っていればリストに入れる
            If Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).Checked Then
                ' Entries are matched by HanteiType alone, so a checked type already in the list
                ' is updated in place rather than added twice.
                addflag = False             'リストに入っているかの判定フラグ
                'まず、リストに該当の判定があるかを調べる
                'リストにあればフラグを立てる
                For Each retitem As CDataKekkaItem In Me.mBookItem.KekkaList
                    If retitem.HanteiType = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).HanteiType Then
                        addflag = True
                        retitem.Jyouken = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).Jyouken
                        retitem.KekkaKoubai = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).KekkaKoubai
                        retitem.minKoubai = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).minKoubai
                        Exit For
                    End If
                Next
                'ないのであらたにいれる
                If Not addflag Then
                    Dim retitem As New CDataKekkaItem
                    retitem.MainBookType = 1
                    retitem.BookType = Me.mDataMain.SelectBookIndex
                    retitem.BookTypeList.Add(Me.mDataMain.SelectBookIndex)

                    retitem.HanteiType = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).HanteiType
                    retitem.Jyouken = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).Jyouken
                    retitem.KekkaKoubai = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).KekkaKoubai
                    retitem.minKoubai = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).minKoubai
                    Me.mBookItem.KekkaList.Add(retitem)

                End If
            Else
                'チェックがはいっていなければ、削除する
                For Each retitem As CDataKekkaItem In Me.mBookItem.KekkaList
                    If retitem.HanteiType = Me.mBookItem.Item(i, Me.mDataMain.SelectBookIndex).HanteiType Then
                        ' Leaving the loop right after Remove means the enumeration does not
                        ' continue over the changed list; only the first match is removed.
                        Me.mBookItem.KekkaList.Remove(retitem)
                        Exit For
                    End If
                Next
            End If
        Next

        '別マニュアルを使わない場合、別マニュアルのリストはクリアする
        If Not Me.mBookItem.IsSyousaiKentou Then
            ' Walks backwards so RemoveAt does not shift entries still to be visited. Example:
            ' with MainBookTypes 1, 2, 2, j = 2 and j = 1 remove the last two, and j = 0 keeps the
            ' first.
            For j As Integer = Me.mBookItem.KekkaList.Count - 1 To 0 Step -1
                If Me.mBookItem.KekkaList(j).MainBookType <> 1 Then
                    Me.mBookItem.KekkaList.RemoveAt(j)
                End If
            Next
        End If

        'つづいて別マニュアル分の処理
        Dim bidx As Integer
        Dim hanteitype As Integer
        ' i runs 1 to RowCount because the sub index arrays are 1-based. The type and source book
        ' come from the first other book when it has the type, else from the second.
        For i As Integer = 1 To SprdSub.ActiveSheet.RowCount
            If Me.SubIndexList1(i) <> 0 Then
                hanteitype = Me.SubIndexList1(i)
                bidx = Lblbook1Index
            Else
                hanteitype = Me.SubIndexList2(i)
                bidx = Lblbook2Index
            End If

            '別マニュアルを使わない場合、別マニュアルのリストはクリアする
            If Not Me.mBookItem.IsSubBook Then
                ' Only one MainBookType 2 entry is removed per sub row, whatever its HanteiType,
                ' so at most RowCount such entries go in this pass.
                For Each retitem As CDataKekkaItem In Me.mBookItem.KekkaList
                    If retitem.MainBookType = 2 Then
                        Me.mBookItem.KekkaList.Remove(retitem)
                        Exit For
                    End If
                Next
                Continue For
            End If

            '両方なければ削除する
            If Not Me.mBookItem.Item(Me.SubIndexList1(i), Me.Lblbook1Index).Checked And Not Me.mBookItem.Item(Me.SubIndexList2(i), Me.Lblbook2Index).Checked And Me.mBookItem.IsSubBook Then
                ' Neither other book is checked for this row, so its MainBookType 2 entry with the
                ' same HanteiType is dropped.
                For Each retitem As CDataKekkaItem In Me.mBookItem.KekkaList
                    If retitem.MainBookType = 2 And retitem.HanteiType = hanteitype Then
                        Me.mBookItem.KekkaList.Remove(retitem)
                        Exit For
                    End If
                Next
                Continue For
            End If

            'まず、リストに該当の判定があるかを調べる
            'リストにあればフラグを立てる
            Dim idx As Integer = 0
            addflag = False
            ' BookTypeList is rebuilt from scratch to list only the books currently checked.
            ' Jyouken, KekkaKoubai and minKoubai come from bidx, which is the first other book
            ' whenever it has the type, even if only the second is checked.
            For Each retitem As CDataKekkaItem In Me.mBookItem.KekkaList
                If retitem.MainBookType = 2 And retitem.HanteiType = hanteitype Then
                    addflag = True
                    retitem.BookTypeList.Clear()
                    If Me.mBookItem.Item(Me.SubIndexList1(i), Lblbook1Index).Checked Then
                        retitem.BookTypeList.Add(Lblbook1Index)
                    End If
                    If Me.mBookItem.Item(Me.SubIndexList2(i), Lblbook2Index).Checked Then
                        retitem.BookTypeList.Add(Lblbook2Index)
                    End If

                    retitem.Jyouken = Me.mBookItem.Item(hanteitype, bidx).Jyouken
                    retitem.KekkaKoubai = Me.mBookItem.Item(hanteitype, bidx).KekkaKoubai
                    retitem.minKoubai = Me.mBookItem.Item(hanteitype, bidx).minKoubai
                    Exit For
                End If
            Next
            'ないのであらたにいれる
            If Not addflag Then
                ' A new entry always records Lblbook1Index as BookType, while BookTypeList holds
                ' whichever of the two books are checked.
                Dim retitem As New CDataKekkaItem
                retitem.MainBookType = 2
                retitem.BookType = Lblbook1Index
                If Me.mBookItem.Item(Me.SubIndexList1(i), Lblbook1Index).Checked Then
                    retitem.BookTypeList.Add(Lblbook1Index)
                End If
                If Me.mBookItem.Item(Me.SubIndexList2(i), Lblbook2Index).Checked Then
                    retitem.BookTypeList.Add(Lblbook2Index)
                End If

                retitem.HanteiType = hanteitype
                retitem.Jyouken = Me.mBookItem.Item(hanteitype, bidx).Jyouken
                retitem.KekkaKoubai = Me.mBookItem.Item(hanteitype, bidx).KekkaKoubai
                retitem.minKoubai = Me.mBookItem.Item(hanteitype, bidx).minKoubai
                Me.mBookItem.KekkaList.Add(retitem)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Column numbers of SprdMain: col1 detail button, col2 type name, col3 result text, col4
    ''' checkbox.
    ''' </summary>
    Enum SprdMainCol As Integer
        col1 = 0
        col2 = 1
        col3 = 2
        col4 = 3
    End Enum

    ''' <summary>
    ''' Column numbers of SprdSub: col1 to col3 as in SprdMainCol, and col4 and col5 the checkboxes
    ''' for Lblbook1Index and Lblbook2Index.
    ''' </summary>
    Enum SprdSubCol As Integer
        col1 = 0
        col2 = 1
        col3 = 2
        col4 = 3
        col5 = 4
    End Enum

End Class
