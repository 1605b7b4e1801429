Imports System.Drawing
Imports System.Reflection
Imports CutPlan
Imports FarPoint.Win.Spread
Imports Microsoft.VisualBasic.PowerPacks

''' <summary>Helpers of ScreenTests and MainWindowTests for driving the step screens the way a person does.</summary>
Public MustInherit Class ScreenDriver
    ''' <summary>The step screen the main window shows now.</summary>
    Protected Shared Function Screen(Of T As Form)(ByVal m As MainPanel) As T
        Return DirectCast(m.ActiveMdiChild, T)
    End Function

    ''' <summary>The working copy the shown step screen edits (what the main window takes on a switch).</summary>
    Protected Shared Function Working(ByVal m As MainPanel) As CDataMain
        Return DirectCast(m.ActiveMdiChild, IChildForm).GetDataMain()
    End Function

    ''' <summary>Presses one of the main window's flow buttons.</summary>
    Protected Shared Sub Flow(ByVal button As Control)
        DirectCast(button, DevExpress.XtraEditors.SimpleButton).PerformClick()
        UI.Pump()
    End Sub
End Class

Public Class ScreenTests
    Inherits ScreenDriver

    ' ---- the tables SetDataInitTABLE fills ----
    <Fact>
    Public Sub TablesListEachBooksChecksAndTheStandardSlopes()
        UI.Main()
        UI.Run(Sub()
                   Dim listed = Function(book As Integer) Enumerable.Range(0, 18).Where(Function(t) basTable.pKentouList(t, book)).ToArray()
                   Assert.Equal(Enumerable.Range(1, 10).ToArray(), listed(1))
                   Assert.Equal(Enumerable.Range(1, 17).ToArray(), listed(2))
                   Assert.Equal(Enumerable.Range(1, 17).Where(Function(t) t <> 11).ToArray(), listed(3))
                   Assert.Empty(listed(0))
                   ' Entry t is check type t, so a grid row's type finds its name by index.
                   Assert.All(Enumerable.Range(0, 18), Sub(t) Assert.Equal(t, basTable.HanteiTypeTBL(t).HanteiType))
                   Assert.Equal("しらすの検討", basTable.HanteiTypeTBL(2).HanteiMeisyou)
                   Assert.Equal("割れ目が流れ盤となる場合の検討", basTable.HanteiTypeTBL(17).HanteiMeisyou)
                   ' Each standard row's figure is the gentlest slope of its range (the last number of the text).
                   For r As Integer = 0 To 13
                       Dim row = basTable.BaseNorikoubaiReportTBL(r)
                       Dim figures = System.Text.RegularExpressions.Regex.Matches(row.KoubaiString, "\d+\.\d+")
                       Assert.Equal(CDbl(figures(figures.Count - 1).Value), row.minKoubai)
                       Assert.EndsWith("相当", row.DoshituString)
                   Next
               End Sub)
    End Sub

    ' ---- clicking a book's rectangle ----
    <Fact>
    Public Sub ClickingABooksRectangleSelectsItAndMarksItsBorder()
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Dim f = Screen(Of frmBook)(m)
                   Dim rect = f.RectangleShape3
                   ClickAt(f.ShapeContainer1, New Point(rect.Left + 10, rect.Top + rect.Height - 10))
                   UI.Pump()
                   Assert.Equal(3, Working(m).SelectBookIndex)
                   Assert.Equal({Color.Black, Color.Black, Color.DarkRed}.Select(Function(c) c.ToArgb()),
                                {f.RectangleShape1, f.RectangleShape2, f.RectangleShape3}.Select(Function(s) s.BorderColor.ToArgb()))
                   Assert.Equal({1, 1, 3}, {f.RectangleShape1.BorderWidth, f.RectangleShape2.BorderWidth, f.RectangleShape3.BorderWidth})
                   Assert.Equal({"未選択", "未選択", "選択"}, {f.ChkSelectBook1.Text, f.ChkSelectBook2.Text, f.ChkSelectBook3.Text})
                   ' The book's picture sits on the rectangle and selects the same way.
                   f.PicBook1.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.PicBook1, {EventArgs.Empty})
                   Assert.Equal(1, Working(m).SelectBookIndex)
                   Assert.Equal({3, 1, 1}, {f.RectangleShape1.BorderWidth, f.RectangleShape2.BorderWidth, f.RectangleShape3.BorderWidth})
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- the select button chooses the book that step 2 and 3 work on ----
    <Fact>
    Public Sub SelectButtonChoosesTheBookTheNextStepsUse()
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Dim f = Screen(Of frmBook)(m)
                   f.ChkSelectBook2.Checked = Not f.ChkSelectBook2.Checked
                   Assert.Equal(2, Working(m).SelectBookIndex)
                   Assert.Equal({"未選択", "選択", "未選択"}, {f.ChkSelectBook1.Text, f.ChkSelectBook2.Text, f.ChkSelectBook3.Text})
                   ' Pressing it again (unchecking) keeps that book chosen.
                   f.ChkSelectBook2.Checked = Not f.ChkSelectBook2.Checked
                   Assert.Equal(2, Working(m).SelectBookIndex)
                   Flow(m.Button2)
                   Assert.Equal(2, basMain.PDataMain.SelectBookIndex)
                   Assert.Equal("標準勾配　《新・斜面崩壊防止工事の設計と実例》", Screen(Of frmNorimenKoubaiTable)(m).UcTitlebar1.LblTitle.Text)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- step 2 picks one standard slope row ----
    <Fact>
    Public Sub StandardSlopeRowIsAdoptedOneAtATimeAndReachesTheBook()
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Flow(m.Button2)
                   Dim f = Screen(Of frmNorimenKoubaiTable)(m)
                   ' The table takes no click until the standard table is to be used.
                   ClickCell(f.SprdNoriTable, 5, 4)
                   Assert.Equal(-1, Working(m).BookInfo.Item(1).NoriTableIndex)
                   f.CheckNorimenkoubai.Checked = True
                   ClickCell(f.SprdNoriTable, 5, 4)
                   ClickCell(f.SprdNoriTable, 7, 4)
                   Dim book = Working(m).BookInfo.Item(1)
                   Assert.Equal(7, book.NoriTableIndex)
                   Assert.Equal(basTable.BaseNorikoubaiReportTBL(7).KoubaiString, book.NoriiTableKoubai)
                   Assert.False(CBool(f.SprdNoriTable.Sheets(0).Cells(5, 4).Value))
                   ' Turning the table off and on again keeps the adopted row marked.
                   f.CheckNorimenkoubai.Checked = False
                   f.CheckNorimenkoubai.Checked = True
                   Assert.Equal(SPREAD_BACKCOLOR_SELECT.ToArgb(), f.SprdNoriTable.Sheets(0).Cells(7, 3).BackColor.ToArgb())
                   Flow(m.Button1)
                   Dim kept = basMain.PDataMain.BookInfo.Item(1)
                   Assert.True(kept.IsNoriTable)
                   Assert.Equal(7, kept.NoriTableIndex)
                   Assert.Equal("1：0.8～1：1.0", kept.NoriiTableKoubai)
                   ' Back on step 2 the adopted row is shown; clicking it again drops the choice.
                   Flow(m.Button2)
                   f = Screen(Of frmNorimenKoubaiTable)(m)
                   Assert.True(CBool(f.SprdNoriTable.Sheets(0).Cells(7, 4).Value))
                   ClickCell(f.SprdNoriTable, 7, 4)
                   Assert.Equal(-1, Working(m).BookInfo.Item(1).NoriTableIndex)
                   Assert.Equal("", Working(m).BookInfo.Item(1).NoriiTableKoubai)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- the 詳細検討 check decides whether step 3 can be opened ----
    <Fact>
    Public Sub DetailedCheckEnablesStepThree()
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Assert.True(m.Button3.Enabled)
                   Flow(m.Button2)
                   Dim f = Screen(Of frmNorimenKoubaiTable)(m)
                   Assert.True(f.checkSyousai.Checked)
                   f.checkSyousai.Checked = False
                   Assert.False(m.Button3.Enabled)
                   Assert.False(Working(m).BookInfo.Item(1).IsSyousaiKentou)
                   Flow(m.Button1)
                   Assert.False(basMain.PDataMain.BookInfo.Item(1).IsSyousaiKentou)
                   Assert.False(m.Button3.Enabled)
                   Flow(m.Button2)
                   f = Screen(Of frmNorimenKoubaiTable)(m)
                   Assert.False(f.checkSyousai.Checked)
                   f.checkSyousai.Checked = True
                   Assert.True(m.Button3.Enabled)
                   ' Both the table and the detailed check on: the warning shows.
                   f.CheckNorimenkoubai.Checked = True
                   Assert.True(f.LblWarning.Visible)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- step 3 lists the checks of the chosen book ----
    <Fact>
    Public Sub CheckGridListsTheChosenBooksChecks()
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Flow(m.Button3)
                   Dim f = Screen(Of frmKentouMainBook)(m)
                   Dim names = Function(g As FpSpread) Enumerable.Range(0, g.Sheets(0).RowCount).Select(Function(r) CStr(g.Sheets(0).Cells(r, 1).Value)).ToArray()
                   Assert.Equal(Enumerable.Range(1, 10).Select(Function(t) basTable.HanteiTypeTBL(t).HanteiMeisyou).ToArray(), names(f.SprdMain))
                   ' The other books' checks: 11 to 17 (11 only in book 2).
                   Assert.Equal(Enumerable.Range(11, 7).Select(Function(t) basTable.HanteiTypeTBL(t).HanteiMeisyou).ToArray(), names(f.SprdSub))
                   Assert.Equal("-", f.SprdSub.Sheets(0).Cells(0, 4).Text)
                   Assert.True(f.ChkOthersReference.Visible)
                   ' Book 2 lists every check, so there is no other-books panel.
                   Flow(m.Button1)
                   Screen(Of frmBook)(m).ChkSelectBook2.Checked = True
                   Flow(m.Button3)
                   f = Screen(Of frmKentouMainBook)(m)
                   Assert.Equal(17, f.SprdMain.Sheets(0).RowCount)
                   Assert.Equal(0, f.SprdSub.Sheets(0).RowCount)
                   Assert.False(f.ChkOthersReference.Visible)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ''' <summary>Runs step 3's しらす check (DlgKentou02) with a class and spring water, and presses OK.</summary>
    Private Shared Sub RunShirasuCheck(ByVal f As frmKentouMainBook, ByVal row As Integer, ByVal bunrui As Integer, ByVal wakimizu As Integer)
        UI.OnModal(Sub(d)
                       Dim dlg = DirectCast(d, DlgKentou02)
                       dlg.CmbBunrui.SelectedIndex = bunrui
                       dlg.CmbWakimizu.SelectedIndex = wakimizu
                       dlg.OK_Button.PerformClick()
                   End Sub)
        ClickCell(f.SprdMain, row, 0)
    End Sub

    ' ---- the adopt box of a row with a result ----
    <Fact>
    Public Sub AdoptBoxChangesTheBookItemOnceAResultExists()
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Flow(m.Button3)
                   Dim f = Screen(Of frmKentouMainBook)(m)
                   Dim item = Function() Working(m).BookInfo.Item(1).Item(2, 1)
                   ' No result yet: the box is locked.
                   ClickCell(f.SprdMain, 1, 3)
                   Assert.False(item().Checked)
                   RunShirasuCheck(f, 1, 1, 1)
                   Assert.Equal("1：0.8～1：1.2", CStr(f.SprdMain.Sheets(0).Cells(1, 2).Value))
                   Assert.True(item().Checked)
                   ClickCell(f.SprdMain, 1, 3)
                   Assert.False(item().Checked)
                   Assert.False(CBool(f.SprdMain.Sheets(0).Cells(1, 3).Value))
                   ClickCell(f.SprdMain, 1, 3)
                   Assert.True(item().Checked)
                   ' The adoption reaches the project, with the result in the book's result list.
                   Flow(m.Button2)
                   Dim book = basMain.PDataMain.BookInfo.Item(1)
                   Assert.True(book.Item(2, 1).Checked)
                   Assert.Contains(book.KekkaList, Function(k) k.HanteiType = 2 AndAlso k.MainBookType = 1 AndAlso k.KekkaKoubai = "1：0.8～1：1.2")
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- the other books' checks ----
    <Fact>
    Public Sub OtherBooksPanelAdoptsAnotherBooksCheck()
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Flow(m.Button3)
                   Dim f = Screen(Of frmKentouMainBook)(m)
                   Assert.Equal(DevExpress.XtraEditors.SplitPanelVisibility.Panel1, f.SplitContainerControl1.PanelVisibility)
                   f.ChkOthersReference.Checked = True
                   Assert.Equal(DevExpress.XtraEditors.SplitPanelVisibility.Both, f.SplitContainerControl1.PanelVisibility)
                   Assert.True(Working(m).BookInfo.Item(1).IsSubBook)
                   ' Row 0 is check 11 (しらす, 鹿児島県), listed by book 2 only: column ① is book 2.
                   Dim runCheck11 = Sub(g As frmKentouMainBook)
                                        UI.OnModal(Sub(d)
                                                       Dim dlg = DirectCast(d, DlgKentou11)
                                                       dlg.CmbKubun.SelectedIndex = 1
                                                       dlg.OK_Button.PerformClick()
                                                   End Sub)
                                        ClickCell(g.SprdSub, 0, 0)
                                    End Sub
                   runCheck11(f)
                   Dim item = Function() Working(m).BookInfo.Item(1).Item(11, 2)
                   Assert.True(item().Checked)
                   Assert.Equal("1：0.5～", CStr(f.SprdSub.Sheets(0).Cells(0, 2).Value))
                   ClickCell(f.SprdSub, 0, 3)
                   Assert.False(item().Checked)
                   ClickCell(f.SprdSub, 0, 3)
                   Assert.True(item().Checked)
                   Flow(m.Button2)
                   Dim book = basMain.PDataMain.BookInfo.Item(1)
                   Assert.True(book.Item(11, 2).Checked)
                   Assert.Contains(book.KekkaList, Function(k) k.HanteiType = 11 AndAlso k.MainBookType = 2)
                   ' Book 3 chosen: check 11 is listed by book 2 alone, the second of the pair: leaving step 2 keeps its one entry.
                   Flow(m.Button1)
                   Screen(Of frmBook)(m).ChkSelectBook3.Checked = True
                   Flow(m.Button3)
                   f = Screen(Of frmKentouMainBook)(m)
                   f.ChkOthersReference.Checked = True
                   runCheck11(f)
                   Flow(m.Button2)
                   Flow(m.Button4)
                   Dim other = Assert.Single(Working(m).BookInfo.Item(3).KekkaList, Function(k) k.MainBookType = 2)
                   Assert.Equal(11, other.HanteiType)
                   Assert.Equal("1：0.5～", other.KekkaKoubai)
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub
End Class
