''' <summary>
''' Edits a working copy of a CDataJyouken07 condition set through three combo boxes, and writes the
''' copy back to the caller's object only when the dialog closes with OK. Each combo change stores
''' its index into the copy. SetCtrlColor then enables and recolors the two spreadsheet grids, and
''' setImageData redraws the graph. Kubun and Kirido changes also refresh the slope control from
''' GetKoubai. The IsLoad flag makes the change handlers return early while Load fills the combos,
''' so Load runs the color and graph refresh itself, once, at the end.
''' </summary>
Public Class DlgKentou07

    '判定タイプ
    Private m_hanteityep As Integer
    '------------------------------------------------------------------------------
    '蛇紋岩類 検討条件用変数
    '------------------------------------------------------------------------------
    Private mJyouken As New CDataJyouken07
    ''' <summary>
    ''' True only while the Load handler runs; the three SelectedIndexChanged handlers return at
    ''' once while it is set, so filling the combos does not trigger writes and redraws.
    ''' </summary>
    Private IsLoad As Boolean

    ''' <summary>
    ''' The caller's object is copied in before showing, so edits made while the dialog is open stay
    ''' in mJyouken; ShowDialog blocks until the form closes.
    ''' </summary>
    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken07)
        m_hanteityep = hanteityep
        'データ
        mJyouken.Copy(mdata)

        Me.ShowDialog()


        ' Cancel, or closing the form any other way, leaves mdata unchanged.
        If Me.DialogResult = DialogResult.OK Then
            mdata.Copy(mJyouken)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' OK is refused while GetKoubai returns an empty string; the dialog stays open and
        ' DialogResult is not set to OK.
        If mJyouken.GetKoubai() = "" Then
            basMain.AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' キャンセル
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' グラフ描画
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setImageData()

        ' Each call builds a new bitmap, so the previous one is disposed before it is replaced.
        If Me.PicGraph.Image IsNot Nothing Then
            Me.PicGraph.Image.Dispose()
            Me.PicGraph.Image = Nothing
        End If

        ' Only KubunIndex and KiridoIndex feed the drawing, not HenriIndex. The returned file is
        ' read fully into memory before DeleteMetafile is called, so the bitmap is built from the
        ' in-memory bytes rather than from the file.
        Dim fPath As String = DrawMetaFile_07(0.76, mJyouken.KubunIndex, mJyouken.KiridoIndex)
        Dim ms As New System.IO.MemoryStream(System.IO.File.ReadAllBytes(fPath))
        Me.PicGraph.Image = System.Drawing.Bitmap.FromStream(ms)
        DeleteMetafile()
    End Sub

    Private Sub DlgKentou07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        IsLoad = True

        ' These assignments run while IsLoad is True, so the change handlers they fire exit
        ' without touching mJyouken.
        Me.CmbHenri.SelectedIndex = mJyouken.HenriIndex
        '区分
        Me.CmbKubun.SelectedIndex = mJyouken.KubunIndex
        '切土の高さ
        Me.CmbKirido.SelectedIndex = mJyouken.KiridoIndex


        '勾配を設定
        Me.UcKoubai.SetKoubaiString(mJyouken.GetKoubai)
        ' The window title comes from the table entry for the judgement type passed to ShowForm.
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou


        SetCtrlColor()
   
        setImageData()

        IsLoad = False
    End Sub
    ''' <summary>
    ''' 片理の発達状況
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmbHenri_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbHenri.SelectedIndexChanged
        If IsLoad Then
            Exit Sub
        End If


        ' Unlike the Kubun and Kirido handlers, this one does not refresh the slope string.
        mJyouken.HenriIndex = Me.CmbHenri.SelectedIndex

        SetCtrlColor()
        setImageData()


    End Sub
    ''' <summary>
    ''' 岩質区分
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmbKubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKubun.SelectedIndexChanged
        If IsLoad Then
            Exit Sub
        End If

        mJyouken.KubunIndex = Me.CmbKubun.SelectedIndex
        Me.UcKoubai.SetKoubaiString(mJyouken.GetKoubai)
        SetCtrlColor()

        setImageData()


    End Sub
    ''' <summary>
    ''' 切土の高さ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmbKirido_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKirido.SelectedIndexChanged
        If IsLoad Then
            Exit Sub
        End If
        mJyouken.KiridoIndex = Me.CmbKirido.SelectedIndex
        Me.UcKoubai.SetKoubaiString(mJyouken.GetKoubai)
        SetCtrlColor()

        setImageData()
    End Sub

    ''' <summary>
    ''' Clears the data area (rows from 2, columns from 1) of both grids to white, then highlights
    ''' one row in the grid that matches henri. Any henri other than 0 takes the second branch.
    ''' </summary>
    Private Sub SelectKubun(ByVal row As Integer, ByVal henri As Integer)

        If henri = 0 Then
            '塊状
            Me.SprdKai.Sheets(0).Cells(2, 1, Me.SprdKai.Sheets(0).RowCount - 1, Me.SprdKai.Sheets(0).ColumnCount - 1).BackColor = Color.White
            ' Data rows start at sheet row 2, so row is offset by 2. Example: henri 0 and row 2
            ' highlight sheet row 4, plus cell (3,2) of SprdKai.
            Me.SprdKai.Sheets(0).Cells(row + 2, 0, row + 2, Me.SprdKai.Sheets(0).ColumnCount - 1).BackColor = SPREAD_BACKCOLOR_SELECT
            If row = 2 Then

                Me.SprdKai.Sheets(0).Cells(3, 2, 3, 2).BackColor = SPREAD_BACKCOLOR_SELECT

            End If
            '全てのブロック
            Me.SprdHen.Sheets(0).Cells(2, 1, Me.SprdHen.Sheets(0).RowCount - 1, Me.SprdHen.Sheets(0).ColumnCount - 1).BackColor = Color.White

        Else
            '片状
            Me.SprdKai.Sheets(0).Cells(2, 1, Me.SprdKai.Sheets(0).RowCount - 1, Me.SprdKai.Sheets(0).ColumnCount - 1).BackColor = Color.White
            Me.SprdHen.Sheets(0).Cells(2, 1, Me.SprdHen.Sheets(0).RowCount - 1, Me.SprdHen.Sheets(0).ColumnCount - 1).BackColor = Color.White

            ' Example: henri 1 and row 1 highlight sheet row 3, plus cells (2,2) and (2,3) of
            ' SprdHen.
            Me.SprdHen.Sheets(0).Cells(row + 2, 0, row + 2, Me.SprdHen.Sheets(0).ColumnCount - 1).BackColor = SPREAD_BACKCOLOR_SELECT
            If row = 1 Or row = 2 Then

                Me.SprdHen.Sheets(0).Cells(row + 1, 2, row + 1, 2).BackColor = SPREAD_BACKCOLOR_SELECT
                Me.SprdHen.Sheets(0).Cells(row + 1, 3, row + 1, 3).BackColor = SPREAD_BACKCOLOR_SELECT
            End If


        End If

    End Sub

    ''' <summary>
    ''' Index 0 enables SprdKai, gives its column 0 and row 1 the header color and locks its text
    ''' black, while SprdHen is disabled and greyed. Index 1 does the reverse. Any other value,
    ''' including -1 for no selection, disables and greys both grids.
    ''' </summary>
    Private Sub SetCtrlSprd(ByVal index As Integer)
        If index = 0 Then
            '-------------------------------------------------------------
            '塊状を選択
            Me.SprdKai.Enabled = True
            Me.SprdHen.Enabled = False
            '-------------------------------------------------------------
            '岩の見かけ＝塊状
            Me.SprdKai.Sheets(0).Cells(0, 0, Me.SprdKai.Sheets(0).RowCount - 1, 0).BackColor = SPREAD_HEADERCOLOR
            Me.SprdKai.Sheets(0).Cells(1, 0, 1, Me.SprdKai.Sheets(0).ColumnCount - 1).BackColor = SPREAD_HEADERCOLOR
            Me.SprdKai.ActiveSheet.LockForeColor = Color.Black
            '-------------------------------------------------------------
            '岩の見かけ＝片状
            Me.SprdHen.Sheets(0).Cells(0, 0, Me.SprdKai.Sheets(0).RowCount - 1, 0).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdHen.Sheets(0).Cells(1, 0, 1, Me.SprdKai.Sheets(0).ColumnCount - 1).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdHen.ActiveSheet.LockForeColor = Color.Gray
        ElseIf index = 1 Then
            '-------------------------------------------------------------
            '片状を選択
            Me.SprdKai.Enabled = False
            Me.SprdHen.Enabled = True
            '-------------------------------------------------------------
            '岩の見かけ＝塊状
            Me.SprdKai.Sheets(0).Cells(0, 0, Me.SprdKai.Sheets(0).RowCount - 1, 0).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdKai.Sheets(0).Cells(1, 0, 1, Me.SprdKai.Sheets(0).ColumnCount - 1).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdKai.ActiveSheet.LockForeColor = Color.Gray
            '-------------------------------------------------------------
            '岩の見かけ＝片状
            Me.SprdHen.Sheets(0).Cells(0, 0, Me.SprdKai.Sheets(0).RowCount - 1, 0).BackColor = SPREAD_HEADERCOLOR
            Me.SprdHen.Sheets(0).Cells(1, 0, 1, Me.SprdKai.Sheets(0).ColumnCount - 1).BackColor = SPREAD_HEADERCOLOR
            Me.SprdHen.ActiveSheet.LockForeColor = Color.Black
        Else
            '-------------------------------------------------------------
            '未選択
            Me.SprdKai.Enabled = False
            Me.SprdHen.Enabled = False
            '-------------------------------------------------------------
            '岩の見かけ＝塊状
            Me.SprdKai.Sheets(0).Cells(0, 0, Me.SprdKai.Sheets(0).RowCount - 1, 0).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdKai.Sheets(0).Cells(1, 0, 1, Me.SprdKai.Sheets(0).ColumnCount - 1).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdKai.ActiveSheet.LockForeColor = Color.Gray
            '-------------------------------------------------------------
            '岩の見かけ＝片状
            Me.SprdHen.Sheets(0).Cells(0, 0, Me.SprdKai.Sheets(0).RowCount - 1, 0).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdHen.Sheets(0).Cells(1, 0, 1, Me.SprdKai.Sheets(0).ColumnCount - 1).BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.SprdHen.ActiveSheet.LockForeColor = Color.Gray
        End If
    End Sub
    ''' <summary>
    ''' The enable and grey state is set on every call. The row highlight is added only when both
    ''' Henri and Kubun have a selection.
    ''' </summary>
    Private Sub SetCtrlColor()
        '----------------------------------------------------
        '塊状と片状の選択状態を設定
        SetCtrlSprd(mJyouken.HenriIndex)

        ' -1 is the ComboBox SelectedIndex for no selection; since = binds tighter than Not in VB,
        ' each test reads Not (index = -1).
        If Not mJyouken.HenriIndex = -1 And Not mJyouken.KubunIndex = -1 Then
            '----------------------------------------------------
            '選択色を変える
            Me.SelectKubun(mJyouken.KubunIndex, mJyouken.HenriIndex)
        End If

    End Sub

    Private Sub SBtnKaisetu_Click(sender As Object, e As EventArgs) Handles SBtnKaisetu.Click

        ' The explanation form gets the same judgement type; it is closed and disposed as soon as
        ' its ShowForm returns.
        Dim fromKS As New RefKentouKaisetu
        fromKS.ShowForm(m_hanteityep)
        fromKS.Close()
        fromKS.Dispose()
    End Sub
End Class
