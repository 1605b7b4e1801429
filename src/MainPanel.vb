Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

''' <summary>
''' Hosts the application's main window and keeps the open child form in mChildForm, replacing it
''' when a step button is pressed, while all document data goes through the shared basMain.PDataMain
''' object. Before a switch, new file, open, save or close, ChangeData asks the open child whether
''' it edited the data, copies any edits into PDataMain and latches mChangeFlag, which then drives
''' the save prompts. The IsLoad flag turns that pull off while a file is being loaded or a new
''' document is set up, so the outgoing child cannot overwrite the fresh data. currentStage_ and
''' currentStep_ choose which child form OpenForm creates, and after each change the step buttons
''' and the selection line are repainted from the enabled states held in mFlowBtnList.
''' </summary>
Public Class MainPanel
    Implements IMainForm

    ' 起動時にデフォルトでオープンするフォームインデックス
    Const DEF_STARTFORM_INDEX As Integer = 1

    ' オープンしているダイアログのインタフェース
    Private mChildForm As IChildForm

    ' 現在の工程/工程No
    Private currentStep_ As Integer

    ' 現在の切土勾配計画/工程No
    Private currentStage_ As Integer

    ' 現在の管理図表名
    Private currentFileName_ As String

    ' Stage名リストボタン
    Private StageButtons(0) As Button

    ' 工程／プロセスリストボタン
    Private FlowButtons() As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The active colour and its second shade form a vertical gradient on the current step's
    ''' button, FLOW_BUTTON_COLOR fills enabled idle buttons, and disabled buttons are painted light
    ''' gray in SetColorFlowButton.
    ''' </summary>
    Private DEFAULT_STAGEBUTTON_COLOR As Color = Color.FromArgb(223, 148, 72)
    Private FLOW_BUTTON_COLOR As Color = Color.FromArgb(248, 225, 148)
    Private FLOW_FLOWBUTTON_ACTIVE_COLOR As Color = Color.FromArgb(255, 128, 0)
    Private FLOW_FLOWBUTTON_ACTIVE_COLOR2 As Color = Color.FromArgb(255, 192, 128)

    ' ロード中フラグ
    Private IsLoad As Boolean

    ' 管理図表のデータが変更された場合にTrue
    Private mChangeFlag As Boolean

    ' StageリストボタンとformPanelのコントロール
    Private StageLayout As New LayoutManagerStage
    ' 工程／プロセスリストボタンのコントロール
    Private FlowBtnLayout As New LayoutManagerFlowchart
    ' 工程／プロセスリストボタンの状態
    Private mFlowBtnList As New FlowBtnList

    ' Sub MainPanel_Resize実行するフラグ
    Private IsResize As Boolean

    ''' <summary>
    ''' Lets a child form enable or disable one step through IMainForm; BtnIndex is 1-based like
    ''' mFlowBtnList, and the buttons are repainted at once so the change shows.
    ''' </summary>
    Private Sub FlowBtnEnable(Flag As Boolean, BtnIndex As Integer) Implements IMainForm.FlowBtnEnable

        mFlowBtnList.Item(BtnIndex).Enabled = Flag
        SetColorFlowButton()

    End Sub

    Private Sub MainPanel_Activated(sender As Object, e As EventArgs) Handles Me.Activated

 
        ' フォームサイズ変更
        StageButtons(0) = BtnStage1
        ' Runs on every activation, not just the first, so the single-entry stage list is rebuilt
        ' and stage 0 re-activated each time the window regains focus.
        StageLayout.InitializeStageList(StageButtons)
        StageLayout.InitializeActiveStageCollor(DEFAULT_STAGEBUTTON_COLOR)
        StageLayout.SetObjectStagePanel(StagePanel)
        StageLayout.ActiveStage(0)
        ' The flowchart panel must be handed over before SetStageLayout, which lays out both the
        ' stage panel and the flow panel.
        StageLayout.SetObjectFlowchartPanel(FlowPanel)
        StageLayout.SetStageLayout()

    End Sub

    Private Sub MainPanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' IsResize stays False until the end of Load, so resize events raised while the form is
        ' built only stretch the stage panel and skip the layout pass.
        IsResize = False
        ' IsLoad is set so that ChangeData, called through OpenCloseForm during startup, does not
        ' pull data from a child form.
        IsLoad = True

        ' 初期化処理
        Init()

        ' ステージパネルのコントロール位置修正
        StagePanel.Top = MenuStrip1.Height
        ' Places the stage panel directly under the menu bar at the left edge.
        StagePanel.Left = 0


        ' 初期状態は工程１／工程１
        currentStep_ = 1
        currentStage_ = 1

        ' ReDim 5 gives six slots, 0 to 5, and the loop below adds one state entry per slot, so
        ' mFlowBtnList holds six items indexed 1 to 6.
        ReDim FlowButtons(5)
        mFlowBtnList.Clear()

        For i As Integer = 1 To FlowButtons.Count
            mFlowBtnList.AddNew()
        Next

        ' 工程／プロセスNOボタンのクリックイベントとコントロール位置設定
        FlowButtons(0) = Button1
        ' FlowButtons is 0-based while mFlowBtnList is 1-based, so button slot n-1 pairs with list
        ' item n throughout this class.
        FlowButtons(1) = Button2
        FlowButtons(2) = Button3
        FlowButtons(3) = Button4
        FlowButtons(4) = Button5
        FlowButtons(5) = Button6

        ' Only the first four buttons get the shared click handler, the idle colour and the
        ' connector line's border colour here; Button5 and Button6 keep their designer appearance
        ' until SetColorFlowButton runs.
        For i As Integer = 0 To 3
            AddHandler FlowButtons(i).Click, AddressOf FlowButtons_Click
            FlowButtons(i).Appearance.BackColor = FLOW_BUTTON_COLOR
            FlowButtons(i).Appearance.BorderColor = LineShape1.BorderColor
        Next

        ' 履歴ファイルのクリックイベント設定
        AddHandler MenuRecentFile0.Click, AddressOf MenuRecentFile_Click
        ' All four recent-file items share one handler, which tells them apart by the Tag on the
        ' sender.
        AddHandler MenuRecentFile1.Click, AddressOf MenuRecentFile_Click
        AddHandler MenuRecentFile2.Click, AddressOf MenuRecentFile_Click
        AddHandler MenuRecentFile3.Click, AddressOf MenuRecentFile_Click

        '------------------------------------------------------------
        ' 起動コマンドの取り扱い
        '------------------------------------------------------------
        Dim fileName As String = ""

        Dim cols() As String
        Dim c As String

        ' The first element is the executable path, so the loop only runs when at least one
        ' argument follows it.
        cols = System.Environment.GetCommandLineArgs()
        'cols() = コマンドラインの個々の項目 
        If cols.Length > 1 Then

            ' Each pass overwrites fileName, so the last argument, upper-cased, is the one used;
            ' with the arguments exe and D:\data\a.cpn, fileName becomes D:\DATA\A.CPN.
            For i As Integer = 0 To cols.Length - 1
                ' 大文字に変換
                c = cols(i).ToUpper
                fileName = c
            Next i
        End If

        ' 起動ファイルの読み込み
        If fileName <> "" AndAlso System.IO.File.Exists(fileName) Then
            IsLoad = True
            Dim path As String = fileName

            ' LoadDataMain sets currentFileName_ on success and clears it on failure, so the
            ' recent list and title bar below reflect the real outcome.
            LoadDataMain(path)
            UpdateRecentFiles(currentFileName_)
            SetRecentFilesToMenu()
            SetTitlebar()
            ' Opens the default start step with the loaded data; IsLoad is still True, so the
            ' child's state is not pulled back first.
            NewFileOpenForm()
            IsLoad = False
        End If
        ' Runs whether or not a startup file was given, opening the child form for stage 1, step
        ' 1.
        OpenForm(currentStage_, currentStep_)


        ' 工程／プロセスリストのフローチャートレイアウトを設定
        basMain.SetFlowAType1(mFlowBtnList)
        ' The step list must be configured by SetFlowAType1 before the layout is computed from it.
        FlowBtnLayout.InitializeButtonList(FlowButtons, LineShape1, 20)
        FlowBtnLayout.SetFlowchartLayout(mFlowBtnList)

        '工程／プロセスNOのボタンの色と選択線の設定
        SetFlowButtonEnabled(basMain.PDataMain)
        ' Enabled states are set first because SetColorFlowButton copies them onto the buttons and
        ' picks gray for disabled ones.
        SetColorFlowButton()

        IsResize = True
        IsLoad = False

        ' ウィンドウ状態初期化
        WindowState = FormWindowState.Normal

    End Sub

    ' 工程／プロセスNOのボタンのEnable設定と色の設定
    Public Sub SetFlowButton(vdata As CDataMain)

        ' Public entry that reapplies the enabled rules from the given data and then repaints; the
        ' order matters because the colours depend on the enabled states.
        SetFlowButtonEnabled(vdata)
        SetColorFlowButton()

    End Sub

    ' 工程／プロセスNOのボタンのEnable設定
    Private Sub SetFlowButtonEnabled(vdata As CDataMain)

        ' Steps 1, 2 and 4 are always available; step 3 follows the IsSyousaiKentou flag of the
        ' selected book, and items 5 and 6 keep whatever state they already have.
        mFlowBtnList.Item(1).Enabled = True
        mFlowBtnList.Item(2).Enabled = True
        mFlowBtnList.Item(3).Enabled = vdata.BookInfo.Item(vdata.SelectBookIndex).IsSyousaiKentou
        mFlowBtnList.Item(4).Enabled = True

    End Sub

    ' 工程／プロセスNOのボタンの色と選択線の設定
    Private Sub SetColorFlowButton()

        ' Walks every list item, copies its enabled state to the matching button and chooses one
        ' of three looks: active gradient, gray if disabled, or plain idle colour.
        With mFlowBtnList
            For i As Integer = 1 To .count

                FlowButtons(i - 1).Enabled = mFlowBtnList.Item(i).Enabled

                If currentStep_ = i Then
                    FlowButtons(i - 1).Appearance.BackColor = FLOW_FLOWBUTTON_ACTIVE_COLOR
                    FlowButtons(i - 1).Appearance.BackColor2 = FLOW_FLOWBUTTON_ACTIVE_COLOR2
                    FlowButtons(i - 1).Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical

                    ' The selection line frames the active button with a 2-pixel margin; a button
                    ' at Top 100 and Height 30 gives a line at Top 98 and Height 33.
                    SelectLine.Top = FlowButtons(i - 1).Top - 2
                    SelectLine.Left = FlowButtons(i - 1).Left - 2
                    SelectLine.Width = FlowButtons(i - 1).Width + 3
                    SelectLine.Height = FlowButtons(i - 1).Height + 3

                Else
                    If Not mFlowBtnList.Item(i).Enabled Then
                        FlowButtons(i - 1).Appearance.BackColor = Color.LightGray
                        FlowButtons(i - 1).Appearance.BackColor2 = Color.LightGray
                    Else
                        FlowButtons(i - 1).Appearance.BackColor = FLOW_BUTTON_COLOR
                        FlowButtons(i - 1).Appearance.BackColor2 = FLOW_BUTTON_COLOR
                    End If
                End If

            Next
        End With
    End Sub

    ' アプリケーション終了イベント
    Private Sub MainPanel_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Pulls the child's edits first so that mChangeFlag reflects unsaved changes made in the
        ' open child form.
        ChangeData()

        ' データもとに戻す
        If mChangeFlag Then
            Dim responce As MsgBoxResult = AppMessageBox("データが変更されています。保存しますか？", _
                                  MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Information)

            If responce = MsgBoxResult.Yes Then
                ' Yes always goes through the Save As dialog, even when a file name is known;
                ' cancelling that dialog or a failed save keeps the window open.
                If False = SaveAsDataMain(currentFileName_) Then
                    ' ダイアログがキャンセルされた場合は、閉じるのを止める 
                    e.Cancel = True
                    Exit Sub
                End If
            ElseIf responce = MsgBoxResult.Cancel Then
                ' キャンセルされた場合は、閉じるのを止める 
                e.Cancel = True
                Exit Sub
            End If

        End If
        ' Reached on No, on a successful save, or when nothing changed; the shared data object is
        ' released as the form closes.
        PDataMain = Nothing
    End Sub
    
    ' 工程／プロセスNOボタンのクリック
    Private Sub FlowButtons_Click(sender As Object, e As EventArgs)

    End Sub

    ' フォームのクライアントサイズ際処理
    Private Sub MainPanel_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Height tracking happens on every resize, including those during load, before the
        ' IsResize guard.
        StagePanel.Height = Height

        If Not IsResize Then
            Exit Sub
        End If
        StageLayout.SetStageLayout()

    End Sub

    ' 終了メニュークリック
    Private Sub MeneFile_Close_Click(sender As Object, e As EventArgs) Handles MeneFile_Close.Click
        Me.Close()

    End Sub

    ' NOボタンクリック
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenCloseForm(1)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        OpenCloseForm(2)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        OpenCloseForm(3)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        OpenCloseForm(4)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        OpenCloseForm(5)
    End Sub

    ''' <summary>
    ''' Switches to another step: edits are pulled into PDataMain before the old child closes, so
    ''' the new child opens with them, and currentStep_ is updated before repainting so the new
    ''' button is highlighted.
    ''' </summary>
    Private Sub OpenCloseForm(index As Integer)

        ' 現フォームデータを取り込み
        ChangeData()

        ' フォームを閉じる
        CloseForm(currentStep_)

        ' フォームを開く
        OpenForm(currentStage_, index)

        currentStep_ = index

        '工程／プロセスNOのボタンの色を設定
        SetFlowButtonEnabled(basMain.PDataMain)
        SetColorFlowButton()

    End Sub

    ' 現在のチャィルドフォームからデータ変更を確認する
    Private Sub ChangeData()

        ' result stays False when IsLoad is set or no child is open, so the flag is then left as
        ' it was.
        Dim result As Boolean

        If Not IsLoad AndAlso Not IsNothing(mChildForm) Then
            result = mChildForm.IsChangedData(PDataMain)
        End If
        ' The child's copy of the data replaces the contents of the shared PDataMain only when the
        ' child reports a change.
        If result = True Then
            basMain.PDataMain.Copy(mChildForm.GetDataMain)
        End If

        ' The flag latches: once True it stays True until a load, new file or save resets it, so
        ' moving between steps never loses the unsaved-changes state.
        If result Or mChangeFlag Then
            mChangeFlag = True
        Else
            mChangeFlag = False
        End If
    End Sub

    ' フォーム生成
    Private Function OpenForm(stageindex As Integer, index As Integer) As Boolean
        ' Only stage 1 maps steps to child forms, steps 1 to 4; any other step exits early
        ' returning False and leaves mChildForm unchanged.
        Dim result As Boolean = False

        Select Case stageindex
            Case 1
                Select Case index

                    Case 1 ' 書名画面 
                        mChildForm = My.Forms.frmBook

                    Case 2 ' 法面工表 
                        mChildForm = My.Forms.frmNorimenKoubaiTable

                    Case 3 ' 断面計画 
                        mChildForm = My.Forms.frmKentouMainBook

                    Case 4 ' 工事工程表
                        mChildForm = My.Forms.frmKoubaiList
                    Case Else
                        Exit Function
                End Select

            Case 2

        End Select
        ' The chosen child receives this form as its IMainForm host and the shared data to edit.
        mChildForm.OpenForm(Me, PDataMain)

        result = True

        Return result
    End Function

    ' フォームを閉じる
    Private Sub CloseForm(index As Integer)

        ' Safe to call with nothing open; the index argument is not used, since the single open
        ' child is the one closed.
        If IsNothing(mChildForm) Then
            Exit Sub
        End If
        mChildForm.CloseForm()
        mChildForm = Nothing

    End Sub

    ' ファイルロード
    Private Function LoadDataMain(fileName As String) As Boolean

        ' Any runtime error in the load jumps to L0, which reports the failure, clears the current
        ' file name and returns False.
        On Error GoTo L0

        ' 土工情報取り込み
        PDataMain.InitData()
        ' The deserialized object replaces the shared PDataMain outright, so everything reading
        ' basMain.PDataMain afterwards sees the file's contents.
        basMain.PDataMain = CType(LoadFromBinaryFile(fileName), CDataMain)

        ' データバージョンフラグ
        ' 切土計画データのバージョンチェックを行う

        If PDataMain.DataVersion >= 1 Then

        Else
            '--------------------
            ' 旧データファイルの読み込み
            '--------------------
            AppMessageBox("旧データファイルの読み込みです", MsgBoxStyle.Information)
        End If

        ' DataVersion below 1 only shows a notice; the older file is still accepted and becomes
        ' the current file.
        currentFileName_ = fileName

        ' ロードの時点では変更は行われていない
        mChangeFlag = False

        Return True
