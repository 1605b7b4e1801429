''' <summary>
''' Builds the report for the selected book as a sequence of .doc templates from the application's
''' templete folder. Each template is opened with FormName, its placeholders are filled through
''' SearchReplace, SetFieldImage, MakeTable or MakeTableOp1, and it is then passed to FormDock
''' before the next one is opened. WordPrintOut drives the run: an optional cover, an optional
''' summary, then one section per KekkaList entry, chosen by selectWordReport from that entry's
''' HanteiType. It finishes with page numbering, page setup and DeleteMetafile. The section
''' functions return 0 on success and -1 after closing the current template unsaved on an error or a
''' cancellation, and any -1 stops WordPrintOut at once. A running page counter is passed to the
''' BackgroundWorker's ReportProgress before each part.
''' </summary>
Module basReportOut
    Public Sub WordPrintOut(ByRef back As System.ComponentModel.BackgroundWorker, ByVal theDataMain As CDataMain)
        ' A runtime error anywhere in this Sub jumps to L1, which just ends it. Page numbering,
        ' PageSet and DeleteMetafile are then skipped, and the caller is not told that anything
        ' failed.
        On Error GoTo L1
        Dim PrintPageCount As Integer
        Dim PrintPage As Integer
        Dim BookItem As CDataCommonBookItem

        ' PrintPage is the page on which the next part starts, and it is the value ReportProgress
        ' receives. Example: with the cover and summary both on, and results of type Jyouken01
        ' then Jyouken08, the values reported are 1, 2, 3 and 5. The counter ends at 8 because
        ' those two types add 2 and 3 pages.
        PrintPage = 1
        ' All sections read from this one book item. SelectBookIndex is passed on as well, because
        ' the summary and standard-0 sections look book names up by it.
        BookItem = theDataMain.BookInfo.Item(theDataMain.SelectBookIndex)
        '標紙印刷
        If BookItem.PrintOption.IsHyoushi = True Then
            back.ReportProgress(PrintPage)
            ' A negative result means the cover template hit an error or a cancellation and was
            ' closed unsaved, so the run stops with nothing more added.
            If WordReportTitle(back, theDataMain.Gyoumumei, theDataMain.Bikou) < 0 Then
                Exit Sub
            End If
            PrintPage = PrintPage + 1
            ' The break after the cover is inserted only when result sections exist. It is
            ' NewPageSection, whereas every later break in this Sub uses NewPage.
            If BookItem.KekkaList.Count > 0 Then
                NewPageSection()
            End If
        End If

        '総括表印刷
        If BookItem.PrintOption.IsSoukatuReport = True Then
            back.ReportProgress(PrintPage)
            ' The summary gets the book index separately from the book item because it writes the
            ' selected book's name into the text.
            If WordReportTop(back, BookItem, theDataMain.SelectBookIndex) < 0 Then
                Exit Sub
            End If
            PrintPage = PrintPage + 1
            If BookItem.KekkaList.Count > 0 Then
                NewPage()
            End If
        End If

        '検討結果印刷
        For i As Integer = 0 To BookItem.KekkaList.Count - 1
            ' PrintPageCount is reset for each entry and then filled through the ByRef pageCount
            ' parameter of selectWordReport. Without the reset, a type that sets no count would
            ' repeat the previous entry's count.
            PrintPageCount = 0
            back.ReportProgress(PrintPage)
            ' The entry's HanteiType picks the section, and i is passed on as the KekkaList index
            ' the section uses to read its own book list.
            If selectWordReport(BookItem.KekkaList(i).HanteiType, i, back, theDataMain, PrintPageCount) < 0 Then
                Exit Sub
            End If
            PrintPage = PrintPage + PrintPageCount
            ' A page break separates consecutive results, but none is added after the last entry.
            If BookItem.KekkaList.Count - 1 <> i Then
                NewPage()
            End If
        Next

        ' A cancellation noticed here, after all sections have returned 0, skips numbering, page
        ' setup and cleanup.
        If back.CancellationPending = True Then Exit Sub
        'ページ番号の設定
        If BookItem.PrintOption.IsPage = True Then
            ' pagePosition 0 to 5 maps onto the two leading SetPageNo arguments. The first
            ' argument runs 2, 1, 0 within each group of three, and the second is 0 for positions
            ' 0–2 and 1 for positions 3–5. For example, position 4 gives SetPageNo(1, 1,
            ' startpageNo). Any other value leaves the pages unnumbered.
            Select Case BookItem.PrintOption.pagePosition
                Case 0
                    SetPageNo(2, 0, BookItem.PrintOption.startpageNo)
                Case 1
                    SetPageNo(1, 0, BookItem.PrintOption.startpageNo)
                Case 2
                    SetPageNo(0, 0, BookItem.PrintOption.startpageNo)
                Case 3
                    SetPageNo(2, 1, BookItem.PrintOption.startpageNo)
                Case 4
                    SetPageNo(1, 1, BookItem.PrintOption.startpageNo)
                Case 5
                    SetPageNo(0, 1, BookItem.PrintOption.startpageNo)
            End Select
        End If

        ' Page setup runs once for the whole output, after all content and numbering, with fixed
        ' margin and size values.
        PageSet(20, 20, 20, 20, 5, 5, 210, 297)
        ' DeleteMetafile runs only after every section has finished, so the DrawMetaFile_ files
        ' have already been placed with SetFieldImage by then.
        DeleteMetafile()
        If back.CancellationPending = True Then Exit Sub
        Exit Sub
L1:
    End Sub
    '-----------------------------------------------------------------------
    '印刷対象の判定種類から印刷処理の選択
    '-----------------------------------------------------------------------
    'To　select Print Corresponding Target\ Hantei Syurui
    '-----------------------------------------------------------------------
    Private Function selectWordReport(ByVal HanteiType As Integer, ByVal Index As Integer, ByRef back As System.ComponentModel.BackgroundWorker, ByVal theDataMain As CDataMain, ByRef pageCount As Integer) As Integer
        Dim BookItem As CDataCommonBookItem
        Dim ret As Integer

        ' pageCount starts at 0 here, so a type that matches no Case adds no pages. So does a
        ' standard-0 book index that WordReport00 does not handle.
        pageCount = 0

        ' ret defaults to -1, so a HanteiType that falls into Case Else counts as a failure and
        ' WordPrintOut stops at that entry.
        ret = -1
        BookItem = theDataMain.BookInfo.Item(theDataMain.SelectBookIndex)
        Select Case HanteiType
            Case CConst.HanteiType.hanteiJyouken0
                ' Standard 0 is the only case whose page count comes from the report function
                ' itself, because its length depends on the book index. It also receives that book
                ' index, not the KekkaList index.
                ret = WordReport00(back, BookItem, theDataMain.SelectBookIndex, pageCount)
            Case CConst.HanteiType.Jyouken01 '切土のり面勾配の決定
                ret = WordReport01(back, BookItem, Index)
                ' The other types use fixed counts: 3 for Jyouken08, 1 for Jyouken11 and 2 for the
                ' rest. These numbers feed only the progress counter in WordPrintOut, so changing
                ' a template's length means changing the count here.
                pageCount = 2
            Case CConst.HanteiType.Jyouken02 '砂層
                ret = WordReport02(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken03 '全風化火山灰層
                ret = WordReport03(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken04 '軟岩
                ret = WordReport04(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken05 '風化土層
                ret = WordReport05(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken06 '黒ボク土
                ret = WordReport06(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken07 '岩片
                ret = WordReport07(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken08 '礫、転石、巨礫
                ret = WordReport08(back, BookItem, Index)
                pageCount = 3
            Case CConst.HanteiType.Jyouken09 '砂層とデ土層（泥岩層）の互層
                ret = WordReport09(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken10 '風化の著しい岩、亀裂の発達した岩
                ret = WordReport10(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken11 '土砂の分離勾配
                ' Jyouken11 is called without the KekkaList index because its section fills in no
                ' book names.
                ret = WordReport11(back, BookItem)
                pageCount = 1
            Case CConst.HanteiType.Jyouken12 '基岩線を境として上層岩盤、下層岩盤に区分されるもの
                ret = WordReport12(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken13
                ret = WordReport13(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken14
                ret = WordReport14(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken15
                ret = WordReport15(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken16
                ret = WordReport16(back, BookItem, Index)
                pageCount = 2
            Case CConst.HanteiType.Jyouken17
                ret = WordReport17(back, BookItem, Index)
                pageCount = 2
            Case Else
        End Select
        Return ret
    End Function
    '-----------------------------------------------------------------------
    '標紙の印刷
    '-----------------------------------------------------------------------
    'Print of bypaper
    '-----------------------------------------------------------------------
    Private Function WordReportTitle(ByRef back As System.ComponentModel.BackgroundWorker, ByVal gyoumumei As String, ByVal bikou As String) As Integer
        ' Errors and a cancellation both end at L0, which closes the template without saving and
        ' returns -1.
        On Error GoTo L0
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim result As Integer

        result = 0

        ' FormName is given the full template path under GetAppPath and returns the Document whose
        ' Application is used for all replacements. Every template path in this module uses the
        ' folder name templete.
        WordFormName = FormName(GetAppPath() & "\templete\ReportTitle.doc")
        ' If a cancellation is already pending, the empty Then branch falls through to L0, so the
        ' cover is discarded and -1 is returned.
        If back.CancellationPending = True Then
        Else
            ' The job name and the remarks replace the gyoumumei and bikou placeholders. Every
            ' SearchReplace call in this module passes False as its last argument.
            SearchReplace(WordFormName.Application, "gyoumumei", gyoumumei, False)
            SearchReplace(WordFormName.Application, "bikou", bikou, False)

            FormDock(WordFormName)
            Return result
        End If
L0:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '総括表の印刷
    '-----------------------------------------------------------------------
    'To　Print Summary
    '-----------------------------------------------------------------------
    Private Function WordReportTop(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal SelectBookIndex As Integer) As Integer
        ' Cancellation is checked only once, after all five summary templates have been docked. An
        ' error at any point lands at L0 and closes only the template held at that moment.
        On Error GoTo L0
        Dim index As Integer
        Dim Item As Collection
        Dim WordFormName As Microsoft.Office.Interop.Word.Document

        Dim result As Integer
        Dim ItemRow As Integer
        Dim BookTable As Collection

        result = 0

        ' The summary is assembled from ReportTop1, ReportTop_Table1, ReportTop2, ReportTop_Table2
        ' and ReportTop3, in that order, each docked before the next is opened.
        WordFormName = FormName(GetAppPath() & "\templete\ReportTop1.doc")
        SearchReplace(WordFormName.Application, "book", GetBookName(SelectBookIndex), False)
        ' The subbook placeholder becomes a fixed sentence when the book has IsSubBook set.
        ' Otherwise it is replaced with an empty string, which removes it.
        SearchReplace(WordFormName.Application, "subbook", IIf(BookItem.IsSubBook = True, "また、今回は、他の基準に記載されている評価も行い、切土のり面勾配を決定する。", ""), False)

        FormDock(WordFormName)

        WordFormName = FormName(GetAppPath() & "\templete\ReportTop_Table1.doc")
        ' BookTable holds one Collection per table row, whose items are the cells. It is cleared
        ' and reused for the second table.
        BookTable = New Collection
        For ItemRow = 0 To BookItem.KekkaList.Count - 1
            Item = New Collection
            ' The first cell of each row is the judgment's display name, looked up in
            ' HanteiTypeTBL by HanteiType.
            Item.Add(HanteiTypeTBL(BookItem.KekkaList(ItemRow).HanteiType).HanteiMeisyou)
            ' A standard-0 entry lists only the selected book. Every other entry lists each book
            ' in its own BookTypeList.
            If BookItem.KekkaList(ItemRow).HanteiType = 0 Then
                index = SelectBookIndex
                Item.Add(GetBookName(index) & " " & GetKyoukaiName(index))
                BookTable.Add(Item)
            Else
                ' One row is added per listed book. The first row keeps the judgment name, and
                ' later rows get an empty first cell so the name appears once. Example: three
                ' books give (name, book1), ("", book2), ("", book3).
                For i As Integer = 1 To BookItem.KekkaList(ItemRow).BookTypeList.Count
                    If i > 1 Then
                        Item = New Collection
                        Item.Add("")
                    End If
                    ' The second cell joins GetBookName and GetKyoukaiName for the same book with
                    ' a single space.
                    Item.Add(GetBookName(BookItem.KekkaList(ItemRow).BookTypeList.Item(i)) & " " & GetKyoukaiName(BookItem.KekkaList(ItemRow).BookTypeList.Item(i)))
                    BookTable.Add(Item)
                Next
            End If
            Item = Nothing
        Next
        ' The row count passed is BookTable.Count, not KekkaList.Count, because one entry can
        ' yield several rows. This table uses MakeTableOp1 rather than MakeTable.
        MakeTableOp1(WordFormName.Application, BookTable, 2, BookTable.Count, 2, 2)

        FormDock(WordFormName)

        WordFormName = FormName(GetAppPath() & "\templete\ReportTop2.doc")
        FormDock(WordFormName)
        WordFormName = FormName(GetAppPath() & "\templete\ReportTop_Table2.doc")
        BookTable.Clear()
        ' The second table has exactly one row per KekkaList entry, with three cells: the judgment
        ' name, the condition text and the resulting gradient.
        For ItemRow = 0 To BookItem.KekkaList.Count - 1
            Item = New Collection
            Item.Add(HanteiTypeTBL(BookItem.KekkaList(ItemRow).HanteiType).HanteiMeisyou)
            If BookItem.KekkaList(ItemRow).HanteiType = 0 Then
                ' For standard 0, the condition comes from the BaseNorikoubaiReportTBL row at
                ' NoriTableIndex, or is empty when that index is -1. Its gradient comes from
                ' NoriiTableKoubai.
                Item.Add(If(BookItem.NoriTableIndex <> -1, BaseNorikoubaiReportTBL(BookItem.NoriTableIndex).DoshituString, ""))
                Item.Add(BookItem.NoriiTableKoubai)
            Else
                Item.Add(BookItem.KekkaList(ItemRow).Jyouken)
                Item.Add(BookItem.KekkaList(ItemRow).KekkaKoubai)
            End If
            BookTable.Add(Item)
            Item = Nothing
        Next
        ' Here every entry yields exactly one row, so KekkaList.Count is the correct row count for
        ' the 3-column table.
        MakeTable(WordFormName.Application, BookTable, 3, BookItem.KekkaList.Count, 2, 2)
        FormDock(WordFormName)
        WordFormName = FormName(GetAppPath() & "\templete\ReportTop3.doc")
        ' DBLNULL marks a gradient that has not been determined. It is written as an empty string
        ' instead of being formatted with PFormat.Koubai.
        If BookItem.KetteiKoubai <> DBLNULL Then
            SearchReplace(WordFormName.Application, "koubai", Format(BookItem.KetteiKoubai, PFormat.Koubai), False)
        Else
            SearchReplace(WordFormName.Application, "koubai", "", False)
        End If
        FormDock(WordFormName)

        If back.CancellationPending = True Then
        Else
            WordFormName = Nothing
            Return result
        End If
L0:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '基準0
    '-----------------------------------------------------------------------
    'Standard 0
    '-----------------------------------------------------------------------
    Private Function WordReport00(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal SelectBookIndex As Integer, ByRef pageCount As Integer) As Integer
        ' This section's length depends on SelectBookIndex. The chosen page count is written to
        ' the ByRef pageCount parameter, and selectWordReport passes it on to WordPrintOut.
        On Error GoTo L0
        Dim result As Integer
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim index As Integer

        result = 0

        ' The first template names the selected book. The middle template is then chosen by book
        ' index.
        WordFormName = FormName(GetAppPath() & "\templete\Report00_1.doc")
        SearchReplace(WordFormName.Application, "book", GetBookName(SelectBookIndex), False)
        FormDock(WordFormName)

        ' Book index 1 uses Report00_2 and counts 2 pages. Indexes 2 and 3 use Report00_3 and
        ' Report00_4 and count 1 page each.
        Select Case SelectBookIndex
            Case 1
                WordFormName = FormName(GetAppPath() & "\templete\Report00_2.doc")
                pageCount = 2
            Case 2
                WordFormName = FormName(GetAppPath() & "\templete\Report00_3.doc")
                pageCount = 1
            Case 3
                WordFormName = FormName(GetAppPath() & "\templete\Report00_4.doc")
                pageCount = 1
        End Select
        FormDock(WordFormName)

        WordFormName = FormName(GetAppPath() & "\templete\Report00_5.doc")
        SearchReplace(WordFormName.Application, "book", GetBookName(SelectBookIndex), False)
        ' The fourteen placeholders Koubai1 to Koubai14 are filled from BaseNorikoubaiReportTBL
        ' rows 0 to 13, so each placeholder number is the row index plus one. Row 5, for example,
        ' fills Koubai6. A table with fewer than 14 rows raises an error and returns -1 through
        ' L0.
        For index = 0 To 13
            SearchReplace(WordFormName.Application, "Koubai" & CStr(index + 1), BaseNorikoubaiReportTBL(index).KoubaiString, False)
        Next
        FormDock(WordFormName)

        ' Only book index 1 gets a page break before the final template of this section.
        If SelectBookIndex = 1 Then
            NewPage()
        End If

        WordFormName = FormName(GetAppPath() & "\templete\Report00_6.doc")
        ' IsSyousaiKentou chooses which of two fixed sentences replaces syousai.
        If BookItem.IsSyousaiKentou = True Then
            SearchReplace(WordFormName.Application, "syousai", "特別な条件下に該当するが参考として、", False)
        Else
            SearchReplace(WordFormName.Application, "syousai", "特別な条件下にはないと判断できるため、", False)
        End If
        ' A NoriTableIndex of -1 means no base table row applies, and both the jyouken and koubai
        ' placeholders are then blanked.
        If BookItem.NoriTableIndex <> -1 Then
            SearchReplace(WordFormName.Application, "jyouken", BaseNorikoubaiReportTBL(BookItem.NoriTableIndex).DoshituString, False)
            SearchReplace(WordFormName.Application, "koubai", BaseNorikoubaiReportTBL(BookItem.NoriTableIndex).KoubaiString, False)
        Else
            SearchReplace(WordFormName.Application, "jyouken", "", False)
            SearchReplace(WordFormName.Application, "koubai", "", False)
        End If
        FormDock(WordFormName)
        ' LastDelete follows the final dock of this section. No other section in this module calls
        ' it.
        LastDelete()
        If back.CancellationPending = True Then
        Else
            WordFormName = Nothing
            Return result
        End If
L0:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定種類：１の印刷
    '-----------------------------------------------------------------------
    'To　produce of Judgement syurui:1
    '-----------------------------------------------------------------------
    Private Function WordReport01(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal Index As Integer) As Integer
        On Error GoTo L0
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim result As Integer
        Dim File As String
        Dim Item As Collection
        Dim RangeFrom As Collection
        Dim RangeTo As Collection
        Dim RangeString As Collection
        Dim Item2 As Collection

        result = 0

        ' The book list placeholder is filled by GetBookNamesString for this KekkaList entry, as
        ' in most sections.
        WordFormName = FormName(GetAppPath() & "\templete\Report01_1.doc")
        SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)
        SearchReplace(WordFormName.Application, "kubun", BookItem.Jyouken01.KubunString, False)
        ' Two drawings are generated and placed in the Zu and Zu2 fields at size 60. The first
        ' depends on KubunIndex and GetKiridoIndex(); the second depends on KubunIndex alone.
        File = DrawMetaFile_01(1.0F, BookItem.Jyouken01.KubunIndex, BookItem.Jyouken01.GetKiridoIndex())
        SetFieldImage(WordFormName.Application, "Zu", File, 60)
        File = DrawMetaFile_01Kubun(1.0F, BookItem.Jyouken01.KubunIndex)
        SetFieldImage(WordFormName.Application, "Zu2", File, 60)
        FormDock(WordFormName)
        WordFormName = FormName(GetAppPath() & "\templete\ReportKoubaiTable.doc")
        RangeFrom = New Collection
        RangeTo = New Collection
        RangeString = New Collection
        ' RangeKubun fills three parallel collections with one item per table row: the lower
        ' bound, the upper bound and the row's text. Each is created empty just before the call.
        Call BookItem.Jyouken01.RangeKubun(RangeFrom, RangeTo, RangeString)
        SearchReplace(WordFormName.Application, "Title", "切土高とのり面勾配", False)
        SearchReplace(WordFormName.Application, "Kubun", "地山区分" & BookItem.Jyouken01.KubunString, False)
        SearchReplace(WordFormName.Application, "koumoku", "切土高(m)", False)
        Item2 = New Collection
        ' Each row has four cells, matching the column count of 4 passed to MakeTable: lower
        ' bound, a ～ separator, upper bound and the text. The loop starts at 1 because Collection
        ' indexes are 1-based.
        For i As Integer = 1 To RangeFrom.Count
            Item = New Collection
            Item.Add(Format(RangeFrom(i), PFormat.Koubai))
            Item.Add("～")
            Item.Add(Format(RangeTo(i), PFormat.Koubai))
            Item.Add(RangeString(i))
            Item2.Add(Item)
            Item = Nothing
        Next
        MakeTable(WordFormName.Application, Item2, 4, RangeFrom.Count, 2, 2)
        FormDock(WordFormName)
        WordFormName = FormName(GetAppPath() & "\templete\Report01_2.doc")
        ' The cut height is written as a formatted number and the gradient as the text returned by
        ' GetKoubai.
        SearchReplace(WordFormName.Application, "kiridodaka", Format(BookItem.Jyouken01.Kirido, PFormat.Kiridodaka), False)
        SearchReplace(WordFormName.Application, "norimenkoubai", BookItem.Jyouken01.GetKoubai(), False)
        ' A cancellation here discards Report01_2 before it is docked. The two earlier parts have
        ' already been docked.
        If back.CancellationPending = True Then
        Else

            FormDock(WordFormName)
            WordFormName = Nothing
            Return result
        End If
L0:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件02の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 02
    '-----------------------------------------------------------------------
    Private Function WordReport02(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal Index As Integer) As Integer
        ' The layout is Report02_1, then the Report02_sirasu template shared with types 03 to 05,
        ' then a page break, then Report02_2.
        On Error GoTo L1
        Dim result As Integer
        Dim WordFormName As Microsoft.Office.Interop.Word.Document

        result = 0

        WordFormName = FormName(GetAppPath() & "\templete\Report02_1.doc")

        ' A cancellation pending on entry skips everything and falls through to L1, which closes
        ' Report02_1 and returns -1.
        If back.CancellationPending = True Then
        Else
            ' GetBookNamesString is called again for each template rather than stored, so all
            ' three templates receive the same book list.
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)

            FormDock(WordFormName)
            WordFormName = FormName(GetAppPath() & "\templete\Report02_sirasu.doc")
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)
            FormDock(WordFormName)
            NewPage()
            WordFormName = FormName(GetAppPath() & "\templete\Report02_2.doc")
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)
            ' text01 to text03 take three evaluation strings from Jyouken02, in that order.
            SearchReplace(WordFormName.Application, "text01", BookItem.Jyouken02.ShihyoukoudoString, False)
            SearchReplace(WordFormName.Application, "text02", BookItem.Jyouken02.DoshituString, False)
            SearchReplace(WordFormName.Application, "text03", BookItem.Jyouken02.WakimizuString, False)
            ' text04 wraps the gradient from GetKoubai in a fixed sentence.
            SearchReplace(WordFormName.Application, "text04", "切土勾配は、" & BookItem.Jyouken02.GetKoubai & "と評価できる。", False)
            ' This second check, just before the final dock, lets a cancellation requested during
            ' the section drop Report02_2 and return -1.
            If back.CancellationPending = True Then
                GoTo L1
            End If
            FormDock(WordFormName)
            WordFormName = Nothing
            Return result
        End If
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件03の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 03
    '-----------------------------------------------------------------------
    Private Function WordReport03(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal Index As Integer) As Integer
        On Error GoTo L1
        Dim result As Integer
        Dim WordFormName As Microsoft.Office.Interop.Word.Document

        result = 0


        WordFormName = FormName(GetAppPath() & "\templete\Report03_1.doc")

        ' As in type 02, a cancellation pending on entry closes Report03_1 at L1 and returns -1.
        If back.CancellationPending = True Then
        Else

            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)

            FormDock(WordFormName)
            WordFormName = FormName(GetAppPath() & "\templete\Report02_sirasu.doc")
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)
            FormDock(WordFormName)
            NewPage()
            WordFormName = FormName(GetAppPath() & "\templete\Report03_2.doc")
            ' Only the hyouka evaluation text differs between entries in the second part of this
            ' section.
            SearchReplace(WordFormName.Application, "hyouka", BookItem.Jyouken03.hyoukaString, False)
            If back.CancellationPending = True Then
                GoTo L1
            End If
            FormDock(WordFormName)
            WordFormName = Nothing
            Return result
        End If
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件04の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 04
    '-----------------------------------------------------------------------
    Private Function WordReport04(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal Index As Integer) As Integer
        On Error GoTo L1
        Dim result As Integer
        Dim WordFormName As Microsoft.Office.Interop.Word.Document

        result = 0


        WordFormName = FormName(GetAppPath() & "\templete\Report04_1.doc")

        ' A cancellation on entry closes Report04_1 at L1 and returns -1.
        If back.CancellationPending = True Then
        Else

            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)

            FormDock(WordFormName)
            WordFormName = FormName(GetAppPath() & "\templete\Report02_sirasu.doc")
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)
            FormDock(WordFormName)
            NewPage()
            ' Report04_2 receives no replacements. It is opened only so it can be docked after the
            ' page break.
            WordFormName = FormName(GetAppPath() & "\templete\Report04_2.doc")
            If back.CancellationPending = True Then
                GoTo L1
            End If
            FormDock(WordFormName)
            WordFormName = Nothing
            Return result
        End If
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件05の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 05
    '-----------------------------------------------------------------------
    Private Function WordReport05(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal Index As Integer) As Integer
        On Error GoTo L1
        Dim result As Integer
        Dim WordFormName As Microsoft.Office.Interop.Word.Document

        result = 0


        WordFormName = FormName(GetAppPath() & "\templete\Report05_1.doc")

        ' A cancellation on entry closes Report05_1 at L1 and returns -1.
        If back.CancellationPending = True Then
        Else

            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)

            FormDock(WordFormName)
            WordFormName = FormName(GetAppPath() & "\templete\Report02_sirasu.doc")
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)
            FormDock(WordFormName)
            NewPage()
            ' As in type 04, the closing template Report05_2 is docked without any replacements.
            WordFormName = FormName(GetAppPath() & "\templete\Report05_2.doc")
            If back.CancellationPending = True Then
                GoTo L1
            End If
            FormDock(WordFormName)
            WordFormName = Nothing
            Return result
        End If
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件06の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 06
    '-----------------------------------------------------------------------
    Private Function WordReport06(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal Index As Integer) As Integer
        On Error GoTo L1
        Dim result As Integer
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim RangeFrom As Collection
        Dim RangeTo As Collection
        Dim RangeString As Collection
        Dim TableItem As Collection
        Dim item1 As Collection

        result = 0

        WordFormName = FormName(GetAppPath() & "\templete\Report06_1.doc")

        If back.CancellationPending = True Then
        Else
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, Index), False)
            ' Four strings from Jyouken06 fill the first template: fuuka, boringcore,
            ' danseihasokudo and Kubun.
            SearchReplace(WordFormName.Application, "fuuka", BookItem.Jyouken06.FuukaString, False)
            SearchReplace(WordFormName.Application, "boringcore", BookItem.Jyouken06.BoringcoreString, False)
            SearchReplace(WordFormName.Application, "danseihasokudo", BookItem.Jyouken06.DanseihasokudoString, False)
            SearchReplace(WordFormName.Application, "Kubun", BookItem.Jyouken06.KubunString, False)
            FormDock(WordFormName)
            RangeFrom = New Collection
            RangeTo = New Collection
            RangeString = New Collection

            WordFormName = FormName(GetAppPath() & "\templete\ReportKoubaiTable.doc")

            ' RangeKubun supplies the bounds and texts for the gradient table, one item per row.
            Call BookItem.Jyouken06.RangeKubun(RangeFrom, RangeTo, RangeString)
            SearchReplace(WordFormName.Application, "Title", "切土高とのり面勾配", False)
            SearchReplace(WordFormName.Application, "Kubun", BookItem.Jyouken06.KubunString, False)
            SearchReplace(WordFormName.Application, "koumoku", "切土高(m)", False)
            TableItem = New Collection
            For i As Integer = 1 To RangeFrom.Count
                item1 = New Collection
                ' A bound equal to DBLNULL becomes an empty cell instead of a formatted number.
                item1.Add(IIf(RangeFrom(i) <> DBLNULL, Format(RangeFrom(i), PFormat.Koubai), ""))
                item1.Add("～")
                item1.Add(IIf(RangeTo(i) <> DBLNULL, Format(RangeTo(i), PFormat.Koubai), ""))
                item1.Add(RangeString(i))
                TableItem.Add(item1)
                item1 = Nothing
            Next
            MakeTable(WordFormName.Application, TableItem, 4, RangeFrom.Count, 2, 2)

            FormDock(WordFormName)
            WordFormName = FormName(GetAppPath() & "\templete\Report06_2.doc")

            ' KiridoIndex is zero-based while Collection indexes start at 1, hence the +1, so
            ' KiridoIndex 0 picks the first row. kiridodaka joins that row's first three cells
            ' (lower bound, ～, upper bound), so an empty lower bound leaves only ～ and the upper
            ' bound.
            item1 = TableItem(BookItem.Jyouken06.KiridoIndex + 1)
            SearchReplace(WordFormName.Application, "kiridodaka", item1(1) & item1(2) & item1(3), False)
            SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken06.GetKoubai, False)

            FormDock(WordFormName)

            ' A cancellation noticed after the final dock still returns -1, so WordPrintOut stops
            ' even though this section's output is complete.
            If back.CancellationPending = True Then GoTo L1
            WordFormName = Nothing
            ' The result is set by assigning to the function name, and Exit Function below returns
            ' it.
            WordReport06 = result
        End If

        Exit Function
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件07の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 07
    '-----------------------------------------------------------------------
    Private Function WordReport07(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        On Error GoTo L1
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim RangeFrom As Collection
        Dim RangeTo As Collection
        Dim RangeString As Collection
        Dim TableItem As Collection
        Dim file As String
        Dim item1 As Collection
        Dim result As Integer

        result = 0

        WordFormName = FormName(GetAppPath() & "\templete\Report07_1.doc")

        If back.CancellationPending = True Then
        Else

            ' The drawing is generated before any text replacement, from KubunIndex and
            ' KiridoIndex, and placed at size 60.
            file = DrawMetaFile_07(1, BookItem.Jyouken07.KubunIndex, BookItem.Jyouken07.KiridoIndex)
            SetFieldImage(WordFormName.Application, "Zu", file, 60)
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
            ' HenriIndex 0 writes the wording for rock whose schistosity is not well developed
            ' (massive). Any other value writes the wording for developed schistosity (schistose).
            ' The same test chooses Report07_2 or Report07_3 below.
            If BookItem.Jyouken07.HenriIndex = 0 Then
                SearchReplace(WordFormName.Application, "jyoukyou", "あまり片理が発達していないもの(塊状)", False)
            Else
                SearchReplace(WordFormName.Application, "jyoukyou", "片理が発達しているもの(片状)", False)
            End If
            FormDock(WordFormName)

            If BookItem.Jyouken07.HenriIndex = 0 Then
                WordFormName = FormName(GetAppPath() & "\templete\Report07_2.doc")
            Else
                WordFormName = FormName(GetAppPath() & "\templete\Report07_3.doc")
            End If
            SearchReplace(WordFormName.Application, "kubun", BookItem.Jyouken07.KubunString, False)
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
            FormDock(WordFormName)
            ' Report07_4 repeats the class text ahead of the gradient table.
            WordFormName = FormName(GetAppPath() & "\templete\Report07_4.doc")
            SearchReplace(WordFormName.Application, "kubun", BookItem.Jyouken07.KubunString, False)
            FormDock(WordFormName)
            RangeFrom = New Collection
            RangeTo = New Collection
            RangeString = New Collection

            WordFormName = FormName(GetAppPath() & "\templete\ReportKoubaiTable.doc")

            Call BookItem.Jyouken07.RangeKubun(RangeFrom, RangeTo, RangeString)
            SearchReplace(WordFormName.Application, "Title", "切土高とのり面勾配", False)
            ' The table header prefixes the class text with 岩質区分, as in types 12, 13 and 15.
            SearchReplace(WordFormName.Application, "Kubun", "岩質区分 " & BookItem.Jyouken07.KubunString, False)
            SearchReplace(WordFormName.Application, "koumoku", "切土高(m)", False)
            TableItem = New Collection
            For i As Integer = 1 To RangeFrom.Count
                item1 = New Collection
                item1.Add(IIf(RangeFrom(i) <> DBLNULL, Format(RangeFrom(i), PFormat.Koubai), ""))
                item1.Add("～")
                item1.Add(IIf(RangeTo(i) <> DBLNULL, Format(RangeTo(i), PFormat.Koubai), ""))
                item1.Add(RangeString(i))
                TableItem.Add(item1)
                item1 = Nothing
            Next
            MakeTable(WordFormName.Application, TableItem, 4, RangeFrom.Count, 2, 2)
            FormDock(WordFormName)
            WordFormName = FormName(GetAppPath() & "\templete\Report07_5.doc")
            ' The cut-height text is taken from the table row at KiridoIndex + 1, the same way as
            ' in type 06.
            item1 = TableItem(BookItem.Jyouken07.KiridoIndex + 1)
            SearchReplace(WordFormName.Application, "kiridodaka", item1(1) & item1(2) & item1(3), False)
            SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken07.GetKoubai, False)
            FormDock(WordFormName)
            If back.CancellationPending = True Then GoTo L1
            WordFormName = Nothing
            WordReport07 = result
        End If

        Exit Function
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1
    End Function
    '-----------------------------------------------------------------------
    '判定条件08の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 08
    '-----------------------------------------------------------------------
    Private Function WordReport08(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        On Error GoTo L1
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim RangeFrom As Collection
        Dim RangeTo As Collection
        Dim RangeString As Collection
        Dim TableItem As Collection
        Dim file As String
        Dim item1 As Collection
        Dim result As Integer

        result = 0

        ' Of all sections, this one alone is counted as 3 pages in selectWordReport.
        WordFormName = FormName(GetAppPath() & "\templete\Report08_1.doc")


        If back.CancellationPending = True Then
        Else
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
            SearchReplace(WordFormName.Application, "kubun1", BookItem.Jyouken08.Kubun1String, False)

            ' DrawMetaFile_08 takes both class indexes and the cut-height index, and the image is
            ' inserted at 70 rather than 60.
            file = DrawMetaFile_08(1, BookItem.Jyouken08.Kubun1Index, BookItem.Jyouken08.Kubun2Index, BookItem.Jyouken08.KiridoIndex)
            SetFieldImage(WordFormName.Application, "Zu", file, 70)

            FormDock(WordFormName)

            ' A Kubun1Index of 2 selects Report08_3, which receives no kubun2 text. Any other
            ' value selects Report08_2 and fills kubun2. kubun3 is replaced in whichever template
            ' was opened.
            If BookItem.Jyouken08.Kubun1Index <> 2 Then
                WordFormName = FormName(GetAppPath() & "\templete\Report08_2.doc")
                SearchReplace(WordFormName.Application, "kubun2", BookItem.Jyouken08.Kubun2String, False)
            Else
                WordFormName = FormName(GetAppPath() & "\templete\Report08_3.doc")
            End If
            SearchReplace(WordFormName.Application, "kubun3", BookItem.Jyouken08.Kubun3String, False)
            FormDock(WordFormName)
            RangeFrom = New Collection
            RangeTo = New Collection
            RangeString = New Collection

            WordFormName = FormName(GetAppPath() & "\templete\ReportKoubaiTable.doc")

            Call BookItem.Jyouken08.RangeKubun(RangeFrom, RangeTo, RangeString)
            SearchReplace(WordFormName.Application, "Title", "切土高とのり面勾配", False)
            ' The table header uses Kubun3String without the 岩質区分 prefix used by several other
            ' types.
            SearchReplace(WordFormName.Application, "Kubun", BookItem.Jyouken08.Kubun3String, False)
            SearchReplace(WordFormName.Application, "koumoku", "切土高(m)", False)
            TableItem = New Collection
            For i As Integer = 1 To RangeFrom.Count
                item1 = New Collection
                item1.Add(IIf(RangeFrom(i) <> DBLNULL, Format(RangeFrom(i), PFormat.Koubai), ""))
                item1.Add("～")
                item1.Add(IIf(RangeTo(i) <> DBLNULL, Format(RangeTo(i), PFormat.Koubai), ""))
                item1.Add(RangeString(i))
                TableItem.Add(item1)
                item1 = Nothing
            Next
            MakeTable(WordFormName.Application, TableItem, 4, RangeFrom.Count, 2, 2)
            FormDock(WordFormName)
            WordFormName = FormName(GetAppPath() & "\templete\Report08_4.doc")
            ' The selected row follows the zero-based KiridoIndex, shifted by +1 for the 1-based
            ' Collection.
            item1 = TableItem(BookItem.Jyouken08.KiridoIndex + 1)
            SearchReplace(WordFormName.Application, "kiridodaka", item1(1) & item1(2) & item1(3), False)
            SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken08.GetKoubai, False)
            FormDock(WordFormName)

            If back.CancellationPending = True Then GoTo L1
            WordFormName = Nothing
            WordReport08 = result
        End If

        Exit Function
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件09の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 09
    '-----------------------------------------------------------------------
    Private Function WordReport09(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        On Error GoTo L1
        Dim file As String
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim Koubai As Double
        Dim result As Integer

        result = 0

        WordFormName = FormName(GetAppPath() & "\templete\Report09.doc")


        If back.CancellationPending = True Then
        Else
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
            ' The seismic-velocity value is formatted with PFormat.danseihasokudo before it is
            ' written into the text.
            SearchReplace(WordFormName.Application, "danseihasokudo", Format(BookItem.Jyouken09.daseihasokudo, PFormat.danseihasokudo), False)
            ' GetKoubai is used twice. Its return value fills the koubai text, and a second call,
            ' with the first argument omitted and Koubai as the second, supplies the number the
            ' drawing needs.
            SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken09.GetKoubai, False)
            Call BookItem.Jyouken09.GetKoubai(, Koubai)
            file = DrawMetaFile_09(1, Koubai)
            SetFieldImage(WordFormName.Application, "Zu", file, 60)
            FormDock(WordFormName)
            If back.CancellationPending = True Then GoTo L1
            WordFormName = Nothing
            WordReport09 = result
        End If
        Exit Function
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件10の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 10
    '-----------------------------------------------------------------------
    Private Function WordReport10(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        On Error GoTo L1
        Dim file As String
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim Koubai As Double
        Dim result As Integer

        result = 0


        WordFormName = FormName(GetAppPath() & "\templete\Report10.doc")

        If back.CancellationPending = True Then
        Else
            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
            ' The crack coefficient is formatted with PFormat.KiretuKeisuu.
            SearchReplace(WordFormName.Application, "kiretu", Format(BookItem.Jyouken10.KiretuKeisuu, PFormat.KiretuKeisuu), False)
            SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken10.GetKoubai, False)
            ' As in type 09, a second GetKoubai call supplies the numeric gradient for
            ' DrawMetaFile_10.
            Call BookItem.Jyouken10.GetKoubai(, Koubai)
            file = DrawMetaFile_10(1, Koubai)
            SetFieldImage(WordFormName.Application, "Zu", file, 60)

            FormDock(WordFormName)
            If back.CancellationPending = True Then GoTo L1
            WordFormName = Nothing
            WordReport10 = result
        End If
        Exit Function
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件11の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 11
    '-----------------------------------------------------------------------
    Private Function WordReport11(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem) As Integer
        On Error GoTo L1
        Dim result As Integer
        Dim WordFormName As Microsoft.Office.Interop.Word.Document

        result = 0

        WordFormName = FormName(GetAppPath() & "\templete\Report11.doc")


        If back.CancellationPending = True Then
        Else

            ' Only doshitukubun is filled, from Jyouken11's evaluation text. This section has no
            ' book names, drawing or table.
            SearchReplace(WordFormName.Application, "doshitukubun", BookItem.Jyouken11.hyoukaString, False)
            ' The check comes before FormDock, so a cancellation drops Report11 without docking
            ' it.
            If back.CancellationPending = True Then GoTo L1
            FormDock(WordFormName)
            WordFormName = Nothing
            WordReport11 = result
        End If
        Exit Function
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件12の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 12
    '-----------------------------------------------------------------------
    Private Function WordReport12(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        On Error GoTo L1
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim RangeFrom As Collection
        Dim RangeTo As Collection
        Dim RangeString As Collection
        Dim TableItem As Collection
        Dim file As String
        Dim item1 As Collection
        Dim result As Integer

        result = 0

        WordFormName = FormName(GetAppPath() & "\templete\Report12_1.doc")

        If back.CancellationPending = True Then
        Else

            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
            SearchReplace(WordFormName.Application, "kubun", BookItem.Jyouken12.KubunString, False)
            ' The drawing reuses DrawMetaFile_08 with Jyouken12's two class indexes and its
            ' cut-height index, at size 65.
            file = DrawMetaFile_08(1, BookItem.Jyouken12.Kubun1Index, BookItem.Jyouken12.Kubun2Index, BookItem.Jyouken12.KiridoIndex)
            SetFieldImage(WordFormName.Application, "Zu", file, 65)
            FormDock(WordFormName)

            ' WordReportCommentBunken adds one block per listed book before the page break. It
            ' returns no result, so a cancellation inside it is seen only by the check below.
            WordReportCommentBunken(back, BookItem, index)
            NewPage()

            WordFormName = FormName(GetAppPath() & "\templete\Report12_2.doc")

            ' This check comes after Report12_2 is opened, so a cancellation closes that template
            ' at L1 and returns -1.
            If back.CancellationPending = True Then GoTo L1
            SearchReplace(WordFormName.Application, "kubun", BookItem.Jyouken12.KubunString, False)
            FormDock(WordFormName)

            RangeFrom = New Collection
            RangeTo = New Collection
            RangeString = New Collection

            WordFormName = FormName(GetAppPath() & "\templete\ReportKoubaiTable.doc")

            Call BookItem.Jyouken12.RangeKubun(RangeFrom, RangeTo, RangeString)
            SearchReplace(WordFormName.Application, "Title", "切土高とのり面勾配", False)
            SearchReplace(WordFormName.Application, "Kubun", "岩質区分 " & BookItem.Jyouken12.KubunString, False)
            SearchReplace(WordFormName.Application, "koumoku", "切土高(m)", False)
            TableItem = New Collection
            For i As Integer = 1 To RangeFrom.Count
                item1 = New Collection
                item1.Add(IIf(RangeFrom(i) <> DBLNULL, Format(RangeFrom(i), PFormat.Koubai), ""))
                item1.Add("～")
                item1.Add(IIf(RangeTo(i) <> DBLNULL, Format(RangeTo(i), PFormat.Koubai), ""))
                item1.Add(RangeString(i))
                TableItem.Add(item1)
                item1 = Nothing
            Next
            MakeTable(WordFormName.Application, TableItem, 4, RangeFrom.Count, 2, 2)

            FormDock(WordFormName)
            WordFormName = FormName(GetAppPath() & "\templete\Report12_3.doc")
            ' The cut-height text comes from the table row at KiridoIndex + 1, joined from its
            ' first three cells.
            item1 = TableItem(BookItem.Jyouken12.KiridoIndex + 1)
            SearchReplace(WordFormName.Application, "kiridodaka", item1(1) & item1(2) & item1(3), False)
            SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken12.GetKoubai, False)
            FormDock(WordFormName)

            If back.CancellationPending = True Then GoTo L1
            WordFormName = Nothing
            WordReport12 = result
        End If
        Exit Function
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件13の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 13
    '-----------------------------------------------------------------------
    Private Function WordReport13(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        On Error GoTo L1
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim RangeFrom As Collection
        Dim RangeTo As Collection
        Dim RangeString As Collection
        Dim TableItem As Collection
        Dim file As String
        Dim item1 As Collection
        Dim result As Integer

        result = 0

        WordFormName = FormName(GetAppPath() & "\templete\Report13_1.doc")

        If back.CancellationPending = True Then
        Else

            ' The drawing reuses DrawMetaFile_07 with Jyouken13's KubunIndex and KiridoIndex.
            file = DrawMetaFile_07(1, BookItem.Jyouken13.KubunIndex, BookItem.Jyouken13.KiridoIndex)
            SetFieldImage(WordFormName.Application, "Zu", file, 60)

            SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
            SearchReplace(WordFormName.Application, "Kubun", BookItem.Jyouken13.KubunString, False)
            FormDock(WordFormName)

            ' The per-book block is added twice in this section: after Report13_1, followed by a
            ' page break, and after Report13_2, with no break.
            WordReportCommentBunken(back, BookItem, index)
            NewPage()

            WordFormName = FormName(GetAppPath() & "\templete\Report13_2.doc")
            FormDock(WordFormName)

            WordReportCommentBunken(back, BookItem, index)

            WordFormName = FormName(GetAppPath() & "\templete\Report13_3.doc")

            ' A cancellation caught here closes Report13_3 before any replacement is made.
            If back.CancellationPending = True Then GoTo L1
            SearchReplace(WordFormName.Application, "Kubun", BookItem.Jyouken13.KubunString, False)

            FormDock(WordFormName)
            RangeFrom = New Collection
            RangeTo = New Collection
            RangeString = New Collection

            WordFormName = FormName(GetAppPath() & "\templete\ReportKoubaiTable.doc")

            Call BookItem.Jyouken13.RangeKubun(RangeFrom, RangeTo, RangeString)
            SearchReplace(WordFormName.Application, "Title", "切土高とのり面勾配", False)
            SearchReplace(WordFormName.Application, "Kubun", "岩質区分 " & BookItem.Jyouken13.KubunString, False)
            SearchReplace(WordFormName.Application, "koumoku", "切土高(m)", False)
            TableItem = New Collection
            For i As Integer = 1 To RangeFrom.Count
                item1 = New Collection
                item1.Add(IIf(RangeFrom(i) <> DBLNULL, Format(RangeFrom(i), PFormat.Koubai), ""))
                item1.Add("～")
                item1.Add(IIf(RangeTo(i) <> DBLNULL, Format(RangeTo(i), PFormat.Koubai), ""))
                item1.Add(RangeString(i))
                TableItem.Add(item1)
                item1 = Nothing
            Next
            MakeTable(WordFormName.Application, TableItem, 4, RangeFrom.Count, 2, 2)
            FormDock(WordFormName)

            WordFormName = FormName(GetAppPath() & "\templete\Report13_4.doc")
            ' As in the other table-based types, the selected row is KiridoIndex + 1, and its
            ' first three cells form the kiridodaka text.
            item1 = TableItem(BookItem.Jyouken13.KiridoIndex + 1)
            SearchReplace(WordFormName.Application, "kiridodaka", item1(1) & item1(2) & item1(3), False)
            SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken13.GetKoubai, False)
            FormDock(WordFormName)

            If back.CancellationPending = True Then GoTo L1
            WordFormName = Nothing
            WordReport13 = result
        End If
        Exit Function
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件14の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 14
    '-----------------------------------------------------------------------
    Private Function WordReport14(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        ' This section has no cancellation check until all three templates are docked. An error
        ' anywhere lands at L0 and returns -1.
        On Error GoTo L0
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim file As String
        Dim s1 As String
        Dim s2 As String
        Dim Koubai As Collection
        Dim Kirido As Collection
        Dim result As Integer

        result = 0

        WordFormName = FormName(GetAppPath() & "\templete\Report14_1.doc")
        SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
        ' The first drawing comes from KubunIndex and KiridoIndex.
        file = DrawMetaFile_14(1, BookItem.Jyouken14.KubunIndex, BookItem.Jyouken14.KiridoIndex)
        SetFieldImage(WordFormName.Application, "Zu", file, 60)

        FormDock(WordFormName)

        WordReportCommentBunken(back, BookItem, index)
        NewPage()
        WordFormName = FormName(GetAppPath() & "\templete\Report14_2.doc")

        ' The second drawing, DrawMetaFile_14_Hyou, depends on KubunIndex alone.
        file = DrawMetaFile_14_Hyou(1, BookItem.Jyouken14.KubunIndex)
        SetFieldImage(WordFormName.Application, "Zu", file, 60)

        FormDock(WordFormName)

        WordReportCommentBunken(back, BookItem, index)

        WordFormName = FormName(GetAppPath() & "\templete\Report14_3.doc")

        s1 = ""
        s2 = ""
        ' s1 and s2 are cleared and then passed to GetKununString. The values they hold afterwards
        ' fill kubun and soeji.
        BookItem.Jyouken14.GetKununString(s1, s2)
        SearchReplace(WordFormName.Application, "kubun", s1, False)
        SearchReplace(WordFormName.Application, "soeji", s2, False)
        Koubai = New Collection
        Kirido = New Collection
        ' RangeKoubaiKirido fills the Koubai and Kirido collections. Three gradients are read by
        ' position, so fewer than three items raises an error and returns -1. kiridodaka takes the
        ' Kirido item at KiridoIndex + 1, converting the zero-based index to the 1-based
        ' Collection.
        BookItem.Jyouken14.RangeKoubaiKirido(Koubai, Kirido)
        SearchReplace(WordFormName.Application, "koubai1", Koubai.Item(1), False)
        SearchReplace(WordFormName.Application, "koubai2", Koubai.Item(2), False)
        SearchReplace(WordFormName.Application, "koubai3", Koubai.Item(3), False)
        SearchReplace(WordFormName.Application, "kiridodaka", Kirido.Item(BookItem.Jyouken14.KiridoIndex + 1), False)
        SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken14.GetKoubai, False)

        FormDock(WordFormName)

        If back.CancellationPending = True Then
        Else

            WordFormName = Nothing
            Return result
        End If
L0:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件15の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 15
    '-----------------------------------------------------------------------
    Private Function WordReport15(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        On Error GoTo L0
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim RangeFrom As Collection
        Dim RangeTo As Collection
        Dim RangeString As Collection
        Dim TableItem As Collection
        Dim file As String
        Dim item1 As Collection
        Dim result As Integer


        result = 0

        WordFormName = FormName(GetAppPath() & "\templete\Report15_1.doc")

        SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
        ' Like type 01, this section gets the cut-height band from GetKiridoIndex() rather than a
        ' KiridoIndex field.
        file = DrawMetaFile_15(1, BookItem.Jyouken15.KubunIndex, BookItem.Jyouken15.GetKiridoIndex())
        SetFieldImage(WordFormName.Application, "Zu", file, 60)
        FormDock(WordFormName)

        ' The per-book block follows Report15_1 and is followed by a page break. A second block
        ' comes after Report15_2 with no break.
        WordReportCommentBunken(back, BookItem, index)
        NewPage()
        WordFormName = FormName(GetAppPath() & "\templete\Report15_2.doc")

        FormDock(WordFormName)

        WordReportCommentBunken(back, BookItem, index)

        WordFormName = FormName(GetAppPath() & "\templete\Report15_3.doc")
        SearchReplace(WordFormName.Application, "kubun", BookItem.Jyouken15.KubunString, False)
        FormDock(WordFormName)
        RangeFrom = New Collection
        RangeTo = New Collection
        RangeString = New Collection

        WordFormName = FormName(GetAppPath() & "\templete\ReportKoubaiTable.doc")

        Call BookItem.Jyouken15.RangeKubun(RangeFrom, RangeTo, RangeString)
        SearchReplace(WordFormName.Application, "Title", "切土高とのり面勾配", False)
        SearchReplace(WordFormName.Application, "Kubun", "岩質区分 " & BookItem.Jyouken15.KubunString, False)
        SearchReplace(WordFormName.Application, "koumoku", "切土高(m)", False)
        TableItem = New Collection
        For i As Integer = 1 To RangeFrom.Count
            item1 = New Collection
            ' As in types 06 to 13, a DBLNULL bound is written as an empty cell.
            item1.Add(IIf(RangeFrom(i) <> DBLNULL, Format(RangeFrom(i), PFormat.Koubai), ""))
            item1.Add("～")
            item1.Add(IIf(RangeTo(i) <> DBLNULL, Format(RangeTo(i), PFormat.Koubai), ""))
            item1.Add(RangeString(i))
            TableItem.Add(item1)
            item1 = Nothing
        Next
        MakeTable(WordFormName.Application, TableItem, 4, RangeFrom.Count, 2, 2)
        FormDock(WordFormName)

        WordFormName = FormName(GetAppPath() & "\templete\Report15_4.doc")
        ' Unlike types 06, 07, 08, 12 and 13, kiridodaka here is the formatted Kirido value, not
        ' text taken from a table row.
        SearchReplace(WordFormName.Application, "kiridodaka", Format(BookItem.Jyouken15.Kirido, PFormat.Kiridodaka), False)
        SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken15.GetKoubai, False)
        FormDock(WordFormName)
        If back.CancellationPending = True Then
        Else

            WordFormName = Nothing
            Return result
        End If
L0:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件16の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 16
    '-----------------------------------------------------------------------
    Private Function WordReport16(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        On Error GoTo L0
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim file As String
        Dim Koubai As Double
        Dim result As Integer
        result = 0
        WordFormName = FormName(GetAppPath() & "\templete\Report16_1.doc")
        SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
        ' Koubai is fetched before the drawing because DrawMetaFile_16 needs both the gradient and
        ' AlphaDash. The image is placed at size 70.
        Call BookItem.Jyouken16.GetKoubai(, Koubai)
        file = DrawMetaFile_16(1, Koubai, BookItem.Jyouken16.AlphaDash)
        SetFieldImage(WordFormName.Application, "Zu", file, 70)

        FormDock(WordFormName)


        ' The per-book block appears after Report16_1 with a page break, and again after
        ' Report16_2 with none.
        WordReportCommentBunken(back, BookItem, index)
        NewPage()

        WordFormName = FormName(GetAppPath() & "\templete\Report16_2.doc")

        FormDock(WordFormName)

        WordReportCommentBunken(back, BookItem, index)

        WordFormName = FormName(GetAppPath() & "\templete\Report16_3.doc")
        ' AlphaDash is formatted with PFormat.Alpha, and koubai takes the text form of the
        ' gradient.
        SearchReplace(WordFormName.Application, "alphadash", Format(BookItem.Jyouken16.AlphaDash, PFormat.Alpha), False)
        SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken16.GetKoubai, False)
        FormDock(WordFormName)
        If back.CancellationPending = True Then
        Else

            WordFormName = Nothing
            Return result
        End If
L0:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定条件17の報告書印刷
    '-----------------------------------------------------------------------
    'To　Produce of report of Hantei-Jyouken 17
    '-----------------------------------------------------------------------
    Private Function WordReport17(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As Integer
        On Error GoTo L0
        Dim WordFormName As Microsoft.Office.Interop.Word.Document
        Dim file As String
        Dim Koubai As Double
        Dim result As Integer
        result = 0
        WordFormName = FormName(GetAppPath() & "\templete\Report17_1.doc")

        SearchReplace(WordFormName.Application, "book", GetBookNamesString(BookItem, index), False)
        ' The numeric gradient is fetched first so that DrawMetaFile_17 can draw it. The image is
        ' placed at size 65.
        Call BookItem.Jyouken17.GetKoubai(, Koubai)
        file = DrawMetaFile_17(1, Koubai)
        SetFieldImage(WordFormName.Application, "Zu", file, 65)

        FormDock(WordFormName)

        ' Unlike type 16, no page break follows the first per-book block. Both blocks run into the
        ' next template directly.
        WordReportCommentBunken(back, BookItem, index)

        WordFormName = FormName(GetAppPath() & "\templete\Report17_2.doc")

        FormDock(WordFormName)

        WordReportCommentBunken(back, BookItem, index)

        WordFormName = FormName(GetAppPath() & "\templete\Report17_3.doc")
        ' The closing template shows the formatted AlphaDash and the gradient text, the same pair
        ' as type 16.
        SearchReplace(WordFormName.Application, "alphadash", Format(BookItem.Jyouken17.AlphaDash, PFormat.Alpha), False)
        SearchReplace(WordFormName.Application, "koubai", BookItem.Jyouken17.GetKoubai, False)
        FormDock(WordFormName)

        If back.CancellationPending = True Then
        Else

            WordFormName = Nothing
            Return result
        End If
L0:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
        Return -1

    End Function
    '-----------------------------------------------------------------------
    '判定根拠の印刷
    '-----------------------------------------------------------------------
    'To　print of judgement foundation
    '-----------------------------------------------------------------------
    Private Sub WordReportCommentBunken(ByRef back As System.ComponentModel.BackgroundWorker, ByVal BookItem As CDataCommonBookItem, ByVal index As Integer)
        ' Errors and a cancellation both jump to L1, which closes the template currently held
        ' without saving and leaves the Sub. Callers get no result and go on to their own next
        ' step.
        On Error GoTo L1
        Dim i As Integer
        Dim WordFormName As Microsoft.Office.Interop.Word.Document

        ' One ReportCommentBunken template is added per book listed for the KekkaList entry at
        ' index, so an empty list adds nothing. Each BookTypeList item is converted with CInt
        ' before GetBookName.
        For i = 1 To BookItem.KekkaList.Item(index).BookTypeList.Count
            WordFormName = FormName(GetAppPath() & "\templete\ReportCommentBunken.doc")

            ' The check follows FormName, so a cancellation closes the template just opened rather
            ' than docking it.
            If back.CancellationPending = True Then
                GoTo L1
            End If
            SearchReplace(WordFormName.Application, "book", GetBookName(CInt(BookItem.KekkaList.Item(index).BookTypeList(i))), False)
            FormDock(WordFormName)
        Next
        Exit Sub
L1:
        WordFormName.Close(SaveChanges:=Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        WordFormName = Nothing
    End Sub
    '-----------------------------------------------------------------------
    '条件に該当の書籍
    '-----------------------------------------------------------------------
    'The book was applicable in the condition
    '-----------------------------------------------------------------------
    Private Function GetBookNamesString(ByVal BookItem As CDataCommonBookItem, ByVal index As Integer) As String
        Dim s As String
        s = ""
        ' The names of the entry's books are joined with 」「 between them. Books A, B and C give
        ' A」「B」「C, a single book gives its name alone, and an empty list gives an empty string.
        For i As Integer = 1 To BookItem.KekkaList.Item(index).BookTypeList.Count
            s = s & GetBookName(CInt(BookItem.KekkaList.Item(index).BookTypeList.Item(i)))
            ' The separator is skipped after the last item, so the result never ends with it.
            If i <> BookItem.KekkaList.Item(index).BookTypeList.Count Then
                s = s & "」「"
            End If
        Next
        Return s
    End Function

End Module
