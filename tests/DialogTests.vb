Imports CutPlan

''' <summary>
''' The check dialogs as frmKentouMainBook opens them: flow button 詳細検討, then the row's 詳細検討
''' button cell in SprdMain; each dialog is driven by a queued UI.OnModal handler. The chart dialogs
''' (01, 07–10, 12–14, 16, 17 and PicGraph for 15) are left out: their Load draws the chart, which
''' throws under Mono, and Mono then ends the application (Application.Exit); their rules are in
''' RuleTests.
''' </summary>
Public Class DialogTests

    Private Const ColButton As Integer = 0
    Private Const ColKekka As Integer = 2
    Private Const ColCheck As Integer = 3

    ''' <summary>詳細検討 (flow button 3) for book 1, a new project's book, or book 2 chosen in frmBook.</summary>
    Private Shared Function OpenKentou(ByVal m As MainPanel, Optional ByVal book2 As Boolean = False) As frmKentouMainBook
        If book2 Then DirectCast(m.ActiveMdiChild, frmBook).ChkSelectBook2.Checked = True
        m.Button3.PerformClick()
        UI.Pump()
        Return DirectCast(m.ActiveMdiChild, frmKentouMainBook)
    End Function

    Private Shared Function BookItem(ByVal f As frmKentouMainBook) As CDataCommonBookItem
        Return DirectCast(UI.Field(f, "mBookItem"), CDataCommonBookItem)
    End Function

    <Fact>
    Public Sub OkStoresTheSlopeInTheBookItemAndTheGridShowsIt()
        Dim m = UI.NewProject()
        Dim shown As String = Nothing
        UI.Run(Sub()
                   Dim f = OpenKentou(m)
                   UI.OnModal(Sub(d)
                                  Dim dlg = DirectCast(d, DlgKentou02)
                                  dlg.CmbBunrui.SelectedIndex = 1
                                  dlg.CmbWakimizu.SelectedIndex = 1
                                  shown = dlg.UcKoubai.LblKoubai.Text
                                  dlg.OK_Button.PerformClick()
                              End Sub)
                   ClickCell(f.SprdMain, 1, ColButton)             'row 1 of book 1: しらすの検討 (type 2)
                   UI.Pump()
                   Assert.Equal("1：0.8～1：1.2", shown)
                   Dim item = BookItem(f).Item(2, 1)
                   Assert.Equal("1：0.8～1：1.2", item.KekkaKoubai)
                   Assert.Equal(1.2, item.minKoubai)
                   Assert.Equal("分類：軟質しらす  湧水：なし", item.Jyouken)
                   Assert.True(item.Checked)
                   Assert.True(item.InputData)
                   Assert.Equal("1：0.8～1：1.2", f.SprdMain.ActiveSheet.Cells(1, ColKekka).Text)
                   Assert.Equal(True, f.SprdMain.ActiveSheet.Cells(1, ColCheck).Value)
                   Assert.False(f.SprdMain.ActiveSheet.Cells(1, ColCheck).Locked)
                   ' The screen edits its own copy; leaving the step hands the result to the program's data.
                   Assert.Equal("", basMain.PDataMain.BookInfo.Item(1).Item(2, 1).KekkaKoubai)
                   m.Button1.PerformClick()
                   UI.Pump()
                   Assert.Equal("1：0.8～1：1.2", basMain.PDataMain.BookInfo.Item(1).Item(2, 1).KekkaKoubai)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheStoredCheckAsItWas()
        ' DlgKentou06 also shows its own branches: Load restores class and height without the class
        ' change rebuilding the height list, and a class change does rebuild it and clears the height.
        Dim m = UI.NewProject()
        Dim restored As String = Nothing, heights As Integer, heightAfter As Integer, slopeAfter As String = Nothing
        UI.Run(Sub()
                   Dim f = OpenKentou(m)
                   UI.OnModal(Sub(d)
                                  Dim dlg = DirectCast(d, DlgKentou06)
                                  dlg.CmbKubun.SelectedIndex = 1
                                  dlg.CmbKirido.SelectedIndex = 3
                                  dlg.OK_Button.PerformClick()
                              End Sub)
                   ClickCell(f.SprdMain, 5, ColButton)             'type 6
                   UI.Pump()
                   UI.OnModal(Sub(d)
                                  Dim dlg = DirectCast(d, DlgKentou06)
                                  restored = dlg.CmbKubun.SelectedIndex & "," & dlg.CmbKirido.SelectedIndex & " " & dlg.UcKoubai.LblKoubai.Text
                                  dlg.CmbKubun.SelectedIndex = 3
                                  heights = dlg.CmbKirido.Properties.Items.Count
                                  heightAfter = dlg.CmbKirido.SelectedIndex
                                  dlg.CmbKirido.SelectedIndex = 2
                                  slopeAfter = dlg.UcKoubai.LblKoubai.Text
                                  dlg.Cancel_Button.PerformClick()
                              End Sub)
                   ClickCell(f.SprdMain, 5, ColButton)
                   UI.Pump()
                   Assert.Equal("1,3 1：1.2～1：1.5", restored)
                   Assert.Equal(3, heights)
                   Assert.Equal(-1, heightAfter)
                   Assert.Equal("1：0.6～1：0.8", slopeAfter)
                   Dim bi = BookItem(f)
                   Assert.Equal("1：1.2～1：1.5", bi.Item(6, 1).KekkaKoubai)
                   Assert.Equal(1.5, bi.Item(6, 1).minKoubai)
                   Assert.Equal("岩質区分：風化花崗岩  切土高(m)：30～50", bi.Item(6, 1).Jyouken)
                   Assert.Equal({1, 3}, {bi.Jyouken06.KubunIndex, bi.Jyouken06.KiridoIndex})
                   Assert.Equal("1：1.2～1：1.5", f.SprdMain.ActiveSheet.Cells(5, ColKekka).Text)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub OkWithNothingChosenShowsTheMessageAndTheDialogStaysOpen()
        ' しらすの検討 (鹿児島県しらす対策研究会), type 11, is listed by book 2 only (row 10 there).
        Dim m = UI.NewProject()
        Dim texts As New List(Of String)
        Dim stillOpen As Boolean
        UI.Run(Sub()
                   Dim f = OpenKentou(m, book2:=True)
                   UI.OnModal(Sub(d)
                                  Dim dlg = DirectCast(d, DlgKentou11)
                                  UI.Answer(texts)
                                  dlg.OK_Button.PerformClick()
                                  stillOpen = dlg.Visible AndAlso dlg.DialogResult = DialogResult.None
                                  dlg.Cancel_Button.PerformClick()
                              End Sub)
                   ClickCell(f.SprdMain, 10, ColButton)
                   UI.Pump()
                   Assert.Equal({"未入力のデータがあります。確認してください。"}, texts)
                   Assert.True(stillOpen)
                   Assert.False(BookItem(f).Item(11, 2).InputData)
                   Assert.Equal("", BookItem(f).Item(11, 2).KekkaKoubai)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub KaisetuOpensTheExplanationOfItsOwnCheckType()
        ' Types 4 and 5 share DlgKentou04; 解説 must name the type the row opened (5).
        Dim m = UI.NewProject()
        Dim title As String = Nothing
        UI.Run(Sub()
                   Dim f = OpenKentou(m)
                   UI.OnModal(Sub(d)
                                  Dim dlg = DirectCast(d, DlgKentou04)
                                  UI.OnModal(Sub(r)
                                                 title = r.GetType().Name & ": " & r.Text
                                                 r.DialogResult = DialogResult.OK
                                             End Sub)
                                  dlg.SBtnKaisetu.PerformClick()
                                  dlg.Cancel_Button.PerformClick()
                              End Sub)
                   ClickCell(f.SprdMain, 4, ColButton)
                   UI.Pump()
                   Assert.Equal("RefKentouKaisetu: 解説 - 火山灰質有機質土及び火山灰質粘性土の検討", title)
                   Assert.False(BookItem(f).Item(5, 1).InputData)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub
End Class