L0:

        AppMessageBox("読み込みに失敗しました。", MsgBoxStyle.Information)
        currentFileName_ = ""

        Return False
    End Function

    ' ファイルセーブ
    Private Function SaveDataMain(fileName As String) As Boolean
        ' On error, control jumps to L0, which shows a failure message and returns the still-False
        ' result.
        Dim result As Boolean = False

        On Error GoTo L0

        ' アセンブリのバージョンから
        Dim fvi As FileVersionInfo = _
          FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)

        ' アプリケーション名
        basMain.PDataMain.ApplicationName = "最適切土"

        ' アプリケーションバージョン
        basMain.PDataMain.ApplicationVersion = fvi.FileMajorPart & "." & Format(fvi.FileMinorPart, "00")

        ' データバージョン
        basMain.PDataMain.DataVersion = 1

        ' OSバージョン
        PDataMain.OSVersion = basMain.GetOSVersion & " " & Environment.OSVersion.Platform.ToString _
            & " " & Environment.OSVersion.ServicePack.ToString

        ' シリアライズし保存
        SaveToBinaryFile(basMain.PDataMain, fileName)

        ' The save stamps the application name, the file version as major.minor with the minor
        ' part zero-padded (major 2, minor 5 gives 2.05), DataVersion 1, which LoadDataMain treats
        ' as current, and an OS description.
        mChangeFlag = False

        result = True

        Return result
