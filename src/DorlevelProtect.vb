Imports System.Text
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors

''' <summary>
''' Enforces licensing through a native protection DLL and checks that DLL's integrity.
''' ProtectKeywordSet fills the Sentinel and NetHASP parameter blocks, calls ProtectCheck, and
''' records the outcome in the module-wide errNumber and in a dated temp file. ProtectCheck drives
''' the DLL calls and reads their results back from small .rec and .cfg files in the current
''' directory, so those files must be reachable from the current directory when it runs. Milin1
''' derives a value from the DLL's bytes into _Sum, and Milin2 compares it with a value taken from
''' the DLL's last four bytes, so Milin1 must run before Milin2.
''' </summary>
Module DorlevelProtect

    'MUST BE IT CALLED FIRST
    Public Declare Auto Sub SetAppVersionCode Lib "G_ProchB.dll" (ByVal ver As UShort)

    ''' <summary>
    ''' Fills six integers by reference; ProtectCheck reads the fifth to enable the Sentinel branch,
    ''' the third to enable the NetHASP branch, and the sixth as the pass count of its loop.
    ''' </summary>
    Public Declare Ansi Sub ProtectConfig Lib "G_ProchB.dll" (ByRef Dat1 As Integer, ByRef Dat2 As Integer, _
    ByRef Dat3 As Integer, ByRef Dat4 As Integer, ByRef Dat5 As Integer, ByRef Dat6 As Integer)

    '    Interface for HaspCheck.DLL
    '		various functions
    '	    modified 2004.02.14 for vcHaspCheck
    Public Declare Auto Sub SentinelCheck Lib "G_ProchB.dll" (ByVal DevCode As UShort, ByVal Address As Integer, _
    <MarshalAs(UnmanagedType.LPArray)> ByVal SndData() As Byte, ByVal MemData As UInt32, ByVal StrAddress As UInt32, _
    ByVal StrMemData As UShort, ByVal SentiMode As Integer)

    '商品番号取得
    Public Declare Auto Function GetEditionalKey Lib "G_ProchB.dll" () As UShort

    '   added 2004.02.14 for vbHaspCheck
    Public Declare Auto Sub NetHASPCheck Lib "G_ProchB.dll" (ByVal Pass1 As Integer, ByVal Pass2 As Integer, _
    ByVal SeedCode As Integer, ByVal ProgNum As Integer, ByVal Pa1 As Integer, ByVal Pa2 As Integer, ByVal Pa3 As Integer, _
    ByVal Pa4 As Integer, ByVal EditionAddres As Integer)

    ''' <summary>
    ''' Takes the first four NetHASP values; ProtectLogout passes them from the module-level
    ''' netcode.
    ''' </summary>
    Public Declare Auto Sub NetHASPLogout Lib "G_ProchB.dll" (ByVal Pass1 As Integer, ByVal Pass2 As Integer, _
    ByVal SeedCode As Integer, ByVal ProgNum As Integer)

    Public Declare Auto Sub GetKeySerialCode Lib "G_ProchB.dll" (ByVal serial As String)

    ''' <summary>
    ''' Win32 SetCurrentDirectory, called by SetCurrentToModulePath alongside setting
    ''' Environment.CurrentDirectory.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="SetCurrentDirectory", SetLastError:=True)> _
    Public Function SetCurrentDirectory(ByVal name As String) As Boolean
    End Function

    ''' <summary>
    ''' Fields match SentinelCheck's parameters in order and are passed one by one; Address and
    ''' MemData stay zero in ProtectKeywordSet because they are never assigned there.
    ''' </summary>
    Public Structure SENTIWORD
        Public DevCode As UShort
        Public Address As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)> Public SndData() As Byte
        Public MemData As UInt32
        Public StrAddress As UInt32
        Public StrMemData As UShort
        Public SentiMode As Integer
    End Structure
    ''' <summary>
    ''' Fields are passed in this order to NetHASPCheck; the first four also go to NetHASPLogout.
    ''' </summary>
    Public Structure NetHASPWORD
        Public Pass1 As Integer
        Public Pass2 As Integer
        Public SeedCode As Integer
        Public ProgNumber As Integer
        Public p1 As Integer
        Public p2 As Integer
        Public p3 As Integer
        Public p4 As Integer
        Public EdditionAddres As Integer
    End Structure
    Public Structure TimeHASPWORD
        Public Pass1 As Integer
        Public Pass2 As Integer
        Public SeedCode As Integer
        Public ProgNumber As Integer
        Public p1 As Integer
        Public p2 As Integer
        Public p3 As Integer
        Public p4 As Integer
        Public Address As Integer
        Public ReturnData As Integer
        Public EdditionAddres As Integer
    End Structure

    ''' <summary>
    ''' ProtectKeywordSet assigns these same values as literals, so a change here must be made there
    ''' too.
    ''' </summary>
    Public Const SENTI_MODE = 1     '初期のＳＥＮＴＩ動作モード
    Public Const STR_ADDRESS1 = 53  'エリア１、各Ｋｅｙのストリングデータ領域のアドレス
    Public Const STR_MEMDATA1 = 58676  'エリア１、ストリングデータの数値
    Public Const NETCODE_SEEDCODE = 12586 'シードコード
    Public Const NETCODE_PROGNUMBER = &H1F 'プログラムナンバーCODE
    Public Const NETCODE_P1 = 27268
    Public Const NETCODE_P2 = 34099
    Public Const NETCODE_P3 = 17620
    Public Const NETCODE_P4 = 61948
    Public Const NETCODE_EDDITION_ADDRES = -1
    Public Const APPLICATION_VERSION = 0   'アプリケーションのバージョンコード

    Public Const PTYPE_NONE = -1 '使用しない（エラーを無視した処理を実行する）
    Public Const PTYPE_HARD = 0 'ハードキーの使用
    Public Const PTYPE_TIME = 1 '使用期限の確認
    Public Const PTYPE_INET = 2 'ネット認証の使用

    ''' <summary>
    ''' Only PCK_SuccessLogin (100) is compared in this module; failures are otherwise recorded as
    ''' &amp;HEEEE or as a number read from a DLL result file.
    ''' </summary>
    Public Const PCK_SuccessLogin = 100    ' 1:成功
    Public Const PCK_ConnectionFault = 1    '2:接続エラー（ハードキーに繋がらない）
    Public Const PCK_FullLicense = 2    '3:全ライセンスを使用中
    Public Const PCK_NotUserRegistration = 3    '4:ユーザーが登録されていない
    Public Const PCK_UnCorrectPassword = 4    '5:認証情報が違う
    Public Const PCK_NotContract = 5    '6:使用許可がでていない
    Public Const PCK_Expiration = 6   ' 7:使用期限が切れている
    Public Const PCK_IllegalDLLVersion = 7    '8:DLLのバージョンがおかしい
    Public Const PCK_IllegalContractCode = 8    '9:該当商品契約IDのキーがない
    Public Const PCK_IllegalGoodsNo = 9    '10:該当商品がない
    Public Const PCK_MistakeString = 50    '51:文字列異常
    Public Const PCK_UnknownError = 51    '51:未確定異常

    ''' <summary>
    ''' Shared result of the last check: ProtectCheck sets it to &amp;HEEEE before each run and
    ''' overwrites it with DLL results, and ProtectKeywordSet turns a zero into PCK_SuccessLogin and
    ''' writes it to the temp file.
    ''' </summary>
    Public errNumber As Integer

    '    Additional const for my code
    Public Const DAY_NULL = "62409588"

    ''' <summary>
    ''' Filled by ProtectKeywordSet; ProtectCheck receives a copy as a parameter, while
    ''' ProtectLogout reads this field, so it must be filled before logout.
    ''' </summary>
    Public netcode As NetHASPWORD

    Public regSection As String
    ''' <summary>
    ''' Set to DAY_NULL when the check returns 0 or ends with a nonzero error code.
    ''' </summary>
    Public strUseDay As String

#Region "Milin Code"
    ''' <summary>
    ''' The callback parameter is declared as a plain UInteger so Milin1 can pass a raw address of
    ''' executable memory.
    ''' </summary>
    <DllImport("user32", EntryPoint:="EnumWindows")> _
    Private Function EnumWindows(ByVal p As UInteger, ByVal lParam As UInteger) As UInteger
    End Function
    <DllImport("kernel32", EntryPoint:="VirtualAlloc")> _
    Private Function VirtualAlloc(ByVal lpAddress As IntPtr, ByVal dwSize As UInteger, ByVal flAllocationType As UInteger, ByVal flProtect As UInteger) As UInteger
    End Function
    <DllImport("kernel32", EntryPoint:="VirtualFree")> _
    Private Function VirtualFree(ByVal lpAddress As UInteger, ByVal dwSize As UInteger, ByVal dwFreeType As UInteger) As Boolean
    End Function
    ''' <summary>
    ''' Standard Win32 values for VirtualAlloc and VirtualFree.
    ''' </summary>
    Private Const MEM_COMMIT As UInteger = 4096
    Private Const MEM_RELEASE As UInteger = 32768
    Private Const PAGE_EXECUTE_READWRITE As UInteger = 64
    ''' <summary>
    ''' Set by Milin1 and compared by Milin2; stays zero until Milin1 has run to its end.
    ''' </summary>
    Private _Sum As UInteger
#End Region

    '[概要] プロテクト起動
    '[引数] hWnd As Integer : ハンドル
    Public Function ProtectKeywordSet(ByVal hwnd As Integer) As Integer

        Dim senticode As SENTIWORD
        Dim num As Integer

        senticode.DevCode = 14573
        senticode.SentiMode = 1
        senticode.StrAddress = 53
        senticode.StrMemData = 58676
        ReDim senticode.SndData(8)

        netcode.Pass1 = 11735
        netcode.Pass2 = 6276
        netcode.SeedCode = 12586
        netcode.ProgNumber = &H1F
        netcode.p1 = 27268
        netcode.p2 = 34099
        netcode.p3 = 17620
        netcode.p4 = 61948
        netcode.EdditionAddres = -1

        SetAppVersionCode(0)

        Dim tmpFile As String
        ' Relative path, so the file lands in the current directory; a file left from an earlier
        ' run on the same day is deleted before checking.
        tmpFile = "tmp" & Now.ToString("yyyyMMdd") & ".rec"
        If Dir(tmpFile) <> "" Then
            Kill(tmpFile)
        End If

        ' Repeats only while ProtectCheck returns 2 and errNumber has not reached
        ' PCK_SuccessLogin; a return of 0 ends the method at once with DAY_NULL, and any other
        ' value leaves the loop. ProtectCheck as shown returns 1 on every path, so one pass is
        ' made.
        Do
            num = ProtectCheck(netcode, senticode, New IntPtr(hwnd))
            If num = 0 Then
                strUseDay = DAY_NULL
                Return num
            ElseIf num <> 2 Then
                Exit Do
            ElseIf errNumber = PCK_SuccessLogin Then
                Exit Do
            End If
        Loop

        ' With a result other than 2, a nonzero errNumber is shown in hex (61166 shows as EEEE)
        ' and a value of 100 is changed to &HEEEE; a zero errNumber is recorded as
        ' PCK_SuccessLogin.
        If num <> 2 Then
            If errNumber <> 0 Then
                Dim msg As String
                msg = "プロテクトキーがありません。プロテクトキーをセットしてもう一度やり直してください。" & vbCrLf & _
                    "エラーコード ( " & Hex(errNumber) & " )"
                MsgBox(msg, , "プロテクトエラー")
                strUseDay = DAY_NULL
                If errNumber = PCK_SuccessLogin Then errNumber = &HEEEE
            Else
                errNumber = PCK_SuccessLogin
            End If
        End If

        '  一時ファイル作成
        Dim inInt(9) As Long
        ' Ten random values with the result placed at index 6; each is converted to Integer and
        ' written as four bytes, giving a 40-byte file with errNumber at byte offsets 24 to 27.
        Dim rnd As New Random()
        For i As Integer = 0 To 9
            inInt(i) = rnd.Next(Integer.MaxValue)
        Next i

        inInt(6) = errNumber
        ' FileMode.Create replaces any existing file, and closing the writer also closes the
        ' stream.
        Dim bw As New System.IO.BinaryWriter(New System.IO.FileStream(tmpFile, IO.FileMode.Create))
        Dim di As Integer
        For Each di In inInt
            bw.Write(di)
        Next
        bw.Close()

        Return num
    End Function

    '
    '   function ProtectCheck()
    '       checks Sentinel Keys & NetHASP keys
    '
    Private Function ProtectCheck(ByVal netcode As NetHASPWORD, _
                ByVal senticode As SENTIWORD, ByVal hWnd As IntPtr) As Integer

        '       int used as much as possible for missing byte alignment problem
        Dim b1 As Integer           '   Sentinel databyte #1
        Dim b2 As Integer           '   ASHP ON byte
        Dim b3 As Integer           '   NetHASP byte
        Dim b4 As Integer           '   Sentinel priority byte
        Dim b5 As Integer           '   license manager byte
        Dim b6 As Integer           '   time protection byte
        Dim SentiData As UInt32     '   0 if no Sentinel key found
        ' Stays 0 in this method, so the senticount tests below always pass.
        Dim senticount As Long      '   count Sentinel keys

        '       find license manager byte
        ProtectConfig(b1, b2, b3, b4, b5, b6)

        ' &HEEEE is the failure marker; it stays unless a device branch reads a result file, so
        ' with both branches off the first pass returns 1 at the final check.
        errNumber = &HEEEE

        '       look at dlls
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Try/Finally restores the default cursor on every return or exception.
        Try
            Do
                ' Keeps only the low two bits, so 5 becomes 1; a mode of 0 skips the Sentinel
                ' call.
                senticode.SentiMode = senticode.SentiMode And 3
                ' And, not AndAlso, evaluates both sides; the call runs only when the license
                ' manager byte and the mode are both nonzero.
                If b5 <> 0 And senticode.SentiMode <> 0 Then
                    If senticount = 0 Then
                        SentinelCheck(senticode.DevCode, senticode.Address, senticode.SndData, senticode.MemData, senticode.StrAddress, senticode.StrMemData, senticode.SentiMode)

                        ' The DLL reports through temp8.rec in the current directory; the file is
                        ' read and deleted, and chars 28 to 31 form a little-endian 32-bit result,
                        ' e.g. codes 4, 1, 0, 0 give 4 + 256 = 260. Zero means success and ends
                        ' the check.
                        If System.IO.File.Exists("temp8.rec") Then
                            Dim br As New System.IO.StreamReader("temp8.rec", System.Text.Encoding.ASCII)
                            Dim res(39) As Char
                            br.Read(res, 0, 40)
                            br.Close()
                            br.Dispose()
                            System.IO.File.Delete("temp8.rec")
                            errNumber = CInt(CLng(AscW(res(28))) + (CLng(AscW(res(29))) * 256) + (CLng(AscW(res(30))) * 256 * 256) + (CLng(AscW(res(31))) * 256 * 256 * 256))
                            If errNumber = 0 Then
                                Return 1
                            End If
                        End If

                    End If
                End If

                ' NetHASP branch, run when the third config byte is nonzero; the result comes from
                ' chars 12 to 15 of temp4.rec, combined the same way.
                If 0 <> b3 Then
                    If 0 = senticount Then
                        Try


                            NetHASPCheck(netcode.Pass1, netcode.Pass2, netcode.SeedCode, netcode.ProgNumber, _
                                netcode.p1, netcode.p2, netcode.p3, netcode.p4, netcode.EdditionAddres)

                            If System.IO.File.Exists("temp4.rec") Then
                                Dim br As New System.IO.StreamReader("temp4.rec", System.Text.Encoding.ASCII)
                                Dim res(39) As Char
                                br.Read(res, 0, 40)
                                br.Close()
                                br.Dispose()
                                System.IO.File.Delete("temp4.rec")
                                errNumber = CInt(CLng(AscW(res(12))) + (CLng(AscW(res(13))) * 256) + (CLng(AscW(res(14))) * 256 * 256) + (CLng(AscW(res(15))) * 256 * 256 * 256))
                            End If
                        Finally
                            ' NetHASPLogout is called whatever happens in the check or the file
                            ' read, before the result is tested.
                            ProtectLogout()
                        End Try

                        If errNumber = 0 Then
                            Return 1
                        End If
                    End If
                End If

                ' kisuu.cfg holds four chars read as a little-endian value and is deleted after
                ' reading; a missing file marks failure.
                SentiData = 0
                If System.IO.File.Exists("kisuu.cfg") Then
                    Dim res(3) As Char
                    Dim br As New System.IO.StreamReader("kisuu.cfg", System.Text.Encoding.ASCII)
                    br.Read(res, 0, 4)
                    br.Close()
                    br.Dispose()
                    System.IO.File.Delete("kisuu.cfg")
                    SentiData = CUInt(CLng(AscW(res(0))) + (CLng(AscW(res(1))) * 256) + (CLng(AscW(res(2))) * 256 * 256) + (CLng(AscW(res(3))) * 256 * 256 * 256))
                Else
                    errNumber = &HEEEE
                End If

                ' Three bit tests on that value: none of &H8014 may be set, every bit of &H6DAA
                ' must be set, and at least one of &H1241 must be set. For example, &H6DAA itself
                ' fails only the third test, because it shares no bit with &H1241.
                If (SentiData And &H8014) <> 0 Then
                    errNumber = &HEEEE
                End If
                If (SentiData And &H6DAA) <> &H6DAA Then
                    errNumber = &HEEEE
                End If
                If (SentiData And &H1241) = 0 Then
                    errNumber = &HEEEE
                End If

                ' Any failure ends the check with 1 and errNumber left at &HEEEE for the caller.
                If errNumber = &HEEEE Then
                    Return 1
                End If
                ' b6 bounds the passes: the body runs once before the test, so b6 of 0 or 1 gives
                ' one pass and 3 gives at most three.
                b6 = b6 - 1
            Loop While b6 > 0
            ' Reached when every pass ends without failure; errNumber then holds the last nonzero
            ' DLL result.
            Return 1
        Finally
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try

    End Function

    ''' <summary>
    ''' Points both the .NET and the Win32 current directory at the executable's folder, where the
    ''' relative .rec and .cfg files are looked for, and returns the previous directory so a caller
    ''' can restore it.
    ''' </summary>
    Private Function SetCurrentToModulePath() As String

        Dim currentDirectory As String = System.Environment.CurrentDirectory
        'モジュールのパスを取得
        Dim modulePath As String = System.IO.Path.GetDirectoryName( _
         System.Windows.Forms.Application.ExecutablePath)
        'カレントディレクトリを変更
        System.Environment.CurrentDirectory = modulePath
        'カレントディレクトリをセット
        SetCurrentDirectory(modulePath)
        Return currentDirectory
    End Function

    ''' <summary>
    ''' Uses the module-level netcode, not ProtectCheck's parameter; the return value is always 0.
    ''' </summary>
    Public Function ProtectLogout() As Integer
        NetHASPLogout(netcode.Pass1, netcode.Pass2, netcode.SeedCode, netcode.ProgNumber)
        Return 0
    End Function

    ''' <summary>
    ''' Builds the path of the DLL beside the executable and returns False if it is absent;
    ''' otherwise it fills _Sum and returns True.
    ''' </summary>
    Public Function Milin1() As Boolean
        Dim sFileName As String = "\G_"
        sFileName &= "Pr"
        sFileName &= "och"
        sFileName &= "B.d"
        sFileName &= "ll"
        Dim sFilePath As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath) & sFileName

        If Not IO.File.Exists(sFilePath) Then Return False
        ' A BinaryReader; the Using block disposes it and its stream when the loop ends.
        Dim wBinaryWriter As New System.IO.BinaryReader(New IO.FileStream(sFilePath, _
        IO.FileMode.Open, IO.FileAccess.Read))
        Dim pExcludeSum As UInteger
        Dim wSum As UInteger = 0
        Dim pBuffer As UInteger
        Dim pBuff As Byte
        Try
            pBuff = 0
            Using wBinaryWriter
                ' Reads little-endian 32-bit words until ReadByte throws EndOfStreamException,
                ' which the Catch below swallows; a trailing partial word of one to three bytes is
                ' never added.
                While (True)
                    pBuff = wBinaryWriter.ReadByte()
                    pBuffer = pBuff
                    pBuff = wBinaryWriter.ReadByte()
                    pBuffer += CUInt(pBuff) << 8
                    pBuff = wBinaryWriter.ReadByte()
                    pBuffer += CUInt(pBuff) << 16
                    pBuff = wBinaryWriter.ReadByte()
                    pBuffer += CUInt(pBuff) << 24

                    ' Adds with wrap-around modulo 2^32 instead of overflowing: for wSum =
                    ' &HFFFFFFFF and a word of 2, the room left is 0, so the new sum is 2 - 0 - 1
                    ' = 1.
                    If (UInteger.MaxValue - wSum < pBuffer) Then
                        wSum = CUInt(pBuffer - (UInteger.MaxValue - wSum) - 1)
                    Else
                        wSum += pBuffer
                    End If

                    pBuffer = 0
                    pBuff = 0
                End While
            End Using
        Catch ex As System.IO.EndOfStreamException
        End Try


        '//比較元Handle
        Dim compare(3) As Byte
        ' The next steps zero a four-byte unmanaged buffer, write its address into the byte array
        ' at offset 2, copy the array into memory allocated as executable, and pass that memory to
        ' EnumWindows as the callback; the buffer's four bytes afterwards become pExcludeSum.
        pExcludeSum = 0

        '//比較先Handle
        Dim phWnd As IntPtr = System.Runtime.InteropServices.Marshal.AllocHGlobal(4)


        '//クリア
        System.Runtime.InteropServices.Marshal.Copy(New Byte(3) {}, 0 _
        , phWnd, 4)

        '//マシンコード
        Dim pCode As Byte() = New Byte(20) {&H53, &HBF, 0, 0, 0, 0, &HB8, 1, 0, 0, 0, &HF, &HA2, &H89, 7, &H5B, _
        &H33, &HC0, &HC2, 8, &H0}


        '//先頭ポインタ()書き込み(書き込み先ポインタ, 書き込み開始位置, 先頭ポインタ)
        System.Runtime.InteropServices.Marshal.WriteIntPtr(pCode, 2, phWnd)


        '//切り出しサイズを設定(0x1192)
        pExcludeSum = &H1192

        '//マシンコード部分の領域を確保(NULL, サイズ, アロケーションタイプ, メモリ保護定数)
        Dim pCodeAddr As UInteger = VirtualAlloc(IntPtr.Zero, CUInt(pCode.Length), MEM_COMMIT _
        , PAGE_EXECUTE_READWRITE)

        '//(書き込むデータの配列, 開始インデックス, 書き込み先ポインタ, 書き込むサイズ
        System.Runtime.InteropServices.Marshal.Copy(pCode, 0, CType(pCodeAddr, IntPtr), pCode.Length)

        ' The Finally block reads the buffer and frees both allocations even if EnumWindows
        ' throws; if the copy into compare did not run, compare stays zero.
        Try

            '//全てのウィンドウHandleを取得
            EnumWindows(pCodeAddr, 0)

            '//データのコピー(参照元ポインタ, 参照元開始インデックス, 出力先ポインタ, 参照サイズ)
            System.Runtime.InteropServices.Marshal.Copy(phWnd, compare, 0, compare.Length)

        Finally
            '////切り出しサイズを設定
            pExcludeSum = compare(0) + (CUInt(compare(1)) << 8) + (CUInt(compare(2)) << 16) + (CUInt(compare(3)) << 24)
            '//解放
            VirtualFree(pCodeAddr, 0, MEM_RELEASE)
            System.Runtime.InteropServices.Marshal.FreeHGlobal(phWnd)

        End Try

        ' The file sum plus the four bytes read back is the value Milin2 later compares against.
        wSum = CUInt(wSum + pExcludeSum)

        _Sum = wSum

        Return True

    End Function

    ''' <summary>
    ''' Compares twice the DLL's last four bytes, read as a little-endian UInt32, with _Sum; a final
    ''' value of 5 expects _Sum = 10. Returns False when the file is missing, and compares against
    ''' zero if Milin1 has not run.
    ''' </summary>
    Public Function Milin2() As Boolean

        Dim fileName As String = "\G_"
        fileName &= "Pr"
        fileName &= "och"
        fileName &= "B.d"
        fileName &= "ll"
        Dim filePath As String = Application.StartupPath & fileName

        If Not IO.File.Exists(filePath) Then Return False

        Dim fs As New System.IO.FileStream(filePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Dim bs As New System.IO.BinaryReader(fs)

        Try

            ' Seeks four bytes before the end, so a file shorter than four bytes makes Seek throw.
            fs.Seek(-4, IO.SeekOrigin.End)
            Dim lastBytes As UInteger = (bs.ReadUInt32()) * 2

            Return lastBytes = _Sum

        Finally
            ' Disposing the reader also closes fs.
            If (Not bs Is Nothing) Then
                bs.Dispose()
            End If
        End Try

    End Function
End Module
