Option Strict Off
Option Explicit On
Imports System.IO

''' <summary>
''' Holds application-wide state (the ProjectFormat and CDataMain instances, shared colours and book
''' constants) and the startup routine. Main shows a splash, runs the protection checks, may read a
''' dated record file from the application folder, and ends the process unless the stored use date
''' equals today. It then starts the update checker, creates PDataMain, calls SetDataInitTABLE and
''' shows MainPanel modally. The module also wraps the INI file API and provides the OS name lookup,
''' flow button setup, book and publisher names, angle conversion and a titled message box.
''' </summary>
Module basMain

    Public PFormat As ProjectFormat = New ProjectFormat()

    ''' <summary>
    ''' Stays Nothing until Main creates it, after the protection and date checks pass.
    ''' </summary>
    Public PDataMain As CDataMain

    Public BOOK_SELECT_BACKCOLOR As System.Drawing.Color = System.Drawing.Color.FromArgb(254, 214, 137)
    Public SPREAD_BACKCOLOR_SELECT As System.Drawing.Color = System.Drawing.Color.FromArgb(254, 214, 137)
    Public SPREAD_BACKCOLOR As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 247, 225)
    Public SPREAD_ROW_HEIGHT As Integer = 22
    Public SPREAD_HEADERCOLOR As System.Drawing.Color = System.Drawing.Color.FromArgb(248, 228, 209)
    ''' <summary>
    ''' Shared with basDrawing, which uses this colour for both polygon fill and graph lines.
    ''' </summary>
    Public DRAW_GRAPH_PAINTCOLOR As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 226, 128)
    Public DRAW_GRAPH_LINE_PAINTCOLOR As System.Drawing.Color = System.Drawing.Color.Red
    Public DRAW_GRAPH_STRING_COLOR As System.Drawing.Color = System.Drawing.Color.FromArgb(192, 64, 0)

    ''' <summary>
    ''' The A aliases pass strings in the ANSI code page.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Public Declare Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Book indices run 1 to BOOK_COUNT; GetBookName and GetKyoukaiName return an empty string for
    ''' any other index.
    ''' </summary>
    Public Const BOOK_COUNT As Integer = 3
    Public Const BOOK_DOURO As Integer = 1
    Public Const BOOK_SHINSYAMEN As Integer = 2
    Public Const BOOK_SEKKEIYOURYOU As Integer = 3
    Public Const MSGBOX_MESSASE_INPUTERROR = "未入力のデータがあります。確認してください。"

    Public Sub Main()

        Splash.Show()
        Splash.Refresh()

        ' Milin1 runs before Milin2; a False result from Milin2 shows an error and End stops the
        ' process at once.
        DorlevelProtect.strUseDay = "62409588"
        DorlevelProtect.Milin1()
        If DorlevelProtect.Milin2() = False Then
            MsgBox("システム障害が発生しました。サンプルソフト(株)のユーザサポートまでお問い合わせください。", MsgBoxStyle.Exclamation, "不正エラー")
            Splash.Close()
            End
        End If

        Dim SavePath, WDrive As String
        Dim recfileName As String
        Dim frecfileNo, FwareKeyTenSu As Integer
        ' The working directory is saved here and restored after the record-file step; errors
        ' while switching drive or folder are ignored, so the relative file name below resolves
        ' against the application folder only if the switch succeeded.
        WDrive = CurDir()
        SavePath = GetAppPath()

        On Error Resume Next
        Call ChDrive(SavePath)
        Call ChDir(SavePath)
        On Error GoTo 0


        Dim keywordData As Integer
        keywordData = DorlevelProtect.ProtectKeywordSet(0)
        ' A nonzero key result enables a fallback that reads today's record file, named tmp plus
        ' the date in yyyyMMdd form plus .rec.
        If keywordData <> 0 Then

            DorlevelProtect.strUseDay = "62409588"

            recfileName = "tmp" & Now.ToString("yyyyMMdd") & ".rec"
            If Dir(recfileName) <> "" Then
                frecfileNo = FreeFile()
                ' Random mode with 4-byte records, so record 7 is the Integer at byte offset 24;
                ' the file is deleted whatever it holds, and only the value 100 sets the use date
                ' to today.
                FileOpen(frecfileNo, recfileName, OpenMode.Random, , , 4)
                FileGet(frecfileNo, FwareKeyTenSu, 7)
                FileClose(frecfileNo)
                Call Kill(recfileName)
                If FwareKeyTenSu = 100 Then
                    DorlevelProtect.strUseDay = Now.ToString("yyyyMMdd")
                End If
            End If

        End If

        On Error Resume Next
        Call ChDrive(WDrive)
        Call ChDir(WDrive)
        On Error GoTo 0

        ' Unless some step above left strUseDay equal to today's yyyyMMdd date, the splash closes
        ' and the process ends without showing the main window.
        If DorlevelProtect.strUseDay <> Now.ToString("yyyyMMdd") Then
            Splash.Close()
            End
        End If

        OpenUpdateChecker(0)

        PDataMain = New CDataMain()
        ' Runs after PDataMain exists; ShowDialog below blocks, so Main returns only when
        ' MainPanel closes.
        Call SetDataInitTABLE()

        Splash.Close()

        MainPanel.ShowDialog()

    End Sub

    Public Sub OpenUpdateChecker(ByVal Flag As Integer)
        Dim AppPath As String
        Dim KeyCode As Integer
        Dim KeyProviderVal As String
        Dim ComKeyProviderVal As String

        ' An 8-character buffer is filled by GetKeySerialCode; if its fifth character is Chr(0),
        ' only the first four characters are passed as the argument.
        ComKeyProviderVal = Space(8)
        Call DorlevelProtect.GetKeySerialCode(ComKeyProviderVal)
        KeyCode = Asc(Mid(ComKeyProviderVal, 5))

        If (KeyCode = 0) Then
            KeyProviderVal = Mid(ComKeyProviderVal, 1, 4)
        Else
            KeyProviderVal = ComKeyProviderVal
        End If

        AppPath = Application.StartupPath
        ' The checker starts only if UpdateChecker.exe sits in the startup folder; Shell does not
        ' wait for it, and a nonzero Flag appends FromUser to the command line.
        If Dir(AppPath + "\UpdateChecker.exe") <> "" Then
            If Flag = 0 Then
                Call Shell(AppPath + "\UpdateChecker.exe optcut " + KeyProviderVal)
            Else
                Call Shell(AppPath + "\UpdateChecker.exe optcut " + KeyProviderVal + " FromUser")
            End If
        End If
    End Sub

    Public Sub SetDefaultFormSize(ByVal objform As Form)

        objform.Width = 766
        objform.Height = 676

    End Sub

    Public Function ReadIni(ByVal ApName As String, ByVal KeyName As String, ByVal Defaults As String, ByVal Filename As String) As String

        Dim Buffer As String
        Dim Length As Integer

        Buffer = Space(255)
        ' The API writes a null-terminated string into the 255-space buffer, and the text before
        ' the first Chr(0) is returned: a value ABC yields InStr 4 and Left 3 characters. The
        ' returned length is not used.
        Length = GetPrivateProfileString(ApName, KeyName, Defaults, Buffer, Len(Buffer), Filename)

        ReadIni = Microsoft.VisualBasic.Left(Buffer, InStr(Buffer, Chr(0)) - 1)
    End Function

    Public Sub WriteIni(ByVal ApName As String, ByVal KeyName As String, ByVal Param As String, ByVal Filename As String)

        Dim Temp As Integer

        Temp = WritePrivateProfileString(ApName, KeyName, Param, Filename)

    End Sub

    Public Function GetAppPath() As String
        Dim sPath As String

        ' Uses the executing assembly's folder, which can differ from the current directory.
        sPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        GetAppPath = sPath

    End Function

    Public Function GetOSVersion() As String
        Dim os1 As OperatingSystem = System.Environment.OSVersion
        Dim OSName As String = ""

        ' Unlisted version pairs, such as Win32Windows minor 20 or NT 4.1, leave the empty string;
        ' NT 6.2 and above report Windows 8 or later, and major 10 and above report Windows 10 or
        ' later.
        Select Case os1.Platform
            Case PlatformID.Win32Windows

                If os1.Version.Major >= 4 Then
                    Select Case os1.Version.Minor
                        Case 0
                            OSName = "Windows 95"
                        Case 10
                            OSName = "Windows 98"
                        Case 90
                            OSName = "Windows Me"
                    End Select
                End If

            Case PlatformID.Win32NT

                Select Case os1.Version.Major
                    Case 3
                        Select Case os1.Version.Minor
                            Case 0
                                OSName = "Windows NT 3"
                            Case 1
                                OSName = "Windows NT 3.1"
                            Case 5
                                OSName = "Windows NT 3.5"
                            Case 51
                                OSName = "Windows NT 3.51"
                        End Select

                    Case 4
                        Select Case os1.Version.Minor
                            Case 0
                                OSName = "Windows NT"
                        End Select

                    Case 5
                        Select Case os1.Version.Minor
                            Case 0
                                OSName = "Windows 2000"
                            Case 1
                                OSName = "Windows XP"
                            Case 2
                                OSName = "Windows Server 2003"
                        End Select

                    Case 6
                        Select Case os1.Version.Minor
                            Case 0
                                OSName = "Windows Vista/Windows Server 2008"
                            Case 1
                                OSName = "Windows 7/Windows Server 2008 R2"
                            Case Else
                                OSName = "Windows 8 以降"
                        End Select

                    Case Is >= 10
                        OSName = "Windows 10 以降"

                End Select

            Case PlatformID.Win32S

                OSName = "Win32s"

            Case PlatformID.WinCE

                OSName = "Windows CE"

            Case PlatformID.Unix

                OSName = "Unix"

            Case PlatformID.Xbox

                OSName = "開発プラットフォームは Xbox 360"

            Case PlatformID.MacOSX

                OSName = "Macintosh"

            Case Else

                OSName = "不明"

        End Select
        GetOSVersion = OSName

    End Function

    Public Sub SetFlowAType1(ByVal mFlowBtnList As FlowBtnList)
        ' FlowBtnList items are addressed 1 to 5 while their BtnNo values run 0 to 4; only the
        ' first two are enabled, and the fifth is hidden with no caption.
        Call SetFlowBtnItem(mFlowBtnList.Item(1), 0, "基準書選択", True, True)
        Call SetFlowBtnItem(mFlowBtnList.Item(2), 1, "標準勾配", True, True)
        Call SetFlowBtnItem(mFlowBtnList.Item(3), 2, "詳細検討", False, True)
        Call SetFlowBtnItem(mFlowBtnList.Item(4), 3, "勾配の決定および検討書", False, True)
        Call SetFlowBtnItem(mFlowBtnList.Item(5), 4, "", False, False)
    End Sub

    Private Sub SetFlowBtnItem(ByVal mBtnItem As FlowBtnItem, ByVal BtnNo As Integer, ByVal BtnCaption As String, ByVal Enabled As Boolean, ByVal Visibled As Boolean)
        mBtnItem.BtnNo = BtnNo
        mBtnItem.BtnCaption = BtnCaption
        mBtnItem.Enabled = Enabled
        mBtnItem.Visibled = Visibled
    End Sub

    Public Function GetBookName(ByVal bookIndex As Integer) As String
        Dim retValue As String = ""
        Select Case bookIndex
            Case BOOK_DOURO
                retValue = "道路土工 切土工・斜面安定工指針"
            Case BOOK_SHINSYAMEN
                retValue = "新・斜面崩壊防止工事の設計と実例"
            Case BOOK_SEKKEIYOURYOU
                retValue = "設計要領第一集 土工編"
        End Select
        Return retValue
    End Function

    Public Function GetKyoukaiName(ByVal bookIndex As Integer) As String
        Dim retValue As String = ""
        Select Case bookIndex
            Case BOOK_DOURO
                retValue = "(社)日本道路協会"
            Case BOOK_SHINSYAMEN
                retValue = "国土交通省 河川局砂防部"
            Case BOOK_SEKKEIYOURYOU
                retValue = "東・中・西日本高速道路(株)"
        End Select
        Return retValue
    End Function

    Public Function ToRadian(ByVal Degrees As Double) As Double

        ' Example: 180 degrees gives Math.PI; ToDegree reverses it.
        Return (Math.PI / 180.0) * Degrees

    End Function

    Public Function ToDegree(ByVal Radian As Double) As Double

        Return (180.0 / Math.PI) * Radian

    End Function

    Public Function AppMessageBox(ByVal Message As String, ByVal opmsgboxstyle As MsgBoxStyle) As MsgBoxResult

        ' The caption is the assembly title from My.Application.Info.
        Return MsgBox(Message, opmsgboxstyle, My.Application.Info.Title)

    End Function
End Module