L0:

        AppMessageBox("保存に失敗しました。", MsgBoxStyle.Information)

        Return result
    End Function

    ' アプリケーションのPDF表示
    Private Sub PDF表示ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PDF表示ToolStripMenuItem.Click

        ' The manual is expected under a Manual folder beside the application and opens in
        ' whatever program Windows associates with PDF files.
        Dim AcPath = basMain.GetAppPath & "\Manual\Manual.pdf"
        System.Diagnostics.Process.Start(AcPath)

    End Sub


    ' 切土計画表 新規作成
    Private Sub MenuFile_New_Click(sender As Object, e As EventArgs) Handles MenuFile_New.Click

        NewFile()

    End Sub

    ' 切土計画表 新規作成
    Private Sub NewFile()

        ' 現フォームデータを取り込み
        ChangeData()

        ' データもとに戻す
        If mChangeFlag Then

            ' Same save prompt as on closing: Yes saves through the Save As dialog, Cancel or a
            ' failed save aborts the new document, and No discards the changes.
            Dim responce As MsgBoxResult = AppMessageBox("データが変更されています。保存しますか？", _
                                  MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Information)

            If responce = MsgBoxResult.Yes Then
                If False = SaveAsDataMain(currentFileName_) Then
                    Exit Sub
                End If
            ElseIf responce = MsgBoxResult.Cancel Then
                Exit Sub
            End If

        End If


        ' IsLoad keeps the outgoing child's data from being copied into the freshly initialized
        ' PDataMain when OpenCloseForm calls ChangeData.
        IsLoad = True

        ' 管理図表の初期化
        PDataMain.InitData()

        ' 初期フォームで開く
        NewFileOpenForm()

        ' 管理図表ファイル名の初期化
        currentFileName_ = ""

        ' The name is cleared before the title is refreshed, so the title shows the bare
        ' application title.
        SetTitlebar()
        mChangeFlag = False

        IsLoad = False


    End Sub

    ' 切土計画表 新規作成後のフォームを開く
    Private Sub NewFileOpenForm()

        ' 初期フォームで開く
        OpenCloseForm(DEF_STARTFORM_INDEX)

    End Sub

    ' 切土計画表 開く 
    Private Sub MenuFile_Open_Click(sender As Object, e As EventArgs) Handles MenuFile_Open.Click

        ' 現フォームデータを取り込み
        ChangeData()

        ' データもとに戻す
        If mChangeFlag Then
            ' Uses the same save-or-cancel prompt before the file dialog is shown.
            Dim responce As MsgBoxResult = AppMessageBox("データが変更されています。保存しますか？", _
                                  MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Information)

            If responce = MsgBoxResult.Yes Then
                If False = SaveAsDataMain(currentFileName_) Then
                    Exit Sub
                End If
            ElseIf responce = MsgBoxResult.Cancel Then
                Exit Sub
            End If

        End If

        '---------------------------------------------------------
        ' 切土計画表の読み込み 
        '---------------------------------------------------------
        If OpenFile("") Then
            ' ロードの時点では変更は行われていない
            mChangeFlag = False
        End If

    End Sub

    ' フォームダイアログを開く
    Private Function OpenFile(FileName As String) As Boolean
        ' Returns True whenever the user confirms the dialog, even if the load then fails; the
        ' load's own outcome only decides whether the file name is kept.
        Dim result As Boolean = False

        ' IsLoad is on for the whole dialog-and-load sequence so the reopened start step does not
        ' pull stale child data.
        IsLoad = True
        OpenFileDialog1.FileName = FileName

        ' [ファイル名]で開く
        OpenFileDialog1.InitialDirectory = basMain.GetAppPath

        OpenFileDialog1.Filter = _
            "切土計画 データファイル(*.cpn;*.cpn)|*.cpn;*.cpn|すべてのファイル(*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1

        OpenFileDialog1.Title = "開くのファイルを選択してください"

        ' ダイアログボックスを閉じる前に現在のディレクトリを復元
        OpenFileDialog1.RestoreDirectory = True

        ' 存在しないファイルのパスが指定されたとき警告を表示
        OpenFileDialog1.CheckFileExists = True

        ' 存在しないパスが指定されたとき警告を表示
        OpenFileDialog1.CheckPathExists = True

        'ダイアログを表示
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' If the load fails, currentFileName_ is already empty when the recent list and title
            ' bar are updated below.
            Dim loaded As Boolean = LoadDataMain(OpenFileDialog1.FileName)

            '最近使ったファイルを更新
            UpdateRecentFiles(currentFileName_)

            'メニューの表示を更新
            SetRecentFilesToMenu()

            SetTitlebar()

            ' 初期フォームで開く
            NewFileOpenForm()

            ' ロードの時点では変更は行われていない
            mChangeFlag = False
            result = True

            '現在のファイル名を更新
            If loaded Then currentFileName_ = OpenFileDialog1.FileName
        End If

        IsLoad = False

        Return result

    End Function

    ' [最近のファイル]メニュークリック
    Private Sub MenuRecentFile_Click(sender As Object, e As EventArgs)

        ' 現フォームデータを取り込み
        ChangeData()

        ' データもとに戻す
        If mChangeFlag Then
            ' Same save-or-cancel prompt before switching to a file from the recent list.
            Dim responce As MsgBoxResult = AppMessageBox("データが変更されています。保存しますか？", _
                                  MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Information)

            If responce = MsgBoxResult.Yes Then
                If False = SaveAsDataMain(currentFileName_) Then
                    Exit Sub
                End If
            ElseIf responce = MsgBoxResult.Cancel Then
                Exit Sub
            End If

        End If

        IsLoad = True

        Dim fileName As String

        ' The menu item's Tag carries the index into the recent-file list; the property is reached
        ' late-bound through the Object sender.
        fileName = GetFileName(sender.tag)

        If System.IO.File.Exists(fileName) Then

            ' Unlike OpenFile, no dialog is shown; the stored path is loaded directly once it is
            ' confirmed to exist.
            LoadDataMain(fileName)

            '最近使ったファイルを更新
            UpdateRecentFiles(currentFileName_)

            'メニューの表示を更新
            SetRecentFilesToMenu()

            SetTitlebar()

            ' 初期フォームで開く
            NewFileOpenForm()

            ' ロードの時点では変更は行われていない
            mChangeFlag = False

        Else
            ' A missing file leaves the current document and recent list unchanged and shows the
            ' path that was not found.
            AppMessageBox("ファイルが存在しません。確認してください。" & vbCr & fileName, MsgBoxStyle.Information)
        End If

        IsLoad = False

    End Sub

    ' 管理図表 名前を付けて保存
    Private Sub MenuFile_Save_Click(sender As Object, e As EventArgs) Handles MenuFile_Save.Click

        ' Any runtime error jumps to L0, which ends the handler without a message.
        On Error GoTo L0

        ' 現フォームデータを取り込み
        ChangeData()

        ' ファイルを別名で保存しますか？ 
        If Not SaveAsDataMain(currentFileName_) Then
            ' Cancelling the dialog or a failed save leaves the recent list, title and change flag
            ' as they were.
            Exit Sub
        End If


        '最近使ったファイルを更新
        UpdateRecentFiles(currentFileName_)

        'メニューの表示を更新
        SetRecentFilesToMenu()

        SetTitlebar()

        mChangeFlag = False

        Exit Sub
