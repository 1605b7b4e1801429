Imports Replacement = Microsoft.Office.Interop.Word.Replacement
Imports Find = Microsoft.Office.Interop.Word.Find

Module basWordOut
    ''' <summary>
    ''' Shared Word instance created by WordStart; every other routine here reaches Word through it
    ''' or through an Application or document derived from it, so WordStart must run first.
    ''' </summary>
    Public PWord As Microsoft.Office.Interop.Word.Application
    ''' <summary>
    ''' Output document created by WordStart; FormDock pastes into it and WordEnd closes it or drops
    ''' the reference.
    ''' </summary>
    Public PNewWordDoc As Microsoft.Office.Interop.Word.Document

    '************************************************************************************************
    '関数名　：WordStart
    '機能　　：Wordオブジェクトの設定
    '
    '************************************************************************************************
    Public Sub WordStart()

        'エラー設定
        On Error GoTo errWordStart

        'VB6使用の Wordオブジェクトを生成
        PWord = CType(CreateObject("Word.Application"), Microsoft.Office.Interop.Word.Application)

        ' On an older Word the routine returns after the message with PWord still assigned but no
        ' output document created.
        If PWord.Version < 9 Then
            MsgBox("Word出力は Microsoft Word 2003 以上の対応となっております。", _
                MsgBoxStyle.Exclamation, "Word出力エラー")
            Exit Sub
        End If

        '新規テンプレートを利用した場合
        PNewWordDoc = PWord.Documents.Add 'テンプレートと新規作成

        'フィールドコードの表示設定(表示・非表示を切り替える場合に必要)
        '切り替えには Altr + F9
        PWord.ActiveWindow.View.ShowFieldCodes = True

        ' Keeps the success path from falling into the handler below.
        Exit Sub
    ' Any error above reaches this same message, whether creating Word, adding the document or
    ' setting the view failed, so PWord may be Nothing or partly set up afterwards.
    errWordStart:
        MsgBox("Microsoft Word がインストールされていない可能性があります。" _
            & vbLf & "Microsoft Word 2003 以上がインストールされていることを確認してください。", MsgBoxStyle.Exclamation, "Word出力エラー")
    End Sub
    '************************************************************************************************
    '関数名　：WordEnd
    '機能　　：Word出力の終了（作成した文書を表示する。中止時は保存せずに閉じてWordを終了する）
    '引数　　：cancel      中止（True:中止、False…表示）
    '************************************************************************************************
    Public Sub WordEnd(ByVal cancel As Boolean)

        ' Lets WordEnd be called unconditionally, even when WordStart never created Word.
        If PWord Is Nothing Then Exit Sub

        ' Cancel discards the output document unsaved and quits Word; otherwise Word is only made
        ' visible, leaving the document open for the user and PWord still set.
        If cancel = True Then
            PNewWordDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
            PWord.Quit()
            PWord = Nothing
        Else
            PWord.Visible = True
        End If
        ' The document reference is dropped in both branches, so routines that use PNewWordDoc
        ' need WordStart again afterwards.
        PNewWordDoc = Nothing

    End Sub
    ''' <summary>
    ''' Copies all content of the active document, which must be dc (for example one just returned
    ''' by FormName), through the clipboard, closes dc without saving, then pastes into PNewWordDoc
    ''' at the selection after EndKey.
    ''' </summary>
    Public Sub FormDock(ByVal dc As Microsoft.Office.Interop.Word.Document)

        Dim Src As Microsoft.Office.Interop.Word.Document
        Dim SrcRange As Microsoft.Office.Interop.Word.Range

        Src = dc.Application.ActiveDocument
        SrcRange = Src.Range
        SrcRange.WholeStory()

        ' The document's Range spans its whole main text, and this fresh range is what gets
        ' copied; the clipboard's previous contents are replaced.
        SrcRange = dc.Application.ActiveDocument.Range
        SrcRange.Copy()

        ' Closing has to follow Copy; once dc is closed only the clipboard still holds its
        ' content.
        dc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)

        ' Activation makes the application's Selection belong to the output document before
        ' pasting.
        PNewWordDoc.Activate()

        '文章の最後にコピー
        PNewWordDoc.Application.Selection.EndKey()
        PNewWordDoc.Application.Selection.Paste()

    End Sub

    ''' <summary>
    ''' Gives FormDock a document built from the file at vData: Word versions up to 14 open the file
    ''' read-only, later ones add a new document based on it as a template, e.g. version "14.0"
    ''' opens and "16.0" adds.
    ''' </summary>
    Public Function FormName(ByVal vData As String) As Microsoft.Office.Interop.Word.Document

        If CSng(PWord.Version) <= 14 Then
            FormName = PWord.Documents.Open(vData, , True)
        Else
            FormName = PWord.Documents.Add(vData)
        End If

    End Function

    '************************************************************************************************
    '関数名　：SearchReplace  文字列置換機能
    '機能　　：文字列置換機能を行う
    '引数　　：doc         検索するWordの文章範囲
    '引数　　：seekString  検索する文字列
    '引数　　：setString   置換する文字列
    '引数　　：Wildcards   ワイルドカードを使用（True:する、False…しない）
    '************************************************************************************************
    Public Sub SearchReplace(ByVal doc As Microsoft.Office.Interop.Word.Application, ByVal seekString As String, ByVal setString As String, ByVal Wildcards As Boolean)

        Dim sobj As Microsoft.Office.Interop.Word.Selection
        Dim myFind As Microsoft.Office.Interop.Word.Find
        Dim myRep As Microsoft.Office.Interop.Word.Replacement
        ' Placeholders are wrapped in this marker, so seekString "NAME" searches for "#NAME#".
        Const s As String = "#"


        sobj = doc.Selection
        myFind = sobj.Find
        myFind.ClearFormatting()
        myFind.Replacement.ClearFormatting()

        myFind.Forward = True
        ' wdFindContinue lets the replace-all cover the whole document, not only the part after
        ' the current selection.
        myFind.Wrap = Microsoft.Office.Interop.Word.WdFindWrap.wdFindContinue
        myFind.Format = False
        myFind.MatchFuzzy = False
        myFind.MatchWholeWord = False

        myFind.MatchAllWordForms = False
        myFind.MatchSoundsLike = False
        myFind.MatchWildcards = Wildcards

        ' With wildcards, "*" matches any run of characters before the closing marker, so "NAME"
        ' also replaces "#NAME_1#"; without them only the exact "#NAME#" matches.
        If Wildcards = True Then
            myFind.Text = s & seekString & "*" & s
        Else
            myFind.Text = s & seekString & s
        End If

        myRep = myFind.Replacement
        myRep.ClearFormatting()
        myRep.Text = setString
        ' Releasing the local reference leaves the text already set on the Find's Replacement in
        ' place.
        myRep = Nothing

        ' All occurrences are replaced in one call; the result is not checked, so finding nothing
        ' passes silently.
        myFind.Execute(Replace:=Microsoft.Office.Interop.Word.WdReplace.wdReplaceAll)

        myFind = Nothing

    End Sub
    ''' <summary>
    ''' Unlike SearchReplace, only the first "#seekString#" found is used. Execute selects it, and
    ''' the picture is added to the selection's inline shapes, embedded rather than linked
    ''' (LinkToFile False, SaveWithDocument True). The function returns 0 whether or not a match was
    ''' found.
    ''' </summary>
    Public Function SetFieldImage(ByVal doc As Microsoft.Office.Interop.Word.Application, ByVal seekString As String, ByVal StImageFilename As String, ByVal DoRate As Double) As Long

        Dim myFind As Microsoft.Office.Interop.Word.Find
        Dim objshape As Object

        myFind = doc.Selection.Find
        myFind.ClearFormatting()
        myFind.Replacement.ClearFormatting()

        myFind.Forward = True
        myFind.Wrap = Microsoft.Office.Interop.Word.WdFindWrap.wdFindContinue
        myFind.Format = False
        myFind.MatchFuzzy = False
        myFind.MatchWholeWord = False
        myFind.MatchAllWordForms = False
        myFind.MatchSoundsLike = False
        myFind.Text = "#" & seekString & "#"
        If myFind.Execute() Then
            objshape = myFind.Application.Selection.InlineShapes.AddPicture(StImageFilename, False, True)
            ' Both sides use the same factor 1.333 × DoRate / 100, keeping the aspect ratio; a
            ' 75-point-high picture becomes 99.975 points at DoRate 100 and about 50 points at
            ' DoRate 50.
            objshape.Height = (objshape.Height * 1.333 * DoRate) / 100
            objshape.Width = (objshape.Width * 1.333 * DoRate) / 100
        End If
        myFind = Nothing
        objshape = Nothing

        SetFieldImage = 0

    End Function
    Public Sub NewPage()

        'カーソル位置を文書の最後へ
        PWord.Selection.EndKey()
        '改ページの挿入
        PWord.Selection.InsertBreak((Microsoft.Office.Interop.Word.WdBreakType.wdPageBreak))

    End Sub

    ''' <summary>
    ''' A next-page section break starts a new section, which SetPageNo then finds as the last
    ''' section of the selection, so numbering can restart there.
    ''' </summary>
    Public Sub NewPageSection()
        'カーソル位置を文書の最後へ
        PWord.Selection.EndKey()
        '改ページの挿入
        PWord.Selection.InsertBreak((Microsoft.Office.Interop.Word.WdBreakType.wdSectionBreakNextPage))

    End Sub

    '************************************************************************************************
    '関数名　：PageSet
    '機能　　：用紙設定を行う
    '
    '戻り値　：
    '************************************************************************************************
    Public Sub PageSet(ByVal LoTopMargin As Long, ByVal LoBottomMargin As Long, ByVal LoLeftMargin As Long, ByVal LoRightMargin As Long, _
        ByVal LoHeaderDistance As Long, ByVal LoFooterDistance As Long, ByVal LoPageWidth As Long, ByVal LoPageHeight As Long)

        '用紙・余白設定
        With PWord.ActiveDocument.PageSetup
            ' PageSetup works in points, so each millimetre value is multiplied by 2.835; a 20 mm
            ' margin becomes 56.7 points and a 210 mm width 595.35 points. The parameters are
            ' Long, so only whole millimetres can be given, and the settings go to whichever
            ' document is active.
            .TopMargin = LoTopMargin * 2.835
            .BottomMargin = LoBottomMargin * 2.835
            .LeftMargin = LoLeftMargin * 2.835
            .RightMargin = LoRightMargin * 2.835
            .HeaderDistance = LoHeaderDistance * 2.835
            .FooterDistance = LoFooterDistance * 2.835
            .PageWidth = LoPageWidth * 2.835    'mm
            .PageHeight = LoPageHeight * 2.835  'mm
        End With

    End Sub

    '************************************************************************************************
    '関数名　：SetPageNo
    '機能　　：用紙のページフッターにページ番号を自動で入力する
    '機能　　：ページ位置をどこに設定するか　を指定する　0:左　1:中央　2:右位置
    '戻り値　：
    '************************************************************************************************
    Public Sub SetPageNo(ByVal PageNumberAlignment As Long, ByVal HeaderFooter As Long, ByVal startPageNumber As Integer)
        Dim intsecno As Integer

        ' The count of sections spanned by the selection is used as the index, so the last section
        ' the selection touches is numbered; after NewPageSection this is the newest section.
        intsecno = PWord.Selection.Sections.Count

        ' 0 selects the header; any other value, not only 1, selects the footer.
        If HeaderFooter = 0 Then
            With PWord.Selection.Sections.Item(intsecno).Headers(Microsoft.Office.Interop.Word.WdHeaderFooterIndex.wdHeaderFooterPrimary)
                ' Unlinking keeps the restarted numbering out of earlier sections. Passing True to
                ' PageNumbers.Add also shows the number on the section's first page. The font
                ' settings apply to the whole header text, not only the number.
                .LinkToPrevious = False
                'セクション番号を設定した場所への追加
                .PageNumbers.Add(PageNumberAlignment, True)

                'ページ番号を新しくカウント
                .PageNumbers.RestartNumberingAtSection = True

                'ページ番号の開始を設定する
                .PageNumbers.StartingNumber = startPageNumber

                '入力したページ番号に使用するフォントを設定
                .Range.Font.Name = "ＭＳ 明朝"
                '入力したページ番号のフォントサイズを設定
                .Range.Font.Size = 10
            End With
        Else
            ' Same steps as the header branch, applied to the section's primary footer.
            With PWord.Selection.Sections.Item(intsecno).Footers(Microsoft.Office.Interop.Word.WdHeaderFooterIndex.wdHeaderFooterPrimary)
                .LinkToPrevious = False
                'セクション番号を設定した場所への追加
                .PageNumbers.Add(PageNumberAlignment, True)

                'ページ番号を新しくカウント
                .PageNumbers.RestartNumberingAtSection = True

                'ページ番号の開始を設定する
                .PageNumbers.StartingNumber = startPageNumber

                '入力したページ番号に使用するフォントを設定
                .Range.Font.Name = "ＭＳ 明朝"
                '入力したページ番号のフォントサイズを設定
                .Range.Font.Size = 10
            End With


        End If

    End Sub

    '************************************************************************************************
    '関数名　：LastDelete
    '機能　　：最後に余分に追加された行を削除する
    '戻り値　：なし
    '
    'word2003互換
    '************************************************************************************************
    Public Sub LastDelete()

        Dim doc As Microsoft.Office.Interop.Word.Application
        ' PWord.Application is Word itself, so doc refers to the same instance as PWord.
        doc = PWord.Application

        doc.Selection.EndKey()
        ' With a collapsed selection, Delete removes the one character after the insertion point,
        ' such as an empty trailing paragraph mark.
        doc.Selection.Delete()

    End Sub

    '************************************************************************************************
    '関数名　：MakeTable
    '機能　　：テーブル作成
    '引数　　：
    '戻り値　：なし
    '
    'word2003互換
    '************************************************************************************************
    Public Sub MakeTable(ByVal doc As Microsoft.Office.Interop.Word.Application, ByVal tableData As Collection, ByVal colCount As Long, ByVal rowCount As Long, ByVal startRowIndex As Long, Optional ByVal dataIndexOffset As Long = 0)
        Dim sendata As String
        Dim row As Long
        Dim col As Long

        ' Start is a character position, not a row number; it must fall inside the target table,
        ' because every write below goes to Tables.Item(1), the first table in the selection.
        doc.Application.Selection.Start = startRowIndex

        For row = 1 To rowCount
            For col = 1 To colCount
                ' tableData is 1-based, and each element must expose an item(col) member, read by
                ' late binding; fewer rows than rowCount, or a Nothing value, makes this line
                ' throw.
                sendata = tableData(row).item(col).ToString
                ' Data row r lands in table row r + dataIndexOffset; an offset of 1 keeps a header
                ' row, so data row 1 fills table row 2.
                doc.Application.Selection.Tables.Item(1).Cell(row + dataIndexOffset, col).Range.Text = sendata

            Next col

            ' A row is appended after every data row except the last, so the table gains rowCount
            ' − 1 rows and must already have rows 1 through 1 + dataIndexOffset. With rowCount 3
            ' and offset 1, table rows 2 to 4 are written and two rows are added; rowCount 0
            ' writes nothing.
            If row >= rowCount Then

            Else
                doc.Application.Selection.Tables.Item(1).Rows.Add()
            End If
        Next row

    End Sub

    '************************************************************************************************
    '機能　　：テーブル作成(縦線有り)
    '戻り値　：なし
    '
    'word2003互換
    '************************************************************************************************
    Public Sub MakeTableOp1(ByVal doc As Microsoft.Office.Interop.Word.Application, ByVal tableData As Collection, ByVal colCount As Long, ByVal rowCount As Long, ByVal startRowIndex As Long, Optional ByVal dataIndexOffset As Long = 0)
        Dim sendata As String
        Dim row As Long
        Dim col As Long

        ' Filling and row growth follow MakeTable, with the same requirements on the start
        ' position, the table's initial rows and the data.
        doc.Application.Selection.Start = startRowIndex

        For row = 1 To rowCount
            For col = 1 To colCount
                sendata = tableData(row).item(col).ToString
                doc.Application.Selection.Tables.Item(1).Cell(row + dataIndexOffset, col).Range.Text = sendata
                ' A blank value removes the cell's top border and any other text gives it a single
                ' line, so empty cells read as a continuation of the filled cell above them.
                If sendata = "" Then
                    doc.Application.Selection.Tables.Item(1).Cell(row + dataIndexOffset, col).Borders(Microsoft.Office.Interop.Word.WdBorderType.wdBorderTop).LineStyle = Microsoft.Office.Interop.Word.WdLineStyle.wdLineStyleNone
                Else
                    doc.Application.Selection.Tables.Item(1).Cell(row + dataIndexOffset, col).Borders(Microsoft.Office.Interop.Word.WdBorderType.wdBorderTop).LineStyle = Microsoft.Office.Interop.Word.WdLineStyle.wdLineStyleSingle

                End If
            Next col

            If row >= rowCount Then

            Else
                doc.Application.Selection.Tables.Item(1).Rows.Add()
            End If
        Next row

    End Sub

End Module
