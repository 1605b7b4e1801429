Imports System.IO
Imports System.Reflection
Imports CutPlan

''' <summary>
''' Drives MainPanel through its flow buttons and its File and Help menus, then checks both the
''' screens and basMain.PDataMain; tests that write files use TempProject paths and delete them in
''' Finally.
''' </summary>
Public Class MainWindowTests
    Inherits ScreenDriver

    ''' <summary>
    ''' Answers the program's next save or open dialog (Mono's file dialog) with a full path, typed in its
    ''' file name box, and its Save/Open button.
    ''' </summary>
    Private Shared Sub ChooseFile(ByVal path As String)
        ' The handler is queued before the click that opens the dialog, and it finds the controls
        ' by type and caption, not by name.
        UI.OnModal(Sub(d)
                       ' The exact type check skips ComboBox subclasses, and the DropDown style
                       ' picks the editable file name box out of any other combo boxes in the
                       ' dialog.
                       Dim nameBox = d.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                       Dim okButton = d.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Save" OrElse b.Text = "Open")
                       ' Any other modal, such as a message box, is recorded in UI.Unexpected and
                       ' cancelled, so the run goes on and fails at the final Assert.Empty instead
                       ' of hanging.
                       If nameBox Is Nothing OrElse okButton Is Nothing Then
                           UI.Unexpected.Add("not a file dialog: " & UI.MessageText(d))
                           d.DialogResult = DialogResult.Cancel
                           Return
                       End If
                       ' A full path in the name box makes the dialog's current folder irrelevant.
                       nameBox.Text = path
                       okButton.PerformClick()
                   End Sub)
    End Sub

    Private Shared Function TempProject(ByVal name As String) As String
        ' The 8 hex digits taken from a new GUID keep repeated runs apart; the file itself is not
        ' created here, e.g. name "old" gives hts_old_ plus 8 hex digits and .cpn in the temp
        ' folder.
        Dim p = Path.Combine(Path.GetTempPath(), "hts_" & name & "_" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".cpn")
        Return p
    End Function

    ' ---- flow buttons switch screens and keep the edits ----
    <Fact>
    Public Sub SwitchingStepsKeepsTheEditsOfTheScreenLeft()
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   ' Edits go into the frmBook text boxes, and the asserts after Flow check that
                   ' leaving the step copied them into PDataMain.
                   Dim f = Screen(Of frmBook)(m)
                   f.TextGyoumumei.Text = "市道改良工事"
                   f.TextBikou.Text = "北側法面"
                   Flow(m.Button2)
                   Assert.IsType(Of frmNorimenKoubaiTable)(m.ActiveMdiChild)
                   Assert.Equal("市道改良工事", basMain.PDataMain.Gyoumumei)
                   Assert.Equal("北側法面", basMain.PDataMain.Bikou)
                   Flow(m.Button3)
                   Assert.IsType(Of frmKentouMainBook)(m.ActiveMdiChild)
                   Flow(m.Button4)
                   Assert.IsType(Of frmKoubaiList)(m.ActiveMdiChild)
                   Flow(m.Button1)
                   f = Screen(Of frmBook)(m)
                   Assert.Equal("市道改良工事", f.TextGyoumumei.Text)
                   Assert.Equal("北側法面", f.TextBikou.Text)
                   ' After the round trip only one MDI child may be visible, so revisiting steps
                   ' must not leave earlier screens showing.
                   Assert.Equal(1, m.MdiChildren.Count(Function(c) c.Visible))
               End Sub)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- the flow chart's layout ----
    <Fact>
    Public Sub FlowButtonsStackWithTheLineBetweenFirstAndLast()
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Dim b = {m.Button1, m.Button2, m.Button3, m.Button4}
                   For i As Integer = 1 To 3
                       Assert.Equal(b(0).Left, b(i).Left)
                       ' Each button sits 20 pixels below the bottom of the one above, e.g. a
                       ' 40-pixel button at Top 10 puts the next one at Top 70.
                       Assert.Equal(b(i - 1).Top + b(i - 1).Height + 20, b(i).Top)
                   Next
                   ' The line runs from the bottom of Button1 to the top of Button4, behind the
                   ' two middle buttons.
                   Assert.Equal(b(0).Top + b(0).Height, m.LineShape1.Y1)
                   Assert.Equal(b(3).Top, m.LineShape1.Y2)
                   Assert.True(m.LineShape1.Visible)
                   Assert.False(m.Button5.Visible OrElse m.Button6.Visible)
                   ' The selection frame follows the step shown.
                   Flow(m.Button2)
                   ' The frame sits 2 pixels above the top of the selected button.
                   Assert.Equal(m.Button2.Top - 2, m.SelectLine.Top)
               End Sub)
    End Sub

    ' ---- 名前を付けて保存, then the recent file loads it back equal ----
    <Fact>
    Public Sub SavedProjectLoadsBackEqualFromRecentFiles()
        Dim file = TempProject("roundtrip")
        Dim m = UI.NewProject()
        Try
            ' This snapshot is taken after the save and is the reference that CheckModify compares
            ' against below.
            Dim saved As New CDataMain
            UI.Run(Sub()
                       Dim f = Screen(Of frmBook)(m)
                       f.TextGyoumumei.Text = "県道法面"
                       f.ChkSelectBook3.Checked = True
                       Flow(m.Button2)
                       Dim t = Screen(Of frmNorimenKoubaiTable)(m)
                       t.CheckNorimenkoubai.Checked = True
                       ' The clicked row 4 of the slope table is expected back as NoriTableIndex 4
                       ' of book 3, the book ticked above.
                       ClickCell(t.SprdNoriTable, 4, 4)
                       ' The save dialog is modal, so its answer must already be queued when the
                       ' menu click opens it.
                       ChooseFile(file)
                       m.MenuFile_Save.PerformClick()
                       UI.Pump()
                       Assert.True(IO.File.Exists(file))
                       ' Once the project is bound to a file, the window title ends with the file
                       ' name in brackets.
                       Assert.EndsWith("[" & Path.GetFileName(file) & "]", m.Text)
                       Assert.Equal("&1 " & Path.GetFileName(file), m.MenuRecentFile0.Text)
                       saved.Copy(basMain.PDataMain)
                       ' Saved: 新規 asks nothing and clears the project.
                       m.MenuFile_New.PerformClick()
                       UI.Pump()
                       Assert.Equal("", basMain.PDataMain.Gyoumumei)
                       ' True here means the cleared project differs from the snapshot; the False
                       ' after reloading shows that the round trip kept what CheckModify compares.
                       Assert.True(basMain.PDataMain.CheckModify(saved))
                       m.MenuRecentFile0.PerformClick()
                       UI.Pump()
                       Assert.False(basMain.PDataMain.CheckModify(saved))
                       Assert.Equal(3, basMain.PDataMain.SelectBookIndex)
                       Assert.Equal(4, basMain.PDataMain.BookInfo.Item(3).NoriTableIndex)
                       Assert.Equal("県道法面", Screen(Of frmBook)(m).TextGyoumumei.Text)
                   End Sub)
            Assert.Empty(UI.Unexpected)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ' ---- 上書き保存 and 開く ----
    <Fact>
    Public Sub OverwriteSaveThenOpenDialogLoadsTheLatestSave()
        Dim file = TempProject("overwrite")
        Dim m = UI.NewProject()
        Dim texts As New List(Of String)
        Try
            UI.Run(Sub()
                       Screen(Of frmBook)(m).TextGyoumumei.Text = "第1版"
                       ' No file yet: 上書き保存 asks where to save.
                       ChooseFile(file)
                       m.MenuFile_Overwrite.PerformClick()
                       UI.Pump()
                       ' An empty queue proves that 上書き保存 showed the file dialog while no file was
                       ' set.
                       Assert.Equal(0, UI.HandlersLeft())
                       Screen(Of frmBook)(m).TextBikou.Text = "第2版の備考"
                       Flow(m.Button2)
                       ' With a file now known, 上書き保存 writes straight to it, so no ChooseFile is
                       ' queued; the Bikou edit made before Flow has to reach this save.
                       m.MenuFile_Overwrite.PerformClick()
                       UI.Pump()
                       m.MenuFile_New.PerformClick()
                       UI.Pump()
                       ChooseFile(file)
                       m.MenuFile_Open.PerformClick()
                       UI.Pump()
                       Assert.Equal("第1版", basMain.PDataMain.Gyoumumei)
                       Assert.Equal("第2版の備考", basMain.PDataMain.Bikou)
                       Assert.IsType(Of frmBook)(m.ActiveMdiChild)
                       Assert.EndsWith("[" & Path.GetFileName(file) & "]", m.Text)
                       ' A save that fails says so, and the edit still counts as unsaved.
                       IO.File.Delete(file)
                       ' A directory at the file's path makes the next write fail, which brings up
                       ' the failure message.
                       IO.Directory.CreateDirectory(file)
                       Screen(Of frmBook)(m).TextBikou.Text = "第3版の備考"
                       UI.Answer(texts)
                       m.MenuFile_Overwrite.PerformClick()
                       UI.Pump()
                       ' Cancel on the save question keeps the project, and the question appearing
                       ' at all shows that the failed save left the edit counted as unsaved.
                       UI.Answer(texts, DialogResult.Cancel)
                       m.MenuFile_New.PerformClick()
                       UI.Pump()
                   End Sub)
            ' The order matches the prompts: first the failed save, then the question asked by 新規.
            Assert.Equal({"保存に失敗しました。", "データが変更されています。保存しますか？"}, texts)
            Assert.Empty(UI.Unexpected)
        Finally
            ' The directory is removed first, so the following File.Delete finds no directory in
            ' its way; File.Delete does nothing if the file is absent.
            If IO.Directory.Exists(file) Then IO.Directory.Delete(file)
            IO.File.Delete(file)
        End Try
    End Sub

    ' ---- recent files, newest first; a missing one says so ----
    <Fact>
    Public Sub RecentFilesPutTheNewestFirstAndReportAMissingFile()
        Dim first = TempProject("first"), second = TempProject("second")
        Dim m = UI.NewProject()
        Try
            Dim texts As New List(Of String)
            UI.Run(Sub()
                       ChooseFile(first)
                       m.MenuFile_Save.PerformClick()
                       UI.Pump()
                       ChooseFile(second)
                       m.MenuFile_Save.PerformClick()
                       UI.Pump()
                       ' Each menu text carries an ampersand access key with its position, newest
                       ' save first.
                       Assert.Equal({"&1 " & Path.GetFileName(second), "&2 " & Path.GetFileName(first)}, {m.MenuRecentFile0.Text, m.MenuRecentFile1.Text})
                       ' Opening the older one from the list moves it back to the top.
                       m.MenuRecentFile1.PerformClick()
                       UI.Pump()
                       Assert.Equal({"&1 " & Path.GetFileName(first), "&2 " & Path.GetFileName(second)}, {m.MenuRecentFile0.Text, m.MenuRecentFile1.Text})
                       Assert.EndsWith("[" & Path.GetFileName(first) & "]", m.Text)
                       ' With the file listed second deleted, clicking that entry reports it
                       ' missing, and the message joins the text and the full path with vbCr.
                       IO.File.Delete(second)
                       UI.Answer(texts)
                       m.MenuRecentFile1.PerformClick()
                       UI.Pump()
                   End Sub)
            Assert.Equal({"ファイルが存在しません。確認してください。" & vbCr & second}, texts)
            Assert.Empty(UI.Unexpected)
        Finally
            IO.File.Delete(first)
            IO.File.Delete(second)
        End Try
    End Sub

    ' ---- opening an old or unreadable file ----
    <Fact>
    Public Sub OldFileOpensWithANoticeAndAnUnreadableOneShowsItsMessage()
        Dim file = TempProject("old")
        Dim m = UI.NewProject()
        Dim texts As New List(Of String)
        Try
            UI.Run(Sub()
                       ChooseFile(file)
                       m.MenuFile_Save.PerformClick()
                       UI.Pump()
                       ' A file written before data versions were kept (DataVersion 0).
                       Dim old As New CDataMain With {.Gyoumumei = "旧形式の業務"}
                       ' Writing over the saved file keeps it at the head of the recent list, so
                       ' MenuRecentFile0 opens this old-format data after the notice.
                       basSirialize.SaveToBinaryFile(old, file)
                       UI.Answer(texts)
                       m.MenuRecentFile0.PerformClick()
                       UI.Pump()
                       Assert.Equal("旧形式の業務", Screen(Of frmBook)(m).TextGyoumumei.Text)
                       ' Plain text is not a serialized project, so this read fails with
                       ' 読み込みに失敗しました。.
                       IO.File.WriteAllText(file, "not a project")
                       UI.Answer(texts)
                       m.MenuRecentFile0.PerformClick()
                       UI.Pump()
                       ' The failed read has let go of the file: it can be written again.
                       IO.File.WriteAllText(file, "")
                       ' The cleared project no longer stands for that file, so 上書き保存 cannot write over it.
                       Assert.DoesNotContain(Path.GetFileName(file), m.Text)
                   End Sub)
            Assert.Equal({"旧データファイルの読み込みです", "読み込みに失敗しました。"}, texts)
            Assert.Empty(UI.Unexpected)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ' ---- unsaved changes are not dropped silently ----
    <Fact>
    Public Sub NewOrCloseWithUnsavedChangesAsksAndCancelKeepsTheProject()
        Dim m = UI.NewProject()
        Dim texts As New List(Of String)
        UI.Run(Sub()
                   Screen(Of frmBook)(m).TextGyoumumei.Text = "未保存の業務"
                   ' Each UI.Answer answers one message box; Cancel on the save question stops 新規
                   ' here and 閉じる below.
                   UI.Answer(texts, DialogResult.Cancel)
                   m.MenuFile_New.PerformClick()
                   UI.Pump()
                   Assert.Equal("未保存の業務", Screen(Of frmBook)(m).TextGyoumumei.Text)
                   UI.Answer(texts, DialogResult.Cancel)
                   m.MeneFile_Close.PerformClick()
                   UI.Pump()
                   ' The window still showing proves that closing was stopped.
                   Assert.True(m.Visible)
                   Assert.Equal("未保存の業務", basMain.PDataMain.Gyoumumei)
               End Sub)
        Assert.Equal({"データが変更されています。保存しますか？", "データが変更されています。保存しますか？"}, texts)
        Assert.Empty(UI.Unexpected)
    End Sub

    ' ---- an edit made after saving, on the same screen, still counts as unsaved ----
    <Fact>
    Public Sub EditAfterSavingOnTheSameScreenStillAsksToSave()
        Dim file = TempProject("aftersave")
        Dim m = UI.NewProject()
        Dim texts As New List(Of String)
        Try
            UI.Run(Sub()
                       Dim f = Screen(Of frmBook)(m)
                       f.TextGyoumumei.Text = "保存前"
                       ChooseFile(file)
                       m.MenuFile_Save.PerformClick()
                       UI.Pump()
                       ' Editing the same frmBook after the save, without switching steps, must
                       ' still count as a change; the single expected prompt shows that it does.
                       f.TextGyoumumei.Text = "保存後の変更"
                       UI.Answer(texts, DialogResult.Cancel)
                       m.MenuFile_New.PerformClick()
                       UI.Pump()
                   End Sub)
            Assert.Equal({"データが変更されています。保存しますか？"}, texts)
            Assert.Empty(UI.Unexpected)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ' ---- Help > バージョン情報 ----
    <Fact>
    Public Sub VersionDialogShowsTheProgramsVersion()
        Dim m = UI.NewProject()
        Dim shown As String = Nothing
        ' Queuing the handler before UI.Run works too, as long as it comes before the click that
        ' opens the dialog.
        UI.OnModal(Sub(d)
                       Dim dlg = DirectCast(d, frmVersionDlg)
                       shown = dlg.LblVersion.Text
                       dlg.OK_Button.PerformClick()
                   End Sub)
        UI.Run(Sub()
                   m.MenuHelpVersion.PerformClick()
                   UI.Pump()
               End Sub)
        Dim v = Diagnostics.FileVersionInfo.GetVersionInfo(GetType(MainPanel).Assembly.Location)
        Assert.Equal("Version　" & v.FileMajorPart & "." & v.FileMinorPart.ToString("00"), shown)
        Assert.Matches("^Version　\d+\.\d\d$", shown)
        Assert.Empty(UI.Unexpected)
    End Sub
End Class