L0:

    End Sub

    ' 管理図表 上書き保存
    Private Sub MenuFile_Overwrite_Click(sender As Object, e As EventArgs) Handles MenuFile_Overwrite.Click

        ' 現フォームデータを取り込み
        ChangeData()

        ' With no current file name the overwrite becomes a Save As; otherwise the file is written
        ' in place and the recent list and title are left untouched.
        If currentFileName_ = "" Then
            ' ファイルを別名で保存しますか？ 
            If Not SaveAsDataMain(currentFileName_) Then
                Exit Sub
            End If

            '最近使ったファイルを更新
            UpdateRecentFiles(currentFileName_)

            'メニューの表示を更新
            SetRecentFilesToMenu()

            SetTitlebar()

        Else
            ' シリアライズし上書き保存
            If Not SaveDataMain(currentFileName_) Then
                Exit Sub
            End If
        End If


        mChangeFlag = False

    End Sub

    ' 別名で保存
    Private Function SaveAsDataMain(filepath As String) As Boolean
        ' Shows the save dialog seeded from the given path and saves to the chosen file; the
        ' result is True only when the user confirms and SaveDataMain succeeds.
        Dim result As Boolean = False

        ' デフォルトのファイル名を取得します。
        Dim defaultfilename As String
        ' For D:\data\a.cpn the dialog opens in D:\data with a.cpn filled in; an empty path gives
        ' an empty name and the application folder instead.
        defaultfilename = System.IO.Path.GetFileName(filepath)

        SaveFileDialog1.FileName = defaultfilename

        If defaultfilename = "" Then
            '初期表示するディレクトリを指定します。
            SaveFileDialog1.InitialDirectory = basMain.GetAppPath
        Else
            '初期表示するディレクトリを指定します。
            SaveFileDialog1.InitialDirectory = System.IO.Path.GetDirectoryName(filepath)
        End If

        '[ファイルの種類]に表示される選択肢を指定します。
        SaveFileDialog1.Filter = _
         "最適切土 データファイル(*.cpn;*.cpn)|*.cpn;*.cpn|すべてのファイル(*.*)|*.*"
        '[ファイルの種類]ではじめに表示される文字列を指定します。
        SaveFileDialog1.FilterIndex = 1

        'タイトルを設定します。
        SaveFileDialog1.Title = "保存先のファイルを選択してください"

        'ダイアログボックスを閉じる前に現在のディレクトリを復元します。
        SaveFileDialog1.RestoreDirectory = True

        '既に存在するファイル名を指定して保存しようとしたとき、警告を表示します。
        SaveFileDialog1.OverwritePrompt = True

        '存在しないパスが指定されたとき警告を表示する
        SaveFileDialog1.CheckPathExists = True

        'ダイアログを表示します。
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' currentFileName_ changes only after a successful save, so a failed save keeps the
            ' previous name.
            result = SaveDataMain(SaveFileDialog1.FileName)

            'File Nameをcurrent File Nameに設定する
            If result Then currentFileName_ = SaveFileDialog1.FileName
        Else
            result = False
        End If

        Return result

    End Function

    ' タイトルバー更新？
    Private Sub SetTitlebar()

        ' タイトルバーにファイル名を表示する
        If currentFileName_ <> "" Then
            ' For a current file D:\data\a.cpn the title becomes the application title followed by
            ' " - [a.cpn]".
            Me.Text = My.Application.Info.Title & " - [" & System.IO.Path.GetFileName(currentFileName_) & "]"
        Else
            Me.Text = My.Application.Info.Title
        End If

    End Sub

    ' バージョン情報メニュークリック
    Private Sub MenuHelpVersion_Click(sender As Object, e As EventArgs) Handles MenuHelpVersion.Click
        My.Forms.frmVersionDlg.ShowDialog()

    End Sub

    ' 履歴ファイルの呼び出し
    Private Sub SetRecentFilesToMenu()
        Dim i As Integer
        Dim s As String

        Dim MenuTemp As New MenuStrip


        ' Each index maps to one of four fixed menu items; an index outside 0 to 3 matches no case
        ' and changes nothing.
        For i = MinFileMenuIndex To MaxFileMenuIndex
            s = GetFileName(i)

            '文字の前に1～にあたる数を表示する
            If Len(Trim(s)) > 0 Then

                ' The label starts with an ampersand and the 1-based position, making it an access
                ' key; index 0 holding D:\data\a.cpn shows as &1 a.cpn.
                s = "&" & i + 1 & " " & System.IO.Path.GetFileName(GetFileNameFromPath(GetFileName((i))))


                Select Case i
                    Case 0
                        MenuRecentFile0.Text = s
                        MenuRecentFile0.Visible = True

                    Case 1
                        MenuRecentFile1.Text = s
                        MenuRecentFile1.Visible = True

                    Case 2
                        MenuRecentFile2.Text = s
                        MenuRecentFile2.Visible = True

                    Case 3

                        MenuRecentFile3.Text = s
                        MenuRecentFile3.Visible = True

                End Select

            Else

                ' Empty slots hide their menu item so that no blank entries appear.
                Select Case i
                    Case 0

                        MenuRecentFile0.Visible = False
                    Case 1
                        MenuRecentFile1.Visible = False
                    Case 2
                        MenuRecentFile2.Visible = False
                    Case 3
                        MenuRecentFile3.Visible = False

                End Select

            End If
        Next i

    End Sub


    ''' <summary>
    ''' The recent list must be loaded from the registry before SetRecentFilesToMenu builds the menu
    ''' from it.
    ''' </summary>
    Private Sub Init()

        '----------------------
        'フォームのタイトル設定
        '----------------------
        SetTitlebar()

        '---------------------------------
        '最近使ったファイル一覧をロード
        '---------------------------------

        LoadRecentFilesFromReg()

        '-----------------------
        '最近使ったファイルを表示
        '-----------------------
        SetRecentFilesToMenu()

    End Sub

    ' StageリストボタンClick 
    Private Sub OnClickBtnStage(sender As Object, e As EventArgs, index As Integer)

        ' Stageボタンの状態変更
        StageLayout.ActiveStage(index)

        ' 全体レイアウトの変更
        StageLayout.SetStageLayout()

        ' 工程／プロセスリストボタン初期化
        basMain.SetFlowAType1(mFlowBtnList)
        ' Changing stage reconfigures the step list and recomputes the flowchart layout from it.
        FlowBtnLayout.SetFlowchartLayout(mFlowBtnList)

    End Sub

    ' StageボタンのCliCkイベントのChangeイベント設定
    ' index セットするButton indexを設定する
    ' return: StageボタンのClick Eventにセットするハンドラを返す
    Private Function getClickHandlerBtnStage(index As Integer) As EventHandler

        ' Each call captures its own index, so every stage button gets a handler that passes its
        ' own stage number to OnClickBtnStage.
        Return Sub(x, y) OnClickBtnStage(x, y, index)

    End Function

    ' 切土勾配計画選択条ボタン処理
    Private Sub ChangeStage(index As Integer)

        ' Selecting the stage that is already current does nothing, which avoids closing and
        ' reopening the same child form.
        If currentStage_ = index Then
            Exit Sub
        End If
        currentStage_ = index

        ' 現在のフォームを閉じる
        CloseForm(currentStep_)

        ' Each new stage starts at step 1, and currentStep_ is set before OpenForm and the repaint
        ' so both use it.
        currentStep_ = 1

        ' 指定ペインを開く
        OpenForm(currentStage_, currentStep_)


        '工程／プロセスNOのボタンの色を設定
        SetFlowButtonEnabled(basMain.PDataMain)
        SetColorFlowButton()

    End Sub

    '最適切土サポートページへ
    Private Sub MenuHelp_Support_Click(sender As Object, e As EventArgs) Handles MenuHelp_Support.Click
        ' Opens the support page in the default browser through the shell.
        System.Diagnostics.Process.Start("http://www.vendor.example/soft/user-support/index.htm")
    End Sub

    '最適切土技術情報サービス｢いさぼうネット｣へ
    Private Sub MenuHelp_knowhow_Click(sender As Object, e As EventArgs) Handles MenuHelp_knowhow.Click
        System.Diagnostics.Process.Start("http://technote.example/")
    End Sub

    ' 最適切土アップデート確認アプリケーション起動
    Private Sub MenuHelpUpdate_Click(sender As Object, e As EventArgs) Handles MenuHelpUpdate.Click
        basMain.OpenUpdateChecker(1)
    End Sub
End Class
