''' <summary>
''' Holds the settings of one book item: the IsNoriTable flag with its index and text, the
''' IsSyousaiKentou and IsSubBook flags, KetteiKoubai, print options, a grid of CDataKentouItem
''' cells indexed by HanteiType row and book, a result list, and fifteen condition objects. The
''' constructor calls InitData, which creates every grid cell before SetDataKekkaList reads them.
''' Copy fills this instance from another one in place, and CheckModify compares the two field by
''' field. SetDataKekkaList turns the grid and flags into result-list entries, and SwapKekkaItems
''' reorders that list.
''' </summary>
<Serializable()> _
Public Class CDataCommonBookItem

    ''' <summary>
    ''' Decides whether SetDataKekkaList keeps a main entry (HanteiType 0) in the result list or
    ''' removes it.
    ''' </summary>
    Private m_IsNoriTable As Boolean

    ''' <summary>
    ''' Starts at -1; Copy and CheckModify carry it, but SetDataKekkaList takes its table index as a
    ''' parameter instead of reading this field.
    ''' </summary>
    Private m_NoriTableIndex As Integer

    Private m_NoriTableKoubai As String

    ''' <summary>
    ''' When False, SetDataKekkaList clears the whole result list and stops after handling the main
    ''' entry.
    ''' </summary>
    Private m_IsSyousaiKentou As Boolean

    ''' <summary>
    ''' When True, SetDataKekkaList also adds or refreshes entries built from the two books other
    ''' than the main book.
    ''' </summary>
    Private m_IsSubBook As Boolean

    '決定勾配

    Private m_KetteiKoubai As Double

    ''' <summary>
    ''' Owned by this item: Copy fills it in place through its own Copy instead of taking the
    ''' source's object, though the PrintOption setter does replace the reference.
    ''' </summary>
    Private mPrintOption As New CDataPrintOption

    ''' <summary>
    ''' VB bounds are inclusive, so the grid has HanteiTypeTBLCount + 1 rows and BOOK_COUNT + 1 book
    ''' columns; InitData creates every cell, and Copy and CheckModify call methods on each cell, so
    ''' no cell may be Nothing.
    ''' </summary>
    Private mKentouCheckList(HanteiTypeTBLCount, BOOK_COUNT) As CDataKentouItem

    ''' <summary>
    ''' Ordered result entries; order matters because CheckModify compares them by position and
    ''' SwapKekkaItems changes it.
    ''' </summary>
    Private mKekkaList As New List(Of CDataKekkaItem)

    Private m_BookIndex As Integer

    ''' <summary>
    ''' Each condition object is created here and reset again by InitData; Copy and CheckModify
    ''' visit all fifteen in the same order.
    ''' </summary>
    Private m_Jyouken01 As New CDataJyouken01
    Private m_Jyouken02 As New CDataJyouken02
    Private m_Jyouken03 As New CDataJyouken03
    Private m_Jyouken06 As New CDataJyouken06
    Private m_Jyouken07 As New CDataJyouken07
    Private m_Jyouken08 As New CDataJyouken08
    Private m_Jyouken09 As New CDataJyouken09
    Private m_Jyouken10 As New CDataJyouken10
    Private m_Jyouken11 As New CDataJyouken11
    Private m_Jyouken12 As New CDataJyouken12
    Private m_Jyouken13 As New CDataJyouken13
    Private m_Jyouken14 As New CDataJyouken14
    Private m_Jyouken15 As New CDataJyouken15
    Private m_Jyouken16 As New CDataJyouken16
    Private m_Jyouken17 As New CDataJyouken17

    ''' <summary>
    ''' Resets every field to its default; the constructor calls it, and calling it again resets an
    ''' existing item.
    ''' </summary>
    Sub InitData()

        Me.m_IsNoriTable = False

        Me.m_NoriTableIndex = -1

        Me.m_NoriTableKoubai = ""

        '詳細検討行う　デフォルト
        m_IsSyousaiKentou = True

        'フラグを更新
        m_IsSubBook = False

        '決定勾配を--------------------------------------------------
        m_KetteiKoubai = DBLNULL
        '-----------------------------------------------------------
        Call mPrintOption.InitData()

        '進捗本表の検討チェックリストと検討結果の一覧情報をクリア
        For ii = 0 To HanteiTypeTBLCount
            ' Each cell gets a fresh object, so after a reset no cell is shared with another item.
            For j = 0 To BOOK_COUNT
                mKentouCheckList(ii, j) = New CDataKentouItem
                mKentouCheckList(ii, j).InitData()
            Next j
        Next ii
        ' The grid must be filled before this call because SetDataKekkaList reads its cells; with
        ' the flags as reset here no main entry is added, and only checked cells of book column 0
        ' can produce entries.
        mKekkaList.Clear()
        Call SetDataKekkaList()

        m_Jyouken01.InitData()
        m_Jyouken02.InitData()
        m_Jyouken03.InitData()
        m_Jyouken06.InitData()
        m_Jyouken07.InitData()
        m_Jyouken08.InitData()
        m_Jyouken09.InitData()
        m_Jyouken10.InitData()
        m_Jyouken11.InitData()
        m_Jyouken12.InitData()
        m_Jyouken13.InitData()
        m_Jyouken14.InitData()
        m_Jyouken15.InitData()
        m_Jyouken16.InitData()
        m_Jyouken17.InitData()

    End Sub

    Sub New()
        Call InitData()
    End Sub
    ''' <summary>
    ''' Makes this item a copy of vData: scalars are assigned, the print options, grid cells and
    ''' conditions are filled in place through their own Copy methods, and the result list is
    ''' rebuilt from new entries, so this item keeps its own objects.
    ''' </summary>
    Sub Copy(ByVal vData As CDataCommonBookItem)

        Dim data As CDataKekkaItem

        m_IsNoriTable = vData.IsNoriTable

        m_NoriTableIndex = vData.NoriTableIndex

        m_NoriTableKoubai = vData.NoriiTableKoubai

        m_IsSyousaiKentou = vData.IsSyousaiKentou

        m_IsSubBook = vData.IsSubBook

        m_KetteiKoubai = vData.KetteiKoubai

        mPrintOption.Copy(vData.PrintOption)

        '進捗本表の検討チェックリストと検討結果の一覧情報をコピー
        For ii = 0 To HanteiTypeTBLCount
            For j = 0 To BOOK_COUNT
                ' Relies on the cells created by InitData in the constructor; both items have the
                ' same grid size, so the loops reach every cell.
                mKentouCheckList(ii, j).Copy(vData.Item(ii, j))
            Next j
        Next ii
        ' Clearing first drops any surplus entries, so the list ends with vData's count in vData's
        ' order.
        mKekkaList.Clear()
        For i = 0 To vData.KekkaList.Count - 1
            data = New CDataKekkaItem
            data.Copy(vData.KekkaList(i))
            mKekkaList.Add(data)
        Next i

        m_Jyouken01.Copy(vData.Jyouken01)
        m_Jyouken02.Copy(vData.Jyouken02)
        m_Jyouken03.Copy(vData.Jyouken03)
        m_Jyouken06.Copy(vData.Jyouken06)
        m_Jyouken07.Copy(vData.Jyouken07)
        m_Jyouken08.Copy(vData.Jyouken08)
        m_Jyouken09.Copy(vData.Jyouken09)
        m_Jyouken10.Copy(vData.Jyouken10)
        m_Jyouken11.Copy(vData.Jyouken11)
        m_Jyouken12.Copy(vData.Jyouken12)
        m_Jyouken13.Copy(vData.Jyouken13)
        m_Jyouken14.Copy(vData.Jyouken14)
        m_Jyouken15.Copy(vData.Jyouken15)
        m_Jyouken16.Copy(vData.Jyouken16)
        m_Jyouken17.Copy(vData.Jyouken17)

    End Sub
    ''' <summary>
    ''' Returns True at the first field that differs from vData and False only when all match; later
    ''' fields are not examined once a difference is found.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataCommonBookItem) As Boolean

        CheckModify = False

        If m_IsNoriTable <> vData.IsNoriTable Then
            CheckModify = True
            Exit Function
        End If

        If m_NoriTableIndex <> vData.NoriTableIndex Then
            CheckModify = True
            Exit Function

        End If

        If m_NoriTableKoubai <> vData.NoriiTableKoubai Then
            CheckModify = True
            Exit Function
        End If

        If m_IsSyousaiKentou <> vData.IsSyousaiKentou Then
            CheckModify = True
            Exit Function

        End If

        If m_IsSubBook <> vData.IsSubBook Then
            CheckModify = True
            Exit Function
        End If

        ' Reads vData's private field directly, which a method of the same class may do; the value
        ' equals vData.KetteiKoubai.
        If m_KetteiKoubai <> vData.m_KetteiKoubai Then
            CheckModify = True
            Exit Function

        End If

        If mPrintOption.CheckModify(vData.PrintOption) = True Then
            CheckModify = True
            Exit Function

        End If

        '進捗本表の検討チェックリストと検討結果の一覧情報を比較
        For ii = 0 To HanteiTypeTBLCount
            For j = 0 To BOOK_COUNT
                If mKentouCheckList(ii, j).CheckModify(vData.Item(ii, j)) Then
                    CheckModify = True
                    Exit Function
                End If
            Next j
        Next ii
        ' Counts are compared first so the positional loop below never indexes past either list;
        ' the same entries in a different order count as modified.
        If mKekkaList.Count <> vData.KekkaList.Count Then
            CheckModify = True
            Exit Function
        End If

        For i = 0 To vData.KekkaList.Count - 1
            If mKekkaList(i).CheckModify(vData.KekkaList(i)) = True Then
                CheckModify = True
                Exit Function
            End If
        Next i

        If m_Jyouken01.CheckModify(vData.Jyouken01) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken02.CheckModify(vData.Jyouken02) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken03.CheckModify(vData.Jyouken03) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken06.CheckModify(vData.Jyouken06) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken07.CheckModify(vData.Jyouken07) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken08.CheckModify(vData.Jyouken08) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken09.CheckModify(vData.Jyouken09) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken10.CheckModify(vData.Jyouken10) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken11.CheckModify(vData.Jyouken11) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken12.CheckModify(vData.Jyouken12) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken13.CheckModify(vData.Jyouken13) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken14.CheckModify(vData.Jyouken14) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken15.CheckModify(vData.Jyouken15) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken16.CheckModify(vData.Jyouken16) = True Then
            CheckModify = True
            Exit Function
        End If
        If m_Jyouken17.CheckModify(vData.Jyouken17) = True Then
            CheckModify = True
            Exit Function
        End If

    End Function

    Public Property IsNoriTable As Boolean
        Get
            Return m_IsNoriTable
        End Get
        Set(ByVal value As Boolean)
            m_IsNoriTable = value
        End Set
    End Property

    Public Property NoriTableIndex As Integer
        Get
            Return m_NoriTableIndex
        End Get
        Set(ByVal value As Integer)
            m_NoriTableIndex = value
        End Set
    End Property

    Public Property NoriiTableKoubai As String
        Get
            Return m_NoriTableKoubai
        End Get
        Set(ByVal value As String)
            m_NoriTableKoubai = value
        End Set
    End Property

    Public Property IsSyousaiKentou As Boolean
        Get
            Return m_IsSyousaiKentou
        End Get
        Set(ByVal value As Boolean)
            m_IsSyousaiKentou = value
        End Set
    End Property

    Public Property IsSubBook As Boolean
        Get
            Return m_IsSubBook
        End Get
        Set(ByVal value As Boolean)
            m_IsSubBook = value
        End Set
    End Property
    Public Property KetteiKoubai As Double
        Get
            Return m_KetteiKoubai
        End Get
        Set(ByVal value As Double)
            m_KetteiKoubai = value
        End Set
    End Property

    ''' <summary>
    ''' The getter hands out the owned object, so callers edit this item's options directly; after
    ''' the setter runs, the item shares the caller's object.
    ''' </summary>
    Public Property PrintOption() As CDataPrintOption
        Get
            Return mPrintOption
        End Get
        Set(ByVal value As CDataPrintOption)
            Me.mPrintOption = value
        End Set
    End Property

    ''' <summary>
    ''' Default indexer taking the HanteiType row first and the book second; indices outside
    ''' 0..HanteiTypeTBLCount or 0..BOOK_COUNT throw IndexOutOfRangeException, and a cell set to
    ''' Nothing here would make Copy and CheckModify throw.
    ''' </summary>
    Default Public Property Item(ByVal hanteitype As Integer, ByVal bookindex As Integer) As CDataKentouItem
        Get
            Return mKentouCheckList(hanteitype, bookindex)
        End Get
        Set(ByVal value As CDataKentouItem)
            mKentouCheckList(hanteitype, bookindex) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the live list, so callers' changes alter this item; another item's Copy reads
    ''' through this getter and builds its own entries.
    ''' </summary>
    Public Property KekkaList As List(Of CDataKekkaItem)
        Get
            Return mKekkaList
        End Get
        Set(ByVal value As List(Of CDataKekkaItem))
            mKekkaList = value
        End Set
    End Property

    Public Property Jyouken01 As CDataJyouken01
        Get
            Return m_Jyouken01
        End Get
        Set(ByVal value As CDataJyouken01)
            m_Jyouken01 = value
        End Set
    End Property

    Public Property Jyouken02 As CDataJyouken02
        Get
            Return m_Jyouken02
        End Get
        Set(ByVal value As CDataJyouken02)
            m_Jyouken02 = value
        End Set
    End Property

    Public Property Jyouken03 As CDataJyouken03
        Get
            Return m_Jyouken03
        End Get
        Set(ByVal value As CDataJyouken03)
            m_Jyouken03 = value
        End Set
    End Property

    Public Property Jyouken06 As CDataJyouken06
        Get
            Return m_Jyouken06
        End Get
        Set(ByVal value As CDataJyouken06)
            m_Jyouken06 = value
        End Set
    End Property

    Public Property Jyouken07 As CDataJyouken07
        Get
            Return m_Jyouken07
        End Get
        Set(ByVal value As CDataJyouken07)
            m_Jyouken07 = value
        End Set
    End Property

    Public Property Jyouken08 As CDataJyouken08
        Get
            Return m_Jyouken08
        End Get
        Set(ByVal value As CDataJyouken08)
            m_Jyouken08 = value
        End Set
    End Property

    Public Property Jyouken09 As CDataJyouken09
        Get
            Return m_Jyouken09
        End Get
        Set(ByVal value As CDataJyouken09)
            m_Jyouken09 = value
        End Set
    End Property

    Public Property Jyouken10 As CDataJyouken10
        Get
            Return m_Jyouken10
        End Get
        Set(ByVal value As CDataJyouken10)
            m_Jyouken10 = value
        End Set
    End Property

    Public Property Jyouken11 As CDataJyouken11
        Get
            Return m_Jyouken11
        End Get
        Set(ByVal value As CDataJyouken11)
            m_Jyouken11 = value
        End Set
    End Property

    Public Property Jyouken12 As CDataJyouken12
        Get
            Return m_Jyouken12
        End Get
        Set(ByVal value As CDataJyouken12)
            m_Jyouken12 = value
        End Set
    End Property

    Public Property Jyouken13 As CDataJyouken13
        Get
            Return m_Jyouken13
        End Get
        Set(ByVal value As CDataJyouken13)
            m_Jyouken13 = value
        End Set
    End Property

    Public Property Jyouken14 As CDataJyouken14
        Get
            Return m_Jyouken14
        End Get
        Set(ByVal value As CDataJyouken14)
            m_Jyouken14 = value
        End Set
    End Property

    Public Property Jyouken15 As CDataJyouken15
        Get
            Return m_Jyouken15
        End Get
        Set(ByVal value As CDataJyouken15)
            m_Jyouken15 = value
        End Set
    End Property

    Public Property Jyouken16 As CDataJyouken16
        Get
            Return m_Jyouken16
        End Get
        Set(ByVal value As CDataJyouken16)
            m_Jyouken16 = value
        End Set
    End Property

    Public Property Jyouken17 As CDataJyouken17
        Get
            Return m_Jyouken17
        End Get
        Set(ByVal value As CDataJyouken17)
            m_Jyouken17 = value
        End Set
    End Property

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''    詳細検討を行う場合のデータセット
    '''  </summary>
    ''' --------------------------------------------------------------------------------
    Public Sub SetDataKekkaList(Optional ByVal mainbookindex As Integer = 0, Optional ByVal NoriTableIndex As Integer = 0)

        'メイン項目のデータ追加
        Dim data As CDataKekkaItem
        ' Works in three passes over mKekkaList: the main entry with HanteiType 0, then
        ' MainBookType 1 entries for checked cells of the main book's column, then MainBookType 2
        ' entries for the two other books when IsSubBook is set. The NoriTableIndex parameter
        ' picks the row of basTable.BaseNorikoubaiReportTBL, and -1 means no row.
        Dim subbookindex As Integer
        Dim addsststus As Boolean

        Dim type As Integer
        '目標値検討を行う場合は、検討結果一覧を全てクリア
        '行わない場合は、後の処理で、、、
        'メイン項目は常に一つ(0:Mainbook 1:mainbook追加 2:サブ項目追加)
        If m_IsSyousaiKentou = False Then
            ' Without IsSyousaiKentou the list is rebuilt from nothing; with it, earlier entries
            ' stay, and the passes below add or refresh entries and remove only the main entry.
            mKekkaList.Clear()
        End If

        If m_IsNoriTable = True Then
            addsststus = False
            ' The first entry with HanteiType 0 is the main entry; only that one is touched.
            For Each data In mKekkaList
                If data.HanteiType = 0 Then
                    'メイン項目変更
                    If NoriTableIndex = -1 Then
                        data.KekkaKoubai = ""
                        data.minKoubai = DBLNULL
                    Else
                        ' Both values are taken from the table row only when the stored text
                        ' differs from its KoubaiString; an equal text leaves minKoubai as it is.
                        If data.KekkaKoubai <> basTable.BaseNorikoubaiReportTBL(NoriTableIndex).KoubaiString Then
                            data.KekkaKoubai = basTable.BaseNorikoubaiReportTBL(NoriTableIndex).KoubaiString
                            data.minKoubai = basTable.BaseNorikoubaiReportTBL(NoriTableIndex).minKoubai

                        End If

                    End If

                    addsststus = True

                    Exit For
                End If
            Next data

            If addsststus = False Then
                ' No main entry exists yet, so one is appended after any existing entries, with
                ' book 0 in both BookType and BookTypeList.
                data = New CDataKekkaItem
                data.BookTypeList.Clear()
                data.BookType = 0
                data.BookTypeList.Add(0)
                data.HanteiType = 0
                If NoriTableIndex <> -1 Then
                    data.KekkaKoubai = basTable.BaseNorikoubaiReportTBL(NoriTableIndex).KoubaiString
                    data.minKoubai = basTable.BaseNorikoubaiReportTBL(NoriTableIndex).minKoubai
                Else
                    data.KekkaKoubai = ""
                    data.minKoubai = DBLNULL
                End If


                Call mKekkaList.Add(data)
            End If
        Else
            'メイン項目を削除
            For Each data In mKekkaList
                If data.HanteiType = 0 Then
                    Call mKekkaList.Remove(data)
                    Exit For
                End If
            Next data

        End If

        If m_IsSyousaiKentou = False Then
            Exit Sub
        End If

        For ii = 1 To HanteiTypeTBLCount
            '制約条件にチェックがある場合
            'チェック済みでテーブルにない場合にデータをセット
            addsststus = False
            ' A cell produces an entry only when its HanteiType is positive and it is checked.
            If mKentouCheckList(ii, mainbookindex).HanteiType > 0 And mKentouCheckList(ii, mainbookindex).Checked = True Then
                If mKentouCheckList(ii, mainbookindex).Checked = True Then

                    ' Any existing entry with the same HanteiType, whatever its MainBookType,
                    ' blocks the add, and an existing entry is not refreshed from the cell.
                    For Each data In mKekkaList
                        If data.HanteiType = mKentouCheckList(ii, mainbookindex).HanteiType Then

                            addsststus = True
                            Exit For
                        End If
                    Next data
                    If addsststus = False Then
                        ' MainBookType 1 marks an entry built from the main book; its BookTypeList
                        ' holds only mainbookindex.
                        data = New CDataKekkaItem

                        data.MainBookType = 1

                        data.BookTypeList.Add(mainbookindex)

                        data.BookType = mainbookindex
                        data.HanteiType = mKentouCheckList(ii, mainbookindex).HanteiType
                        data.Jyouken = mKentouCheckList(ii, mainbookindex).Jyouken
                        data.KekkaKoubai = mKentouCheckList(ii, mainbookindex).KekkaKoubai
                        data.minKoubai = mKentouCheckList(ii, mainbookindex).minKoubai
                        mKekkaList.Add(data)
                    End If
                End If
            End If
        Next ii

        If m_IsSubBook = False Then

        Else
            ' Two slots, filled in ascending order with the books 1 to BOOK_COUNT other than
            ' mainbookindex; exactly two such books must exist or the loop writes past slot 1.
            ' Example: with books 1 to 3 and main book 2, the slots hold 1 and 3.
            Dim mainbookarray(1) As Integer
            'サブ項目がある場合は
            'メイン項目と組の項目を検索する
            subbookindex = 0
            For ii = 1 To BOOK_COUNT
                If mainbookindex <> ii Then
                    mainbookarray(subbookindex) = ii
                    subbookindex = subbookindex + 1
                End If
            Next ii
            ' subbookindex, which counted the filled slots above, is reused here to hold the book
            ' that feeds the combined entry for each HanteiType row.
            For ii = 1 To HanteiTypeTBLCount
                addsststus = False
                '対象となる組の制約条件にチェックがある場合
                If mKentouCheckList(ii, mainbookarray(0)).Checked = True Or mKentouCheckList(ii, mainbookarray(1)).Checked = True Then

                    '制約チェックがある組の小さい方の判定を行う
                    If mKentouCheckList(ii, mainbookarray(0)).Checked = True Then
                        ' Example: with slots 1 and 3 and only book 3 checked for this row, the
                        ' Else branch runs, type and subbookindex come from book 3, and
                        ' BookTypeList becomes {3}; with both checked, values come from book 1 and
                        ' the list is {1, 3}.
                        type = mKentouCheckList(ii, mainbookarray(0)).HanteiType
                        subbookindex = mainbookarray(0)
                    Else
                        type = mKentouCheckList(ii, mainbookarray(1)).HanteiType
                        subbookindex = mainbookarray(1)
                    End If

                    ' Only a MainBookType 2 entry with the same HanteiType is refreshed: its book
                    ' list is rebuilt from the books checked now and its condition and slope
                    ' values are reloaded, but its BookType keeps the book it was created with.
                    For Each data In mKekkaList
                        If data.MainBookType = 2 And type = data.HanteiType Then

                            addsststus = True
                            data.BookTypeList.Clear()
                            If mKentouCheckList(ii, mainbookarray(0)).Checked = True Then
                                data.BookTypeList.Add(mainbookarray(0))
                            End If
                            If mKentouCheckList(ii, mainbookarray(1)).Checked = True Then
                                data.BookTypeList.Add(mainbookarray(1))
                            End If
                            data.Jyouken = mKentouCheckList(ii, subbookindex).Jyouken
                            data.KekkaKoubai = mKentouCheckList(ii, subbookindex).KekkaKoubai
                            data.minKoubai = mKentouCheckList(ii, subbookindex).minKoubai
                            Exit For
                        End If
                    Next data
                    If addsststus = False Then
                        ' Unlike the main-book pass, no positive-HanteiType test is made, so the
                        ' chosen cell's HanteiType is used as it is.
                        data = New CDataKekkaItem()

                        data.MainBookType = 2
                        If mKentouCheckList(ii, mainbookarray(0)).Checked = True Then data.BookTypeList.Add(mainbookarray(0))
                        If mKentouCheckList(ii, mainbookarray(1)).Checked = True Then data.BookTypeList.Add(mainbookarray(1))
                        data.BookType = subbookindex
                        data.HanteiType = mKentouCheckList(ii, subbookindex).HanteiType
                        data.Jyouken = mKentouCheckList(ii, subbookindex).Jyouken
                        data.KekkaKoubai = mKentouCheckList(ii, subbookindex).KekkaKoubai
                        data.minKoubai = mKentouCheckList(ii, subbookindex).minKoubai
                        mKekkaList.Add(data)
                    End If

                End If
            Next ii

        End If


    End Sub

    ''' <summary>
    ''' Exchanges the entries at positions data1 and data2: each Insert puts the other entry in
    ''' front of the slot and RemoveAt drops the one pushed right, so each pair replaces one slot in
    ''' place. Example: [A, B, C] with 0 and 2 becomes [C, A, B, C], [C, B, C], [C, B, A, C], then
    ''' [C, B, A]; equal positions change nothing, and an out-of-range position throws at the reads
    ''' before anything moves.
    ''' </summary>
    Public Sub SwapKekkaItems(ByVal data1 As Integer, ByVal data2 As Integer)
        Dim data As CDataKekkaItem
        Dim data12 As CDataKekkaItem
        data = mKekkaList(data1)
        data12 = mKekkaList(data2)
        mKekkaList.Insert(data1, data12)
        mKekkaList.RemoveAt(data1 + 1)

        mKekkaList.Insert(data2, data)
        mKekkaList.RemoveAt(data2 + 1)

    End Sub

End Class
