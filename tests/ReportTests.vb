Imports System.Drawing
Imports System.Linq
Imports System.Text.RegularExpressions
Imports System.Threading
Imports CutPlan

''' <summary>
''' Step 4 (frmKoubaiList): the decided slope, the result list and the study report written through
''' the Word stand-in. The project state is built through steps 1 to 3 as a user builds it.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' The mark colour for the gentlest slope, kept as an ARGB integer so that it can be compared
    ''' with a cell's BackColor.ToArgb(). Comparing Color values directly would also compare their
    ''' name state.
    ''' </summary>
    Private Shared ReadOnly Yellow As Integer = Color.FromArgb(248, 220, 92).ToArgb()

    <Fact>
    Public Sub WordWritesCoverSummaryAndEachResultWithPageNumbers()
        Dim f = OpenList()
        ' The slope typed here, 1.2, is the figure that appears in the decision sentence checked
        ' below.
        Dim html = Report(f, "1.2")

        Assert.Contains("<p>業務名：県道改良工事</p>", html)
        Assert.Contains("<p>備考：第2工区</p>", html)
        Assert.Contains("<tr><td>溶結凝灰岩の検討</td><td>道路土工 切土工・斜面安定工指針 (社)日本道路協会</td></tr>", html)
        Assert.Contains("<tr><td>標準のり面勾配</td><td>軟岩相当</td><td>1：0.5～1：1.2</td></tr>", html)
        Assert.Contains("<tr><td>溶結凝灰岩の検討</td><td>湧水：あり</td><td>1：0.5程度</td></tr>", html)
        Assert.Contains("切土のり面勾配は 1：1.2 と決定する。", html)
        Assert.Contains("地山の土質「軟岩相当」の標準のり面勾配 1：0.5～1：1.2 を適用する。", html)
        Assert.Contains("湧水が確認できることから、切土勾配は1：0.5程度と評価できる。", html)
        ' Body cuts the text at <body>, so only the body is searched for a leftover #word# token
        ' and the head is not.
        Assert.DoesNotMatch("#\w+#", Body(html))
        ' Cover, summary, then the sections in the list's order.
        Dim order = {"業務名：", "<h3>総括表</h3>", "<h3>標準のり面勾配</h3>", "<h3>溶結凝灰岩の検討</h3>"}.Select(Function(s) html.IndexOf(s)).ToArray()
        Assert.DoesNotContain(-1, order)
        Assert.Equal(order.OrderBy(Function(i) i).ToArray(), order)
        ' The cover is a section of its own without a number; the rest is numbered from 1, top right.
        Dim cover = Body(html).Substring(0, Body(html).IndexOf("newpage"">"))
        Assert.Contains("業務名：", cover)
        Assert.DoesNotContain("pageno", cover)
        ' The pages after the cover carry right-aligned numbers 1 to 5 in document order.
        Assert.Equal({"right 1", "right 2", "right 3", "right 4", "right 5"}, PageNumbers(html))
        ' Once the report has finished, both the list form and its MDI parent are enabled again,
        ' and no cancel dialog is left open.
        UI.Run(Sub()
                   Assert.True(f.Enabled AndAlso f.MdiParent.Enabled)
                   Assert.Empty(Application.OpenForms.OfType(Of frmCancelDlg)())
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub PrintOptionsChooseCoverSummaryAndPageNumbers()
        Dim f = OpenList()
        ' The dialog turns off the cover, picks position index 4 (中央下) and sets the start number
        ' to 3.
        PrintOptions(f, Sub(d)
                            d.ChkHyoushi.Checked = False
                            d.CmbPagePos.SelectedIndex = 4   ' 中央下
                            ' Focus moves into the box before typing and onto OK before the click,
                            ' as a user's would. Any handling tied to entering or leaving the box
                            ' therefore runs before OK.
                            d.txtPageNo.Focus()
                            d.txtPageNo.Text = "3"
                            d.BtnOK.Focus()
                            d.BtnOK.PerformClick()
                        End Sub)
        Dim html = Report(f, "1.2")

        Assert.DoesNotContain("業務名：", html)
        Assert.Matches("<div class=""page"">\s*<h3>総括表</h3>", html)
        ' The same five numbered pages now start at 3 and are centred.
        Assert.Equal({"center 3", "center 4", "center 5", "center 6", "center 7"}, PageNumbers(html))
        ' Only whitespace may separate the number's closing div from the closing tag of its
        ' container, so the number is the container's last element.
        Assert.Matches("text-align: center"">3</div>\s*</div>", html)   ' in the footer

        ' The cover back, without the summary and without page numbers.
        PrintOptions(f, Sub(d)
                            ' The choices are kept between openings: the dialog reopens with the
                            ' cover still unchecked from the first run.
                            Assert.False(d.ChkHyoushi.Checked)
                            d.ChkHyoushi.Checked = True
                            d.ChkSoukatuReport.Checked = False
                            d.ChkPage.Checked = False
                            d.BtnOK.PerformClick()
                        End Sub)
        html = Report(f, "1.2")
        Assert.Contains("<p>業務名：県道改良工事</p>", html)
        Assert.DoesNotContain("<h3>総括表</h3>", html)
        ' With the summary off, the first section follows the cover's page break directly.
        Assert.Matches("newpage"">\s*<h3>標準のり面勾配</h3>", html)
        ' With ChkPage cleared, no pageno div is written at all.
        Assert.Empty(PageNumbers(html))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub PrintOptionsCancelledLeaveTheReportAsItWas()
        Dim f = OpenList()
        PrintOptions(f, Sub(d)
                            d.ChkHyoushi.Checked = False
                            d.CmbPagePos.SelectedIndex = 4
                            ' Cancel is clicked after the same changes as the previous test, so
                            ' none of them may reach the report.
                            d.BtnCancel.PerformClick()
                        End Sub)
        Dim html = Report(f, "1.2")

        Assert.Contains("<p>業務名：県道改良工事</p>", html)
        ' The cover is still present and numbering still starts at right 1, which shows that the
        ' cancelled changes were dropped.
        Assert.Equal("right 1", PageNumbers(html).First())
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub OtherBooksCheckIsNamedInTheSummaryAndWritten()
        Dim f = OpenList(otherBook:=True)
        ' Adopting the other book's check adds a third row. Cell (2, 2) is zero-based, so it is
        ' that row's third column, and it holds the book's title.
        UI.Run(Sub() Assert.Equal("新・斜面崩壊防止工事の設計と実例", CStr(f.SprdList.ActiveSheet.Cells(2, 2).Value)))
        Dim html = Report(f, "1.2")

        ' This sentence is expected in the report when another book's check is among the results.
        Assert.Contains("また、今回は、他の基準に記載されている評価も行い、切土のり面勾配を決定する。", html)
        Assert.Contains("<tr><td>しらすの検討検討(鹿児島県しらす対策研究会)</td><td>新・斜面崩壊防止工事の設計と実例 国土交通省 河川局砂防部</td></tr>", html)
        Assert.Contains("<tr><td>しらすの検討検討(鹿児島県しらす対策研究会)</td><td>中硬質しらす(硬度27(mm)以上)相当</td>", html)
        Assert.Contains("中硬質しらす(硬度27(mm)以上)相当であるため、切土勾配は1：0.5より緩い勾配と評価できる。", html)
        Assert.DoesNotMatch("#\w+#", Body(html))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub CancelStopsTheReportWithoutHandingItOver()
        Dim f = OpenList()
        ' The stand-in writes the report in a few milliseconds; as with a real Word, the worker is
        ' held at its first page until the user has clicked 中止.
        Dim hold As SlowWord = Nothing
        UI.Run(Sub()
                   ' The slope is typed on the program's thread before the click, so the Word
                   ' button sees a decided slope.
                   f.EditKoubai.Text = "1.2"
                   ' Made first: a new form puts WinForms' own context back in place.
                   Assert.NotNull(Global.CutPlan.My.MyProject.Forms.frmCancelDlg)
                   ' The worker is started while hold is the current context, so its posts go
                   ' through hold. The Finally block puts the inner context back even if the click
                   ' throws, so later work on this thread is not routed through hold.
                   hold = New SlowWord(SynchronizationContext.Current)
                   SynchronizationContext.SetSynchronizationContext(hold)
                   Try
                       f.BtnWord.PerformClick()
                   Finally
                       SynchronizationContext.SetSynchronizationContext(hold.Inner)
                   End Try
               End Sub)
        ' The first post from the worker sets AtFirstPage, which proves the report has started.
        ' The 30-second limit turns a hang into a failure.
        Assert.True(hold.AtFirstPage.Wait(30000), "the report did not start")
        ' 中止 is clicked while the worker is still blocked inside its first post.
        UI.Run(Sub() Application.OpenForms.OfType(Of frmCancelDlg)().Single().BtnCancel.PerformClick())
        ' Releasing the worker only now means the cancel request is already in place when its
        ' first progress report reaches the form.
        hold.Go.Set()
        ' The test waits for the Word button to be enabled again, as it is at the end of a normal
        ' run.
        WaitForWord(f)

        UI.Run(Sub()
                   Assert.Null(basWordOut.PWord)   ' closed unsaved and Word quit: nothing handed over
                   Assert.True(f.Enabled AndAlso f.MdiParent.Enabled)
                   Assert.Empty(Application.OpenForms.OfType(Of frmCancelDlg)())
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub WordRefusesWithItsMessageWhileInputIsMissing()
        ' No results at all (step 4 straight from a new project).
        Dim m = UI.NewProject()
        ' Button4 is clicked straight from a new project, so the list has no results at all.
        UI.Run(Sub() m.Button4.PerformClick())
        Assert.Equal({"検討項目がありません。"}, WordMessages(ListOf(m), "1.2"))

        ' The standard slope is wanted but no row is adopted.
        m = UI.NewProject()
        ' The standard-slope check is switched on, but no row of the table is clicked, so the
        ' result stays unset.
        UI.Run(Sub()
                   m.Button2.PerformClick()
                   DirectCast(m.ActiveMdiChild, frmNorimenKoubaiTable).CheckNorimenkoubai.Checked = True
                   m.Button4.PerformClick()
               End Sub)
        Assert.Equal({"未設定の項目があります。確認してください。"}, WordMessages(ListOf(m), "1.2"))

        ' Every result set, but no slope decided.
        Assert.Equal({"切土のり面勾配が未入力です。"}, WordMessages(OpenList(), ""))
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub EditKoubaiStoresTheDecidedSlope()
        Dim f = OpenList()
        Dim m = UI.Main()
        UI.Run(Sub()
                   ' Moving to step 1 stores the typed text: "1.5" becomes the Double 1.5 in book
                   ' 1's KetteiKoubai.
                   f.EditKoubai.Text = "1.5"
                   m.Button1.PerformClick()
                   Assert.Equal(1.5, PDataMain.BookInfo.Item(1).KetteiKoubai)
                   m.Button4.PerformClick()
                   ' Button4 shows a list form again, so f is fetched anew and its box is filled
                   ' from the stored value.
                   f = ListOf(m)
                   Assert.Equal("1.5", f.EditKoubai.Text)
                   ' An empty box is stored as DBLNULL, not as 0, and DBLNULL is shown again as
                   ' empty text.
                   f.EditKoubai.Text = ""
                   m.Button1.PerformClick()
                   Assert.Equal(DBLNULL, PDataMain.BookInfo.Item(1).KetteiKoubai)
                   m.Button4.PerformClick()
                   Assert.Equal("", ListOf(m).EditKoubai.Text)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub ListMarksTheGentlestSlopeAndTheClickedRow()
        Dim f = OpenList()
        UI.Run(Sub()
                   Dim s = f.SprdList.ActiveSheet
                   Assert.Equal({"標準のり面勾配", "溶結凝灰岩の検討"}, Names(f))
                   ' Trim keeps the comparison independent of any padding around the cell text.
                   Assert.Equal("1：0.5～1：1.2", CStr(s.Cells(0, 1).Value).Trim())
                   ' 1：0.5～1：1.2 (1.2) is gentler than 1：0.5程度 (0.5).
                   Assert.Equal(Yellow, s.Cells(0, 1).BackColor.ToArgb())
                   ' The other row's slope cell keeps the plain spread colour.
                   Assert.Equal(SPREAD_BACKCOLOR.ToArgb(), s.Cells(1, 1).BackColor.ToArgb())

                   ' Selecting row 1 colours its slope cell with the selection colour, while the
                   ' yellow mark on row 0 stays.
                   ClickCell(f.SprdList, 1, 0)
                   Assert.Equal(SPREAD_BACKCOLOR_SELECT.ToArgb(), s.Cells(1, 1).BackColor.ToArgb())
                   Assert.Equal(Yellow, s.Cells(0, 1).BackColor.ToArgb())

                   ' Clicking column 2 of row 0 also selects that row: its name cell takes the
                   ' selection colour, and row 1's name cell goes back to plain.
                   ClickCell(f.SprdList, 0, 2)
                   Assert.Equal(SPREAD_BACKCOLOR_SELECT.ToArgb(), s.Cells(0, 0).BackColor.ToArgb())
                   Assert.Equal(SPREAD_BACKCOLOR.ToArgb(), s.Cells(1, 0).BackColor.ToArgb())
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    <Fact>
    Public Sub UpDownReorderTheResultsAndDefaultRestoresTheOrder()
        Dim f = OpenList()
        Dim m = UI.Main()
        Dim texts As New List(Of String)
        UI.Run(Sub()
                   Dim s = f.SprdList.ActiveSheet
                   ' Row 1 is selected so that Up has a row to move.
                   ClickCell(f.SprdList, 1, 0)
                   f.BtnUP.PerformClick()
                   Assert.Equal({"溶結凝灰岩の検討", "標準のり面勾配"}, Names(f))
                   ' The selection follows the moved item to row 0.
                   Assert.Equal(0, s.ActiveRowIndex)
                   Assert.Equal(Yellow, s.Cells(1, 1).BackColor.ToArgb())   ' the mark follows the slope
                   f.BtnUP.PerformClick()                                   ' already at the top
                   Assert.Equal({"溶結凝灰岩の検討", "標準のり面勾配"}, Names(f))

                   f.BtnDown.PerformClick()
                   Assert.Equal({"標準のり面勾配", "溶結凝灰岩の検討"}, Names(f))
                   ' Down moves the same item back, and the selection follows it to row 1.
                   Assert.Equal(1, s.ActiveRowIndex)
                   f.BtnDown.PerformClick()                                 ' already at the bottom
                   Assert.Equal({"標準のり面勾配", "溶結凝灰岩の検討"}, Names(f))

                   ' The reversed order is left in place for the Default checks that follow.
                   f.BtnUP.PerformClick()
               End Sub)
        ' When No is the reply, Default keeps the reversed order.
        UI.Answer(texts, DialogResult.No)
        UI.Run(Sub() f.BtnDefault.PerformClick())
        UI.Run(Sub() Assert.Equal({"溶結凝灰岩の検討", "標準のり面勾配"}, Names(f)))
        ' The order is what the project keeps.
        UI.Run(Sub()
                   m.Button1.PerformClick()
                   ' HanteiType 3 is the spring-water check (CDataJyouken03, 1：0.5程度). Its place
                   ' at the head of KekkaList shows that the reversed order was saved with the
                   ' project.
                   Assert.Equal(3, PDataMain.BookInfo.Item(1).KekkaList(0).HanteiType)
                   m.Button4.PerformClick()
                   f = ListOf(m)
               End Sub)
        ' When Yes is the reply, Default restores the original order, and the yellow mark returns
        ' to row 0.
        UI.Answer(texts, DialogResult.Yes)
        UI.Run(Sub()
                   f.BtnDefault.PerformClick()
                   Assert.Equal({"標準のり面勾配", "溶結凝灰岩の検討"}, Names(f))
                   Assert.Equal(Yellow, f.SprdList.ActiveSheet.Cells(0, 1).BackColor.ToArgb())
               End Sub)
        ' The same confirmation text is collected for both Default clicks, in the order they were
        ' made.
        Assert.Equal({"検討項目の並び順を、元に戻してもよろしいですか？", "検討項目の並び順を、元に戻してもよろしいですか？"}, texts)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- helpers ----

    ''' <summary>
    ''' Steps 1 to 4 as a user takes them: 業務名 and 備考, the standard row 軟岩相当 adopted, the
    ''' detailed check 溶結凝灰岩 (湧水 あり) run through its dialog, and optionally another book's check
    ''' (しらす, 鹿児島県しらす対策研究会) adopted; then frmKoubaiList.
    ''' </summary>
    Private Function OpenList(Optional ByVal otherBook As Boolean = False) As frmKoubaiList
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Dim book = DirectCast(m.ActiveMdiChild, frmBook)
                   ' These two values are the ones the report tests later look for on the cover.
                   book.TextGyoumumei.Text = "県道改良工事"
                   book.TextBikou.Text = "第2工区"
                   m.Button2.PerformClick()
                   Dim table = DirectCast(m.ActiveMdiChild, frmNorimenKoubaiTable)
                   table.CheckNorimenkoubai.Checked = True
                   ' Clicking cell (1, 4) of the table adopts the 軟岩相当 row as the standard slope.
                   ClickCell(table.SprdNoriTable, 1, 4)
                   m.Button3.PerformClick()
               End Sub)
        ' The answer for DlgKentou03 comes before the grid click that opens it. Index 0 is 湧水 あり,
        ' which gives 1：0.5程度.
        UI.OnModal(Sub(d)
                       Dim dlg = DirectCast(d, DlgKentou03)
                       dlg.CmbWakimizu.SelectedIndex = 0
                       dlg.OK_Button.PerformClick()
                   End Sub)
        ' Column 0 of row 2 in SprdMain is the row's 詳細検討 button.
        UI.Run(Sub() ClickCell(DirectCast(m.ActiveMdiChild, frmKentouMainBook).SprdMain, 2, 0))
        If otherBook Then
            UI.OnModal(Sub(d)
                           Dim dlg = DirectCast(d, DlgKentou11)
                           ' Index 1 of the shirasu class gives the 硬度27(mm)以上 wording that the
                           ' other-book report test expects.
                           dlg.CmbKubun.SelectedIndex = 1
                           dlg.OK_Button.PerformClick()
                       End Sub)
            UI.Run(Sub()
                       Dim kentou = DirectCast(m.ActiveMdiChild, frmKentouMainBook)
                       ' Checking ChkOthersReference comes first; the click on SprdSub (0, 0) then
                       ' opens DlgKentou11.
                       kentou.ChkOthersReference.Checked = True
                       ClickCell(kentou.SprdSub, 0, 0)
                   End Sub)
        End If
        UI.Run(Sub() m.Button4.PerformClick())
        Assert.Equal(0, UI.HandlersLeft())
        Return UI.Eval(Function() ListOf(m))
    End Function

    Private Function ListOf(ByVal m As MainPanel) As frmKoubaiList
        ' The list is expected to be the active MDI child after Button4. The cast fails if another
        ' form is active.
        Return DirectCast(m.ActiveMdiChild, frmKoubaiList)
    End Function

    Private Function Names(ByVal f As frmKoubaiList) As String()
        Dim s = f.SprdList.ActiveSheet
        ' Column 0 of each row in grid order, which is the order the report sections follow.
        Return Enumerable.Range(0, s.RowCount).Select(Function(r) CStr(s.Cells(r, 0).Value)).ToArray()
    End Function

    ''' <summary>Opens 出力設定 by the link and lets handler answer it.</summary>
    Private Sub PrintOptions(ByVal f As frmKoubaiList, ByVal handler As Action(Of DlgPrintOption))
        UI.OnModal(Sub(d) handler(DirectCast(d, DlgPrintOption)))
        UI.Run(Sub()
                   ' LinkLabel has no public way to raise a click, so its protected OnLinkClicked
                   ' is called through reflection with the first link. This raises LinkClicked as
                   ' a user's click would.
                   GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.LinkLabel1, New Object() {New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0))})
               End Sub)
        Assert.Equal(0, UI.HandlersLeft())
    End Sub

    ''' <summary>Types the slope, clicks Word, waits for the worker and returns the report handed to the user.</summary>
    Private Function Report(ByVal f As frmKoubaiList, ByVal koubai As String) As String
        UI.Run(Sub()
                   f.EditKoubai.Text = koubai
                   f.BtnWord.PerformClick()
               End Sub)
        WaitForWord(f)
        ' The report path is read from basWordOut.PWord after the worker has finished. It must
        ' point to a file that exists.
        Dim file = UI.Eval(Function() basWordOut.PWord.ReportFile)
        Assert.True(IO.File.Exists(file), "no report was handed over")
        Return IO.File.ReadAllText(file)
    End Function

    ''' <summary>Pumps the program's thread until RunWorkerCompleted has enabled Word again (60 s at most).</summary>
    Private Sub WaitForWord(ByVal f As frmKoubaiList)
        ' The deadline makes a stalled worker fail the test after 60 seconds instead of hanging
        ' it; Sleep spaces out the checks by 20 ms.
        Dim until = DateTime.Now.AddSeconds(60)
        Do
            Thread.Sleep(20)
            If UI.Eval(Function()
                           UI.Pump()
                           Return f.BtnWord.Enabled
                       End Function) Then Exit Sub
        Loop While DateTime.Now < until
        ' This is reached only when the deadline passes without the Word button becoming enabled.
        Assert.True(False, "the report did not finish")
    End Sub

    ''' <summary>Clicks Word with the slope typed and returns the messages shown; nothing may start.</summary>
    Private Function WordMessages(ByVal f As frmKoubaiList, ByVal koubai As String) As List(Of String)
        Dim texts As New List(Of String)
        UI.Answer(texts)
        UI.Run(Sub()
                   f.EditKoubai.Text = koubai
                   f.BtnWord.PerformClick()
                   ' A refused click must leave the button and the form enabled and open no cancel
                   ' dialog, which shows that no worker was started.
                   Assert.True(f.BtnWord.Enabled AndAlso f.Enabled)
                   Assert.Empty(Application.OpenForms.OfType(Of frmCancelDlg)())
               End Sub)
        Return texts
    End Function

    ''' <summary>
    ''' The program's synchronization context as the report worker sees it, except that the worker's
    ''' first progress report (page 1) waits for Go: the report is still running when 中止 is clicked.
    ''' </summary>
    Private Class SlowWord
        Inherits SynchronizationContext
        ''' <summary>
        ''' The context that was current when hold was made. Every call is passed on to it, and the
        ''' test restores it after the click.
        ''' </summary>
        Public ReadOnly Inner As SynchronizationContext
        Public ReadOnly AtFirstPage As New ManualResetEventSlim(False)
        Public ReadOnly Go As New ManualResetEventSlim(False)
        ''' <summary>
        ''' Captured when hold is constructed on the program's thread. Posts from that thread are
        ''' never held.
        ''' </summary>
        Private ReadOnly mUiThread As Integer = Thread.CurrentThread.ManagedThreadId

        Public Sub New(ByVal inner As SynchronizationContext)
            Me.Inner = inner
        End Sub

        Public Overrides Sub Post(ByVal d As SendOrPostCallback, ByVal state As Object)
            ' Only the first post from another thread is held, which is the worker's first
            ' progress report. Go.Wait returns after 30 seconds at most, so a test that never sets
            ' Go cannot block the worker forever.
            If Thread.CurrentThread.ManagedThreadId <> mUiThread AndAlso Not AtFirstPage.IsSet Then
                AtFirstPage.Set()
                Go.Wait(30000)
            End If
            Inner.Post(d, state)
        End Sub

        ''' <summary>
        ''' Send is passed through unheld; only Post is delayed.
        ''' </summary>
        Public Overrides Sub Send(ByVal d As SendOrPostCallback, ByVal state As Object)
            Inner.Send(d, state)
        End Sub

        Public Overrides Sub OperationStarted()
            Inner.OperationStarted()
        End Sub

        Public Overrides Sub OperationCompleted()
            Inner.OperationCompleted()
        End Sub

        ''' <summary>
        ''' Returning Me means any copy taken shares the same events and thread id, so the hold
        ''' still applies.
        ''' </summary>
        Public Overrides Function CreateCopy() As SynchronizationContext
            Return Me
        End Function
    End Class

    Private Function Body(ByVal html As String) As String
        ' If "<body>" is missing, IndexOf returns -1 and Substring throws, failing the test.
        Return html.Substring(html.IndexOf("<body>"))
    End Function

    ''' <summary>The page numbers shown, in order, as "alignment number".</summary>
    Private Function PageNumbers(ByVal html As String) As String()
        ' For example, <div class="pageno" style="text-align: right">1</div> yields "right 1". The
        ' matches are in document order.
        Return Regex.Matches(html, "<div class=""pageno"" style=""text-align: (\w+)"">(\d+)</div>").Cast(Of Match)().Select(Function(x) x.Groups(1).Value & " " & x.Groups(2).Value).ToArray()
    End Function
End Class
