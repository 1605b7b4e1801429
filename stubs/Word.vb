' Stand-in for Microsoft Word (Microsoft.Office.Interop.Word): a host program that is not to be had here.
' It stands in for Word's object model as far as basWordOut and basReportOut use it, and keeps each
' document's content for real: paragraphs (text with inline pictures), tables and page/section breaks.
' CreateObject("Word.Application") finds Application by its ProgId.
'
' Documents.Open/Add(path) read a template: plain UTF-8 text, one paragraph a line.
'   = text       a heading paragraph
'   |a|b|c|      a table row, cells split by |; lines of rows in a row make one table. A row with
'                fewer cells than the widest row has its last cell spanning the rest; a cell
'                written < is merged into the cell on its left.
'   other lines  a paragraph as it is (#key# marks are what Find replaces; #Zu# where a picture goes)
' Positions (Selection.Start) count as Word does: each paragraph and each cell is its text plus one
' mark, each table row ends with one more mark, and a break is one character.
' When the application is made visible (the report is handed to the user), the active document is
' written to an HTML file in the temp folder; its name is printed on the console and kept in ReportFile.
' Pages are counted by the document's page and section breaks only.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Microsoft.Office.Interop.Word

    ''' <summary>
    ''' Keeps each opened template as a list of blocks (paragraphs, tables, breaks) and answers
    ''' Word-style calls against that list. Selection positions are mapped onto the blocks through
    ''' Layout. Find, Paste, InsertBreak, Delete and AddPicture each go through that mapping, either
    ''' to edit the text of one paragraph or cell or to insert whole blocks. Section and page-number
    ''' settings are stored per document, keyed by section number, and are read back when the HTML
    ''' is written.
    ''' </summary>
    Public Enum WdSaveOptions
        wdDoNotSaveChanges = 0
    End Enum

    Public Enum WdReplace
        wdReplaceAll = 2
    End Enum

    Public Enum WdFindWrap
        wdFindContinue = 1
    End Enum

    Public Enum WdBreakType
        wdSectionBreakNextPage = 2
        wdPageBreak = 7
    End Enum

    Public Enum WdHeaderFooterIndex
        wdHeaderFooterPrimary = 1
    End Enum

    Public Enum WdBorderType
        wdBorderTop = -1
    End Enum

    Public Enum WdLineStyle
        wdLineStyleNone = 0
        wdLineStyleSingle = 1
    End Enum

    <System.Runtime.InteropServices.ProgId("Word.Application")> Public Class Application
        Private mDocuments As Documents
        Private mWindow As New Window
        Private mVisible As Boolean
        Private mReportFile As String = ""
        Friend ActiveDoc As Document
        Friend Clipboard As New List(Of Block)

        Public Sub New()
            mDocuments = New Documents(Me)
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Version As String
            Get
                ' This stub always reports a fixed version string, whereas Word reports the
                ' version that is installed.
                Return "16.0"
            End Get
        End Property

        Public ReadOnly Property Documents As Documents
            Get
                Return mDocuments
            End Get
        End Property

        Public ReadOnly Property ActiveDocument As Document
            Get
                If ActiveDoc Is Nothing Then Throw New InvalidOperationException("No document is open.")
                Return ActiveDoc
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return ActiveDocument.Sel
            End Get
        End Property

        Public ReadOnly Property ActiveWindow As Window
            Get
                Return mWindow
            End Get
        End Property

        ' Making the application visible hands the active document to the user: it is written out.
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                If value AndAlso Not mVisible AndAlso ActiveDoc IsNot Nothing Then
                    mReportFile = Path.Combine(Path.GetTempPath(), "WordDocument_" & DateTime.Now.ToString("yyyyMMdd_HHmmss_fff") & ".html")
                    ActiveDoc.WriteHtml(mReportFile)
                    Console.WriteLine("Word stand-in: the document was written to " & mReportFile)
                End If
                mVisible = value
            End Set
        End Property

        ' The HTML file written when the application was made visible ("" before that).
        Public ReadOnly Property ReportFile As String
            Get
                Return mReportFile
            End Get
        End Property

        Public Sub Quit()
            For Each d As Document In mDocuments.List.ToArray()
                d.Close(WdSaveOptions.wdDoNotSaveChanges)
            Next
        End Sub
    End Class

    Public Class Window
        Private mView As New View
        Public ReadOnly Property View As View
            Get
                Return mView
            End Get
        End Property
    End Class

    Public Class View
        ''' <summary>
        ''' The stub only stores this flag. It holds no fields, so the value changes nothing, unlike
        ''' Word, where it toggles the display of field codes.
        ''' </summary>
        Public Property ShowFieldCodes As Boolean
    End Class

    Public Class Documents
        Private mApp As Application
        Friend List As New List(Of Document)

        Friend Sub New(ByVal app As Application)
            mApp = app
        End Sub

        ' A new document, empty or holding the content of the template file given.
        Public Function Add(Optional ByVal Template As Object = Nothing) As Document
            Dim d As New Document(mApp)
            If Template IsNot Nothing AndAlso CStr(Template) <> "" Then d.Blocks = Document.ReadTemplate(CStr(Template))
            List.Add(d)
            mApp.ActiveDoc = d
            Return d
        End Function

        ''' <summary>
        ''' ConfirmConversions and ReadOnly are ignored here. Open behaves exactly like Add, so the
        ''' file is read as a template into a new document rather than opened as the file itself, as
        ''' Word does.
        ''' </summary>
        Public Function Open(ByVal FileName As Object, Optional ByVal ConfirmConversions As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing) As Document
            Return Add(FileName)
        End Function
    End Class

    Public Class Document
        Private mApp As Application
        Private mPageSetup As New PageSetup
        Friend Blocks As New List(Of Block)
        Friend Sel As Selection
        Friend SectionInfos As New Dictionary(Of Integer, SectionInfo)

        Friend Sub New(ByVal app As Application)
            mApp = app
            Sel = New Selection(Me)
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return mApp
            End Get
        End Property

        ' The whole document.
        Public Function Range() As Range
            Return New Range(Me, Nothing, Nothing)
        End Function

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return mPageSetup
            End Get
        End Property

        Public Sub Activate()
            mApp.ActiveDoc = Me
        End Sub

        ' Nothing is ever saved: the template files stay as they are.
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
            mApp.Documents.List.Remove(Me)
            If mApp.ActiveDoc Is Me Then
                If mApp.Documents.List.Count > 0 Then
                    mApp.ActiveDoc = mApp.Documents.List(mApp.Documents.List.Count - 1)
                Else
                    mApp.ActiveDoc = Nothing
                End If
            End If
        End Sub

        Friend Shared Function ReadTemplate(ByVal fileName As String) As List(Of Block)
            Dim result As New List(Of Block)
            Dim lines() As String = File.ReadAllText(fileName, Encoding.UTF8).Replace(vbCrLf, vbLf).Split(ChrW(10))
            Dim count As Integer = lines.Length
            If count > 0 AndAlso lines(count - 1) = "" Then count = count - 1
            For i As Integer = 0 To count - 1
                Dim line As String = lines(i)
                If line.StartsWith("|") Then
                    Dim t As TableBlock = Nothing
                    If result.Count > 0 Then t = TryCast(result(result.Count - 1), TableBlock)
                    If t Is Nothing Then
                        t = New TableBlock
                        result.Add(t)
                    End If
                    line = line.Substring(1)
                    If line.EndsWith("|") Then line = line.Substring(0, line.Length - 1)
                    Dim row As New List(Of Cell)
                    For Each s As String In line.Split("|"c)
                        If s.Trim() = "<" AndAlso row.Count > 0 Then
                            row(row.Count - 1).Span = row(row.Count - 1).Span + 1
                        Else
                            Dim c As New Cell
                            c.Part.Text = s.Trim()
                            row.Add(c)
                        End If
                    Next
                    t.Rows.Add(row)
                ElseIf line.StartsWith("=") Then
                    Dim p As New ParaBlock
                    p.Part.Text = line.Substring(1).Trim()
                    p.Heading = True
                    result.Add(p)
                Else
                    Dim p As New ParaBlock
                    p.Part.Text = line
                    result.Add(p)
                End If
            Next
            Return result
        End Function

        ' The document laid out as Word counts positions: one slot per paragraph, cell, row end or break.
        Friend Function Layout() As List(Of Slot)
            Dim slots As New List(Of Slot)
            Dim pos As Integer = 0
            For i As Integer = 0 To Blocks.Count - 1
                Dim b As Block = Blocks(i)
                If TypeOf b Is ParaBlock Then
                    slots.Add(New Slot(i, DirectCast(b, ParaBlock).Part, pos))
                    pos = pos + DirectCast(b, ParaBlock).Part.Text.Length + 1
                ElseIf TypeOf b Is TableBlock Then
                    For Each row As List(Of Cell) In DirectCast(b, TableBlock).Rows
                        For Each c As Cell In row
                            slots.Add(New Slot(i, c.Part, pos))
                            pos = pos + c.Part.Text.Length + 1
                        Next
                        slots.Add(New Slot(i, Nothing, pos))
                        pos = pos + 1
                    Next
                Else
                    slots.Add(New Slot(i, Nothing, pos))
                    pos = pos + 1
                End If
            Next
            Return slots
        End Function

        Friend Function StoryLength() As Integer
            Dim slots As List(Of Slot) = Layout()
            If slots.Count = 0 Then Return 0
            Return slots(slots.Count - 1).Start + slots(slots.Count - 1).Length + 1
        End Function

        ' The slot holding position pos, or Nothing at the end of the document.
        Friend Function SlotAt(ByVal pos As Integer) As Slot
            For Each s As Slot In Layout()
                If pos >= s.Start AndAlso pos <= s.Start + s.Length Then Return s
            Next
            Return Nothing
        End Function

        Friend Function BlockStart(ByVal index As Integer) As Integer
            For Each s As Slot In Layout()
                If s.BlockIndex >= index Then Return s.Start
            Next
            Return StoryLength()
        End Function

        ' Section number (1-based) of position pos: one more than the section breaks before it.
        Friend Function SectionAt(ByVal pos As Integer) As Integer
            Dim n As Integer = 1
            For Each s As Slot In Layout()
                If s.Start < pos AndAlso TypeOf Blocks(s.BlockIndex) Is BreakBlock AndAlso DirectCast(Blocks(s.BlockIndex), BreakBlock).Type = WdBreakType.wdSectionBreakNextPage Then n = n + 1
            Next
            Return n
        End Function

        Friend Function GetSectionInfo(ByVal index As Integer) As SectionInfo
            If Not SectionInfos.ContainsKey(index) Then SectionInfos(index) = New SectionInfo
            Return SectionInfos(index)
        End Function

        Friend Sub InsertBlocks(ByVal pos As Integer, ByVal items As List(Of Block))
            Dim index As Integer = Blocks.Count
            Dim s As Slot = SlotAt(pos)
            If s IsNot Nothing Then
                index = s.BlockIndex
                If pos > BlockStart(index) Then index = index + 1
            End If
            ' Items are inserted as whole blocks, before the block that holds the position, or
            ' after it when the position lies past that block's start. Word would instead split
            ' the paragraph at the insertion point.
            Blocks.InsertRange(index, items)
            Sel.SelStart = BlockStart(index + items.Count)
            Sel.SelEnd = Sel.SelStart
        End Sub

        ' The document's text as Word gives it: paragraphs end with a carriage return, cells and rows
        ' with a carriage return and Chr(7), breaks are Chr(12), a picture is Chr(1).
        Friend Function Text() As String
            Dim sb As New StringBuilder
            For Each b As Block In Blocks
                If TypeOf b Is ParaBlock Then
                    sb.Append(DirectCast(b, ParaBlock).Part.Text.Replace(TextPart.PictureMark, ChrW(1))).Append(vbCr)
                ElseIf TypeOf b Is TableBlock Then
                    For Each row As List(Of Cell) In DirectCast(b, TableBlock).Rows
                        For Each c As Cell In row
                            sb.Append(c.Part.Text.Replace(TextPart.PictureMark, ChrW(1))).Append(vbCr).Append(ChrW(7))
                        Next
                        sb.Append(vbCr).Append(ChrW(7))
                    Next
                Else
                    sb.Append(ChrW(12))
                End If
            Next
            Return sb.ToString()
        End Function

        Friend Sub WriteHtml(ByVal fileName As String)
            Dim filesDir As String = Path.ChangeExtension(fileName, Nothing) & "_files"
            Dim pictureCount As Integer = 0
            Dim ps As PageSetup = mPageSetup
            Dim sb As New StringBuilder
            sb.AppendLine("<!DOCTYPE html>")
            sb.AppendLine("<html><head><meta charset=""utf-8""><title>" & Html(Path.GetFileNameWithoutExtension(fileName)) & "</title>")
            sb.AppendLine("<style>")
            sb.AppendLine(String.Format(Globalization.CultureInfo.InvariantCulture, "@page {{ size: {0}pt {1}pt; margin: {2}pt {3}pt {4}pt {5}pt; }}", ps.PageWidth, ps.PageHeight, ps.TopMargin, ps.RightMargin, ps.BottomMargin, ps.LeftMargin))
            sb.AppendLine(String.Format(Globalization.CultureInfo.InvariantCulture, ".page {{ width: {0}pt; padding: {1}pt {2}pt {3}pt {4}pt; margin: 0 auto 12pt auto; border: 1px solid #999; box-sizing: border-box; }}", ps.PageWidth, ps.TopMargin, ps.RightMargin, ps.BottomMargin, ps.LeftMargin))
            sb.AppendLine(".newpage { page-break-before: always; break-before: page; }")
            sb.AppendLine("table { border-collapse: collapse; margin: 6pt 0; }")
            sb.AppendLine("td { border: 1px solid #000; padding: 2pt 6pt; }")
            sb.AppendLine(".pageno { font-family: serif; font-size: 10pt; color: #333; }")
            sb.AppendLine("@media print { .page { border: none; width: auto; padding: 0; margin: 0; } }")
            sb.AppendLine("</style></head><body>")

            Dim section As Integer = 1
            Dim pageNo As Integer = 0
            Dim firstPage As Boolean = True
            pageNo = NextPageNo(section, pageNo, True)
            sb.AppendLine("<div class=""page"">")
            AppendPageNo(sb, section, pageNo, True, True)
            For Each b As Block In Blocks
                If TypeOf b Is ParaBlock Then
                    Dim p As ParaBlock = DirectCast(b, ParaBlock)
                    Dim tag As String = If(p.Heading, "h3", "p")
                    sb.Append("<" & tag & ">").Append(If(p.Part.Text = "", "<br>", PartHtml(p.Part, filesDir, pictureCount))).AppendLine("</" & tag & ">")
                ElseIf TypeOf b Is TableBlock Then
                    Dim t As TableBlock = DirectCast(b, TableBlock)
                    Dim cols As Integer = 0
                    For Each row As List(Of Cell) In t.Rows
                        cols = Math.Max(cols, RowSpan(row))
                    Next
                    sb.AppendLine("<table>")
                    For Each row As List(Of Cell) In t.Rows
                        sb.Append("<tr>")
                        For j As Integer = 0 To row.Count - 1
                            Dim span As Integer = row(j).Span
                            If j = row.Count - 1 Then span = span + cols - RowSpan(row)
                            sb.Append("<td")
                            If span > 1 Then sb.Append(" colspan=""" & span & """")
                            If row(j).TopLine = WdLineStyle.wdLineStyleNone Then sb.Append(" style=""border-top: none""")
                            sb.Append(">").Append(PartHtml(row(j).Part, filesDir, pictureCount)).Append("</td>")
                        Next
                        sb.AppendLine("</tr>")
                    Next
                    sb.AppendLine("</table>")
                Else
                    Dim newSection As Boolean = DirectCast(b, BreakBlock).Type = WdBreakType.wdSectionBreakNextPage
                    AppendPageNo(sb, section, pageNo, firstPage, False)
                    sb.AppendLine("</div>")
                    If newSection Then section = section + 1
                    pageNo = NextPageNo(section, pageNo, newSection)
                    firstPage = newSection
                    sb.AppendLine("<div class=""page newpage"">")
                    AppendPageNo(sb, section, pageNo, firstPage, True)
                End If
            Next
            AppendPageNo(sb, section, pageNo, firstPage, False)
            sb.AppendLine("</div>")
            sb.AppendLine("</body></html>")
            File.WriteAllText(fileName, sb.ToString(), New UTF8Encoding(False))
        End Sub

        ' The header or footer of a section, following LinkToPrevious back to the one that holds it.
        Private Function ShownHeaderFooter(ByVal section As Integer, ByVal header As Boolean) As HeaderFooter
            Dim s As Integer = section
            Do
                Dim info As SectionInfo = GetSectionInfo(s)
                Dim hf As HeaderFooter = If(header, info.Header, info.Footer)
                If s = 1 OrElse Not hf.LinkToPrevious Then Return hf
                s = s - 1
            Loop
        End Function

        Private Function NextPageNo(ByVal section As Integer, ByVal pageNo As Integer, ByVal sectionStart As Boolean) As Integer
            Dim info As SectionInfo = GetSectionInfo(section)
            If sectionStart AndAlso info.RestartNumbering Then Return info.StartingNumber
            Return pageNo + 1
        End Function

        Private Sub AppendPageNo(ByVal sb As StringBuilder, ByVal section As Integer, ByVal pageNo As Integer, ByVal firstPage As Boolean, ByVal header As Boolean)
            Dim hf As HeaderFooter = ShownHeaderFooter(section, header)
            If Not hf.ShowPageNumbers Then Exit Sub
            If firstPage AndAlso Not hf.ShowOnFirstPage Then Exit Sub
            Dim align As String = "left"
            If hf.PageNumberAlignment = 1 Then align = "center"
            If hf.PageNumberAlignment = 2 Then align = "right"
            sb.AppendLine("<div class=""pageno"" style=""text-align: " & align & """>" & pageNo & "</div>")
        End Sub

        Private Shared Function RowSpan(ByVal row As List(Of Cell)) As Integer
            Dim n As Integer = 0
            For Each c As Cell In row
                n = n + c.Span
            Next
            Return n
        End Function

        Private Shared Function Html(ByVal s As String) As String
            Return s.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;").Replace("""", "&quot;")
        End Function

        Private Shared Function PartHtml(ByVal part As TextPart, ByVal filesDir As String, ByRef pictureCount As Integer) As String
            Dim sb As New StringBuilder
            Dim pic As Integer = 0
            For Each piece As String In part.Text.Split(TextPart.PictureMark)
                If pic > 0 Then
                    Dim shape As InlineShape = part.Pictures(pic - 1)
                    pictureCount = pictureCount + 1
                    Dim name As String = pictureCount & "_" & shape.FileTitle
                    If shape.Data IsNot Nothing Then
                        Directory.CreateDirectory(filesDir)
                        File.WriteAllBytes(Path.Combine(filesDir, name), shape.Data)
                    End If
                    sb.Append(String.Format(Globalization.CultureInfo.InvariantCulture, "<img src=""{0}"" alt=""{1}"" style=""width: {2}pt; height: {3}pt; border: 1px dotted #999"">", Html(Path.GetFileName(filesDir) & "/" & name), Html(shape.FileTitle), shape.Width, shape.Height))
                End If
                sb.Append(Html(piece).Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>").Replace(ChrW(11), "<br>"))
                pic = pic + 1
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class PageSetup
        ''' <summary>
        ''' These are fixed starting values (A4 with one-inch margins), whereas Word takes them from
        ''' the document's template.
        ''' </summary>
        Public Property TopMargin As Single = 72
        Public Property BottomMargin As Single = 72
        Public Property LeftMargin As Single = 72
        Public Property RightMargin As Single = 72
        Public Property HeaderDistance As Single = 36
        Public Property FooterDistance As Single = 36
        Public Property PageWidth As Single = 595.3
        Public Property PageHeight As Single = 841.9
    End Class

    ' A range is the whole document, or the text of one cell or of a header or footer.
    Public Class Range
        Private mDoc As Document
        Private mPart As TextPart
        Private mFont As Font

        Friend Sub New(ByVal doc As Document, ByVal part As TextPart, ByVal font As Font)
            mDoc = doc
            mPart = part
            mFont = font
            ' A cell's range gets a new Font on every call, so font settings made through it are
            ' not kept. In Word they would apply to the cell's text.
            If mFont Is Nothing Then mFont = New Font
        End Sub

        Public Property Text As String
            Get
                If mPart Is Nothing Then Return mDoc.Text()
                Return mPart.Text.Replace(TextPart.PictureMark, ChrW(1))
            End Get
            Set(ByVal value As String)
                If mPart Is Nothing Then Throw New NotSupportedException("Only a cell's text can be set.")
                mPart.Text = value.Replace(TextPart.PictureMark, "")
                mPart.Pictures.Clear()
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return mFont
            End Get
        End Property

        ' The range already spans what it can: the whole document or the whole cell.
        Public Sub WholeStory()
        End Sub

        ' Copies the whole document (the only range this program copies).
        Public Sub Copy()
            If mPart IsNot Nothing Then Throw New NotSupportedException("Only a whole document is copied.")
            Dim app As Application = mDoc.Application
            ' The copy goes to this Application's own list, not to the system clipboard as in
            ' Word. Paste therefore sees only what this instance last copied.
            app.Clipboard = New List(Of Block)
            For Each b As Block In mDoc.Blocks
                app.Clipboard.Add(b.Clone())
            Next
        End Sub
    End Class

    Public Class Font
        Public Property Name As String = ""
        Public Property Size As Single = 10.5
    End Class

    Public Class Selection
        Private mDoc As Document
        Private mFind As Find
        Friend SelStart As Integer
        Friend SelEnd As Integer

        Friend Sub New(ByVal doc As Document)
            mDoc = doc
            mFind = New Find(Me)
        End Sub

        Friend ReadOnly Property Doc As Document
            Get
                Return mDoc
            End Get
        End Property

        ' Setting the start past the end moves the end with it, as Word does.
        Public Property Start As Integer
            Get
                Return SelStart
            End Get
            Set(ByVal value As Integer)
                SelStart = Math.Max(0, Math.Min(value, mDoc.StoryLength()))
                If SelEnd < SelStart Then SelEnd = SelStart
            End Set
        End Property

        Public ReadOnly Property Find As Find
            Get
                Return mFind
            End Get
        End Property

        ' Moves the insertion point to the end of the document (in this program it is always there).
        Public Sub EndKey()
            ' This stub takes no arguments and always goes to the end of the document. Word's
            ' EndKey with no arguments moves to the end of the line.
            SelStart = mDoc.StoryLength()
            SelEnd = SelStart
        End Sub

        Public Sub Paste()
            Dim items As New List(Of Block)
            For Each b As Block In mDoc.Application.Clipboard
                items.Add(b.Clone())
            Next
            mDoc.InsertBlocks(SelStart, items)
        End Sub

        Public Sub InsertBreak(ByVal Type As WdBreakType)
            Dim b As New BreakBlock
            b.Type = Type
            mDoc.InsertBlocks(SelStart, New List(Of Block)({b}))
        End Sub

        ' Deletes the selected text; at the end of the document, the empty last paragraph; elsewhere
        ' the character after the insertion point.
        Public Sub Delete()
            Dim s As Slot = mDoc.SlotAt(SelStart)
            If s Is Nothing Then
                If mDoc.Blocks.Count > 0 Then
                    Dim p As ParaBlock = TryCast(mDoc.Blocks(mDoc.Blocks.Count - 1), ParaBlock)
                    If p IsNot Nothing AndAlso p.Part.Text = "" Then mDoc.Blocks.RemoveAt(mDoc.Blocks.Count - 1)
                End If
            ElseIf s.Part IsNot Nothing Then
                Dim offset As Integer = SelStart - s.Start
                Dim count As Integer = Math.Min(Math.Max(SelEnd - SelStart, 1), s.Length - offset)
                If count > 0 Then s.Part.RemoveText(offset, count)
            End If
            SelEnd = SelStart
        End Sub

        Public ReadOnly Property Tables As Tables
            Get
                Dim found As New List(Of Table)
                Dim last As Integer = -1
                For Each s As Slot In mDoc.Layout()
                    If TypeOf mDoc.Blocks(s.BlockIndex) Is TableBlock AndAlso s.BlockIndex <> last Then
                        If s.Start + s.Length >= SelStart AndAlso s.Start <= SelEnd Then
                            found.Add(New Table(DirectCast(mDoc.Blocks(s.BlockIndex), TableBlock)))
                            last = s.BlockIndex
                        End If
                    End If
                Next
                Return New Tables(found)
            End Get
        End Property

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return New InlineShapes(Me)
            End Get
        End Property

        Public ReadOnly Property Sections As Sections
            Get
                Return New Sections(mDoc, mDoc.SectionAt(SelStart), mDoc.SectionAt(SelEnd))
            End Get
        End Property
    End Class

    Public Class Find
        Private mSel As Selection
        Private mReplacement As New Replacement

        Friend Sub New(ByVal sel As Selection)
            mSel = sel
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return mSel.Doc.Application
            End Get
        End Property

        Public ReadOnly Property Replacement As Replacement
            Get
                Return mReplacement
            End Get
        End Property

        Public Property Text As String = ""
        Public Property Forward As Boolean = True
        ''' <summary>
        ''' Forward, Wrap, Format and the Match options other than MatchWildcards are stored but
        ''' never read by Execute: a search always goes forward and wraps. Word honours these
        ''' settings.
        ''' </summary>
        Public Property Wrap As WdFindWrap
        Public Property Format As Boolean
        Public Property MatchFuzzy As Boolean
        Public Property MatchWholeWord As Boolean
        Public Property MatchAllWordForms As Boolean
        Public Property MatchSoundsLike As Boolean
        Public Property MatchWildcards As Boolean

        Public Sub ClearFormatting()
        End Sub

        ' Text is matched without regard to case; with MatchWildcards, * stands for any characters
        ' (as few as fit) and ? for one, and case counts, as in Word.
        Private Function Pattern() As Regex
            If Not MatchWildcards Then Return New Regex(Regex.Escape(Text), RegexOptions.IgnoreCase)
            Dim sb As New StringBuilder
            For Each ch As Char In Text
                If ch = "*"c Then
                    sb.Append("[^" & TextPart.PictureMark & "]*?")
                ElseIf ch = "?"c Then
                    sb.Append(".")
                Else
                    ' Word's other wildcard signs, such as [ ], { }, @ and < >, are escaped here
                    ' and match only themselves literally.
                    sb.Append(Regex.Escape(ch))
                End If
            Next
            Return New Regex(sb.ToString())
        End Function

        ' With Replace:=wdReplaceAll every match in the document is replaced by Replacement.Text;
        ' otherwise the next match from the selection on (wrapping to the start) is selected.
        Public Function Execute(Optional ByVal Replace As Object = Nothing) As Boolean
            Dim re As Regex = Pattern()
            Dim doc As Document = mSel.Doc
            If Replace IsNot Nothing AndAlso CInt(Replace) = WdReplace.wdReplaceAll Then
                Dim found As Boolean = False
                Dim newText As String = mReplacement.Text
                For Each s As Slot In doc.Layout()
                    If s.Part IsNot Nothing AndAlso re.IsMatch(s.Part.Text) Then
                        found = True
                        ' The replacement is inserted literally through a match evaluator, so
                        ' Word's ^ codes such as ^p are not interpreted. A match also never spans
                        ' two paragraphs or cells.
                        s.Part.Text = re.Replace(s.Part.Text, Function(m As Match) newText)
                    End If
                Next
                Return found
            End If
            For pass As Integer = 1 To 2
                For Each s As Slot In doc.Layout()
                    If s.Part Is Nothing Then Continue For
                    Dim from As Integer = 0
                    If pass = 1 Then
                        If s.Start + s.Length < mSel.SelStart Then Continue For
                        from = Math.Max(0, mSel.SelStart - s.Start)
                    End If
                    Dim m As Match = re.Match(s.Part.Text, from)
                    If m.Success Then
                        mSel.SelStart = s.Start + m.Index
                        mSel.SelEnd = mSel.SelStart + m.Length
                        Return True
                    End If
                Next
            Next
            Return False
        End Function
    End Class

    Public Class Replacement
        Public Property Text As String = ""

        Public Sub ClearFormatting()
        End Sub
    End Class

    Public Class Tables
        Private mList As List(Of Table)

        Friend Sub New(ByVal list As List(Of Table))
            mList = list
        End Sub

        Public ReadOnly Property Item(ByVal index As Integer) As Table
            Get
                If index < 1 OrElse index > mList.Count Then Throw New ArgumentOutOfRangeException("index", "The requested member of the collection does not exist.")
                Return mList(index - 1)
            End Get
        End Property
    End Class

    Public Class Table
        Private mData As TableBlock

        Friend Sub New(ByVal data As TableBlock)
            mData = data
        End Sub

        Public Function Cell(ByVal Row As Integer, ByVal Column As Integer) As Cell
            If Row < 1 OrElse Row > mData.Rows.Count OrElse Column < 1 OrElse Column > mData.Rows(Row - 1).Count Then
                Throw New ArgumentOutOfRangeException("Row", "The requested member of the collection does not exist.")
            End If
            Return mData.Rows(Row - 1)(Column - 1)
        End Function

        Public ReadOnly Property Rows As Rows
            Get
                Return New Rows(mData)
            End Get
        End Property
    End Class

    Public Class Rows
        Private mData As TableBlock

        Friend Sub New(ByVal data As TableBlock)
            mData = data
        End Sub

        ' Adds an empty row at the end, shaped like the last row.
        Public Sub Add()
            Dim row As New List(Of Cell)
            For Each c As Cell In mData.Rows(mData.Rows.Count - 1)
                Dim n As New Cell
                n.TopLine = c.TopLine
                n.Span = c.Span
                row.Add(n)
            Next
            mData.Rows.Add(row)
        End Sub
    End Class

    Public Class Cell
        Friend Part As New TextPart
        Friend TopLine As WdLineStyle = WdLineStyle.wdLineStyleSingle
        Friend Span As Integer = 1

        Public ReadOnly Property Range As Range
            Get
                Return New Range(Nothing, Part, Nothing)
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return New Borders(Me)
            End Get
        End Property

        Friend Function Clone() As Cell
            Dim c As New Cell
            c.Part = Part.Clone()
            c.TopLine = TopLine
            c.Span = Span
            Return c
        End Function
    End Class

    Public Class Borders
        Private mCell As Cell

        Friend Sub New(ByVal cell As Cell)
            mCell = cell
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As WdBorderType) As Border
            Get
                ' The index is ignored here: every border asked for is the cell's top line. In
                ' Word each index gives its own border.
                Return New Border(mCell)
            End Get
        End Property
    End Class

    ' The top border of a cell (the only border this program sets).
    Public Class Border
        Private mCell As Cell

        Friend Sub New(ByVal cell As Cell)
            mCell = cell
        End Sub

        Public Property LineStyle As WdLineStyle
            Get
                Return mCell.TopLine
            End Get
            Set(ByVal value As WdLineStyle)
                mCell.TopLine = value
            End Set
        End Property
    End Class

    Public Class InlineShapes
        Private mSel As Selection

        Friend Sub New(ByVal sel As Selection)
            mSel = sel
        End Sub

        ' Puts the picture in place of the selection. The file is read now (it is saved with the
        ' document), since the caller may overwrite or delete it afterwards.
        Public Function AddPicture(ByVal FileName As String, Optional ByVal LinkToFile As Object = Nothing, Optional ByVal SaveWithDocument As Object = Nothing) As InlineShape
            ' LinkToFile and SaveWithDocument are ignored: the picture is always embedded. A file
            ' that cannot be read throws here, as File.ReadAllBytes does.
            Dim shape As New InlineShape
            shape.FileTitle = Path.GetFileName(FileName.Replace("\", "/"))
            shape.Data = File.ReadAllBytes(FileName)
            Try
                Using img As System.Drawing.Image = System.Drawing.Image.FromStream(New MemoryStream(shape.Data))
                    shape.Width = CSng(img.Width * 72 / img.HorizontalResolution)
                    shape.Height = CSng(img.Height * 72 / img.VerticalResolution)
                End Using
            Catch ex As Exception
                ' A picture that can't be read here (an empty metafile) keeps the default size.
            End Try
            Dim doc As Document = mSel.Doc
            Dim s As Slot = doc.SlotAt(mSel.SelStart)
            If s Is Nothing OrElse s.Part Is Nothing Then
                Dim p As New ParaBlock
                p.Part.InsertPicture(0, shape)
                doc.InsertBlocks(mSel.SelStart, New List(Of Block)({p}))
            Else
                Dim offset As Integer = mSel.SelStart - s.Start
                Dim count As Integer = Math.Min(mSel.SelEnd - mSel.SelStart, s.Length - offset)
                If count > 0 Then s.Part.RemoveText(offset, count)
                s.Part.InsertPicture(offset, shape)
                mSel.SelStart = mSel.SelStart + 1
                mSel.SelEnd = mSel.SelStart
            End If
            Return shape
        End Function
    End Class

    ' A picture in the text, sized in points.
    Public Class InlineShape
        Friend FileTitle As String = ""
        Friend Data As Byte()
        Public Property Width As Single = 360
        Public Property Height As Single = 240

        Friend Function Clone() As InlineShape
            Dim s As InlineShape = DirectCast(MemberwiseClone(), InlineShape)
            Return s
        End Function
    End Class

    Public Class Sections
        Private mDoc As Document
        Private mFirst As Integer
        Private mLast As Integer

        Friend Sub New(ByVal doc As Document, ByVal first As Integer, ByVal last As Integer)
            mDoc = doc
            mFirst = first
            mLast = last
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mLast - mFirst + 1
            End Get
        End Property

        Public ReadOnly Property Item(ByVal Index As Integer) As Section
            Get
                If Index < 1 OrElse Index > Count Then Throw New ArgumentOutOfRangeException("Index", "The requested member of the collection does not exist.")
                Return New Section(mDoc.GetSectionInfo(mFirst + Index - 1))
            End Get
        End Property
    End Class

    Public Class Section
        Private mInfo As SectionInfo

        Friend Sub New(ByVal info As SectionInfo)
            mInfo = info
        End Sub

        Public ReadOnly Property Headers As HeadersFooters
            Get
                Return New HeadersFooters(mInfo.Header)
            End Get
        End Property

        Public ReadOnly Property Footers As HeadersFooters
            Get
                Return New HeadersFooters(mInfo.Footer)
            End Get
        End Property
    End Class

    Public Class HeadersFooters
        Private mItem As HeaderFooter

        Friend Sub New(ByVal item As HeaderFooter)
            mItem = item
        End Sub

        ' Only the primary header or footer is kept.
        Default Public ReadOnly Property Item(ByVal Index As WdHeaderFooterIndex) As HeaderFooter
            Get
                Return mItem
            End Get
        End Property
    End Class

    Public Class HeaderFooter
        Private mInfo As SectionInfo
        Private mFont As New Font
        Friend ShowPageNumbers As Boolean
        Friend ShowOnFirstPage As Boolean
        Friend PageNumberAlignment As Integer

        Friend Sub New(ByVal info As SectionInfo)
            mInfo = info
        End Sub

        Public Property LinkToPrevious As Boolean = True

        Public ReadOnly Property PageNumbers As PageNumbers
            Get
                Return New PageNumbers(mInfo, Me)
            End Get
        End Property

        Public ReadOnly Property Range As Range
            Get
                ' Each call returns a new, empty TextPart. Text or font set through a header or
                ' footer range is therefore lost and never written to the HTML, whereas in Word it
                ' becomes the header or footer content.
                Return New Range(Nothing, New TextPart, mFont)
            End Get
        End Property
    End Class

    ' Page numbers of a section: where they show (per header or footer) and how they count (per section).
    Public Class PageNumbers
        Private mInfo As SectionInfo
        Private mOwner As HeaderFooter

        Friend Sub New(ByVal info As SectionInfo, ByVal owner As HeaderFooter)
            mInfo = info
            mOwner = owner
        End Sub

        ' Alignment 0 left, 1 center, 2 right.
        Public Sub Add(ByVal PageNumberAlignment As Integer, ByVal FirstPage As Boolean)
            ' A second call overwrites these settings instead of adding another page number, as
            ' Word does. Alignments other than 1 and 2, including Word's 3 (inside) and 4
            ' (outside), are rendered as left.
            mOwner.ShowPageNumbers = True
            mOwner.PageNumberAlignment = PageNumberAlignment
            mOwner.ShowOnFirstPage = FirstPage
        End Sub

        Public Property RestartNumberingAtSection As Boolean
            Get
                Return mInfo.RestartNumbering
            End Get
            Set(ByVal value As Boolean)
                mInfo.RestartNumbering = value
            End Set
        End Property

        Public Property StartingNumber As Integer
            Get
                Return mInfo.StartingNumber
            End Get
            Set(ByVal value As Integer)
                mInfo.StartingNumber = value
            End Set
        End Property
    End Class

    ' ---- The document's content ----

    Friend Class SectionInfo
        Public Header As HeaderFooter
        Public Footer As HeaderFooter
        Public RestartNumbering As Boolean
        Public StartingNumber As Integer = 1

        Public Sub New()
            Header = New HeaderFooter(Me)
            Footer = New HeaderFooter(Me)
        End Sub
    End Class

    ' Text with inline pictures: each picture stands in the text as one PictureMark.
    Friend Class TextPart
        Public Const PictureMark As Char = ChrW(&HFFFC)
        Public Text As String = ""
        Public Pictures As New List(Of InlineShape)

        Public Function Clone() As TextPart
            Dim t As New TextPart
            t.Text = Text
            For Each p As InlineShape In Pictures
                t.Pictures.Add(p.Clone())
            Next
            Return t
        End Function

        Private Function MarksBefore(ByVal offset As Integer) As Integer
            Dim n As Integer = 0
            For i As Integer = 0 To Math.Min(offset, Text.Length) - 1
                If Text(i) = PictureMark Then n = n + 1
            Next
            Return n
        End Function

        Public Sub RemoveText(ByVal offset As Integer, ByVal count As Integer)
            Dim first As Integer = MarksBefore(offset)
            Dim removed As Integer = MarksBefore(offset + count) - first
            Pictures.RemoveRange(first, removed)
            Text = Text.Remove(offset, count)
        End Sub

        Public Sub InsertPicture(ByVal offset As Integer, ByVal shape As InlineShape)
            Pictures.Insert(MarksBefore(offset), shape)
            Text = Text.Insert(offset, PictureMark)
        End Sub
    End Class

    Friend MustInherit Class Block
        Public MustOverride Function Clone() As Block
    End Class

    Friend Class ParaBlock
        Inherits Block
        Public Part As New TextPart
        Public Heading As Boolean

        Public Overrides Function Clone() As Block
            Dim p As New ParaBlock
            p.Part = Part.Clone()
            p.Heading = Heading
            Return p
        End Function
    End Class

    Friend Class TableBlock
        Inherits Block
        Public Rows As New List(Of List(Of Cell))

        Public Overrides Function Clone() As Block
            Dim t As New TableBlock
            For Each row As List(Of Cell) In Rows
                Dim r As New List(Of Cell)
                For Each c As Cell In row
                    r.Add(c.Clone())
                Next
                t.Rows.Add(r)
            Next
            Return t
        End Function
    End Class

    Friend Class BreakBlock
        Inherits Block
        Public Type As WdBreakType

        Public Overrides Function Clone() As Block
            Dim b As New BreakBlock
            b.Type = Type
            Return b
        End Function
    End Class

    ' One place in the document's positions: a paragraph or cell (Part), or a row end or break.
    Friend Class Slot
        Public BlockIndex As Integer
        Public Part As TextPart
        Public Start As Integer

        Public Sub New(ByVal blockIndex As Integer, ByVal part As TextPart, ByVal start As Integer)
            Me.BlockIndex = blockIndex
            Me.Part = part
            Me.Start = start
        End Sub

        ' The characters before the slot's closing mark.
        Public ReadOnly Property Length As Integer
            Get
                If Part Is Nothing Then Return 0
                Return Part.Text.Length
            End Get
        End Property
    End Class

End Namespace
