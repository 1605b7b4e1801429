' Lets the user pick one of three books and edit two text fields, all against a private copy of
' the caller's data. OpenForm copies the data, attaches the form to its MDI parent and shows it
' hidden. The Load handler then fills arrays indexed 1 to 3, wires the click and check handlers,
' applies the stored selection and only then makes the form visible. Clicking a check button,
' shape or picture leads to CheckBookSelection, which restyles the controls, stores the index and
' refreshes MainPanel's flow buttons. Text edits write straight into the copy, and IsChangedData
' compares that copy with the caller's data.
Imports DevExpress.XtraEditors


Public Class frmBook

    Implements IChildForm

    Private WithEvents TitleBarEvent As New UCTitlebar
    'データ本体
    Private mDataMain As New CDataMain
    '
    Dim BookPanel(3) As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Dim BookPic(3) As PictureBox
    Dim BookCheckBox(3) As CheckButton
    'フォーム終了処理
    Private Sub CloseForm() Implements IChildForm.CloseForm
        Me.Close()
        mDataMain = Nothing

    End Sub
    'フォーム初期処理
    Private Sub OpenForm(ByVal ObjmForm As IMainForm, ByVal theDataMain As CDataMain) Implements IChildForm.OpenForm
        'データコピー
        Dim wkData As New CDataMain
        ' Because edits go to this copy, the caller's object is untouched; changes are detected
        ' only by comparing against it in IsChangedData.
        wkData.Copy(theDataMain)
        mDataMain = wkData
        'フォームオープン
        Me.MdiParent = ObjmForm
        ' The form is shown hidden so Load can run first; Load sets Visible to True once the
        ' controls hold the stored values.
        Me.Visible = False
        Me.Show()

    End Sub

    Private Function GetDataMain() As CDataMain Implements IChildForm.GetDataMain
        Return mDataMain

    End Function
    'データを変更されているかチェックする
    Private Function IsChangedData(ByVal theDataMain As CDataMain) As Boolean Implements IChildForm.IsChangedData
        ' True means CheckModify found the copy differs from the given data.
        If mDataMain.CheckModify(theDataMain) Then
            IsChangedData = True
        Else
            IsChangedData = False
        End If
    End Function
    Private Sub frmBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = 0
        Me.Left = 0
        SetDefaultFormSize(Me)
        UcTitlebar1.Width = Me.Width
        UcTitlebar1.setTitle("基準書の選択")

        BookPanel(1) = RectangleShape1
        BookPanel(2) = RectangleShape2
        BookPanel(3) = RectangleShape3

        BookPic(1) = PicBook1
        BookPic(2) = PicBook2
        BookPic(3) = PicBook3

        AddHandler RectangleShape1.Click, AddressOf Booktype_Click
        AddHandler RectangleShape2.Click, AddressOf Booktype_Click
        AddHandler RectangleShape3.Click, AddressOf Booktype_Click
        AddHandler PicBook1.Click, AddressOf Booktype_Click
        AddHandler PicBook2.Click, AddressOf Booktype_Click
        AddHandler PicBook3.Click, AddressOf Booktype_Click

        InitControlChSelectBook(ChkSelectBook1, 1)
        InitControlChSelectBook(ChkSelectBook2, 2)
        InitControlChSelectBook(ChkSelectBook3, 3)
        ' A stored index of -1 returns early, leaving every button and panel in its designer
        ' state. Setting the two texts below raises TextChanged, which writes the same values back
        ' into the copy.
        CheckBookSelection(mDataMain.SelectBookIndex)
        TextGyoumumei.Text = mDataMain.Gyoumumei
        TextBikou.Text = mDataMain.Bikou
        Me.Visible = True


    End Sub

    Private Sub InitControlChSelectBook(ByVal control As CheckButton, ByVal controlIndex As Integer)


        Me.BookCheckBox(controlIndex) = control

        ' The lambda captures controlIndex, so each button reports its own number. CheckedChanged
        ' fires on both checking and unchecking, and either way that book becomes the selection.
        AddHandler control.CheckedChanged, Sub(sender, e) CheckBookSelection(controlIndex)


    End Sub

    Private Sub CheckBookSelection(ByVal index As Integer)
        If index = -1 Then
            Return
        End If

      
        ' Count is 4 for these arrays, so i runs 1 to 3 and skips the empty slot 0.
        For i As Integer = 1 To Me.BookCheckBox.Count - 1
            Me.BookCheckBox(i).Image = Nothing
            Me.BookCheckBox(i).ForeColor = Color.Black
            Me.BookCheckBox(i).Text = "未選択"
        Next


        Me.BookCheckBox(index).Image = My.Resources.チェック4
        Me.BookCheckBox(index).ForeColor = Color.Green
        Me.BookCheckBox(index).Text = "選択"


        ' Styling comes first, then the index is stored, so SetFlowButton reads the new selection.
        ChangeBookSelection(index)
        mDataMain.SelectBookIndex = index
        MainPanel.SetFlowButton(mDataMain)
    End Sub

    Private Sub ChangeBookSelection(ByVal index As Integer)


        ' Only the unselected panels are reset here; the chosen panel is styled after the loop.
        For i As Integer = 1 To Me.BookPanel.Count - 1
            If i <> index Then

                Me.BookPanel(i).BackColor = Color.FromKnownColor(KnownColor.Control)
                Me.BookPanel(i).BorderWidth = 1
                Me.BookPanel(i).BorderColor = Color.Black

            End If
        Next

        Me.BookPanel(index).BackColor = BOOK_SELECT_BACKCOLOR
        Me.BookPanel(index).BorderWidth = 3
        Me.BookPanel(index).BorderColor = Color.DarkRed

        Me.Lbl1_1.BackColor = Color.FromKnownColor(KnownColor.Control)
        Me.Lbl1_2.BackColor = Color.FromKnownColor(KnownColor.Control)
        Me.Lbl1_3.BackColor = Color.FromKnownColor(KnownColor.Control)

        Me.Lbl2_1.BackColor = Color.FromKnownColor(KnownColor.Control)
        Me.Lbl2_2.BackColor = Color.FromKnownColor(KnownColor.Control)
        Me.Lbl2_3.BackColor = Color.FromKnownColor(KnownColor.Control)


        Me.Lbl3_1.BackColor = Color.FromKnownColor(KnownColor.Control)
        Me.Lbl3_2.BackColor = Color.FromKnownColor(KnownColor.Control)
        Me.Lbl3_3.BackColor = Color.FromKnownColor(KnownColor.Control)
        ' The three labels of the chosen book take the panel's highlight color; for example, index
        ' 2 colors Lbl2_1 to Lbl2_3, while the other labels keep Control.
        Select Case index
            Case 1
                Me.Lbl1_1.BackColor = Me.BookPanel(index).BackColor
                Me.Lbl1_2.BackColor = Me.BookPanel(index).BackColor
                Me.Lbl1_3.BackColor = Me.BookPanel(index).BackColor
            Case 2
                Me.Lbl2_1.BackColor = Me.BookPanel(index).BackColor
                Me.Lbl2_2.BackColor = Me.BookPanel(index).BackColor
                Me.Lbl2_3.BackColor = Me.BookPanel(index).BackColor
            Case 3
                Me.Lbl3_1.BackColor = Me.BookPanel(index).BackColor
                Me.Lbl3_2.BackColor = Me.BookPanel(index).BackColor
                Me.Lbl3_3.BackColor = Me.BookPanel(index).BackColor
        End Select

    End Sub
    Private Sub Booktype_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Tag is read late-bound and converted to Integer, so each shape and picture needs its
        ' book number 1 to 3 in Tag.
        ChangeBookSelection(sender.tag)
        CheckBookSelection(sender.tag)
    End Sub
   

    Private Sub TitleBarEvent_UpdateEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleBarEvent.UpdateEvent, UcTitlebar1.UpdateEvent


    End Sub

    Private Sub TitleBarEvent_CancelEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleBarEvent.CancelEvent, UcTitlebar1.CancelEvent

    End Sub

    Private Sub TextBikou_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBikou.TextChanged
        ' Each keystroke updates the copy, so IsChangedData reflects edits at once.
        mDataMain.Bikou = TextBikou.Text

    End Sub

    Private Sub TextGyoumumei_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextGyoumumei.TextChanged
        mDataMain.Gyoumumei = TextGyoumumei.Text
    End Sub
End Class
