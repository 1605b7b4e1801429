' Edits one CDataJyouken06 condition set in a modal dialog. ShowForm copies the caller's data into
' a private working copy, and Load fills the controls from that copy. The two combo-box handlers
' write each new choice back into the copy, refresh the slope text and recolour the SprdMasado
' grid. The copy is written back to the caller only after OK passes its check, so Cancel or
' closing the window leaves the caller's data as it was.
Imports CutPlan.basTable

Public Class DlgKentou06

    Private m_hanteityep As Integer
    ''' <summary>
    ''' Working copy edited by the controls, so the caller's object is changed only on OK.
    ''' </summary>
    Private mJyouken As New CDataJyouken06

    ''' <summary>
    ''' True only while Load sets the controls, so the category handler does not rebuild the height
    ''' list or overwrite the stored indices during that time.
    ''' </summary>
    Private IsLoad As Boolean

    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken06)

        Me.m_hanteityep = hanteityep
        Me.mJyouken.Copy(mdata)
        Me.ShowDialog()
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            mdata.Copy(Me.mJyouken)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim Keisu As Double = DBLNULL

        ' An empty slope string is treated as incomplete input, and the dialog stays open.
        If Me.mJyouken.GetKoubai(Keisu) = "" Then
            AppMessageBox("未入力のデータがあります。確認してください。", vbInformation)
            Exit Sub
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DlgKentou06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        IsLoad = True
        ' 基本項目を初期化する
        Me.CmbKubun.SelectedIndex = Me.mJyouken.KubunIndex

        ' 切土高コントロールを初期化する
        SetCtrlCmbKirido(Me.mJyouken.KubunIndex)
        ' This must follow SetCtrlCmbKirido, because that call clears the items. The stored height
        ' index is restored against the list built for the stored category.
        Me.CmbKirido.SelectedIndex = Me.mJyouken.KiridoIndex

        'のり面勾配を初期化する
        Me.UcKoubai.SetKoubaiString(Me.mJyouken.GetKoubai(DBLNULL))

        ' The caption comes from the judgement-type table entry at m_hanteityep.
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou
        IsLoad = False

    End Sub

    ''' <summary>
    ''' Category 0 lists 3 height ranges, 1 lists 4 and 2 lists 5, each extending the one before.
    ''' Category 3 lists 3 ranges with other bounds, and any other index leaves the list empty.
    ''' </summary>
    Private Sub SetCtrlCmbKirido(ByVal index As Integer)

        Me.CmbKirido.Properties.Items.Clear()
        ' The list starts with no selection. The category handler then stores this -1 as
        ' KiridoIndex, so changing category clears the height choice until the user picks again.
        Me.CmbKirido.SelectedIndex = -1

        Select Case index
            Case 0
                CmbKirido.Properties.Items.Add(" 0 ～ 10")
                CmbKirido.Properties.Items.Add("10 ～ 20")
                CmbKirido.Properties.Items.Add("20 ～ 30")

            Case 1
                CmbKirido.Properties.Items.Add(" 0 ～ 10")
                CmbKirido.Properties.Items.Add("10 ～ 20")
                CmbKirido.Properties.Items.Add("20 ～ 30")
                CmbKirido.Properties.Items.Add("30 ～ 50")

            Case 2
                CmbKirido.Properties.Items.Add(" 0 ～ 10")
                CmbKirido.Properties.Items.Add("10 ～ 20")
                CmbKirido.Properties.Items.Add("20 ～ 30")
                CmbKirido.Properties.Items.Add("30 ～ 50")
                CmbKirido.Properties.Items.Add("50 ～")

            Case 3
                CmbKirido.Properties.Items.Add(" 0 ～ 10")
                CmbKirido.Properties.Items.Add("10 ～ 30")
                CmbKirido.Properties.Items.Add("30 ～")
        End Select

    End Sub

    Private Sub CmbKubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles CmbKubun.SelectedIndexChanged

        ' Handler work is skipped while Load sets the controls.
        If IsLoad Then
            Exit Sub
        End If

        ' 情報を保存する
        Me.mJyouken.KubunIndex = CmbKubun.SelectedIndex

        ' 切土高コントロールを更新する
        Call SetCtrlCmbKirido(Me.mJyouken.KubunIndex)

        ' 情報を保存する
        Me.mJyouken.KiridoIndex = CmbKirido.SelectedIndex

        ' のり面勾配を変更する
        Me.UcKoubai.SetKoubaiString(Me.mJyouken.GetKoubai(DBLNULL))

        ' コントロールの色を設定する
        Call SetCtrlColor()

    End Sub

    Private Sub CmbKirido_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles CmbKirido.SelectedIndexChanged

        ' 情報を保存する
        Me.mJyouken.KiridoIndex = CmbKirido.SelectedIndex

        ' のり面勾配を変更する
        Me.UcKoubai.SetKoubaiString(Me.mJyouken.GetKoubai(DBLNULL))

        ' コントロールの色を設定する
        Call SetCtrlColor()

    End Sub

    ''' <summary>
    ''' Grid rows are offset by 2 and category cells use columns 1–6. For example, row=3 highlights
    ''' sheet row 5 in columns 1–6, and also column 1 of rows 3, 6 and 7.
    ''' </summary>
    Private Sub SelectKubun(ByVal row As Integer)

        With Me.SprdMasado

            ' Clears every earlier category highlight from row 2 and column 1 to the end before
            ' painting the new one.
            .Sheets(0).Cells(2, 1, .Sheets(0).RowCount - 1, .Sheets(0).ColumnCount - 1).BackColor = Color.White

            .Sheets(0).Cells(row + 2, 1, row + 2, 6).BackColor = SPREAD_BACKCOLOR_SELECT

            If 2 <= row And row <= 3 Then
                .Sheets(0).Cells(3, 1, 3, 1).BackColor = SPREAD_BACKCOLOR_SELECT
                If row = 3 Then
                    .Sheets(0).Cells(6, 1, 6, 1).BackColor = SPREAD_BACKCOLOR_SELECT
                    .Sheets(0).Cells(7, 1, 7, 1).BackColor = SPREAD_BACKCOLOR_SELECT
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Height cells start at column 7, so kiridoIndex 0 maps to column 7. For category 3 (sheet row
    ''' 5), index 1 also paints column 8 and index 2 paints columns 9 and 10.
    ''' </summary>
    Private Sub SelectKirido(ByVal kubunIndex As Integer, ByVal kiridoIndex As Integer)

        With Me.SprdMasado

            .Sheets(0).Cells(2, 7, .Sheets(0).RowCount - 1, .Sheets(0).ColumnCount - 1).BackColor = Color.White

            .Sheets(0).Cells(kubunIndex + 2, kiridoIndex + 7, kubunIndex + 2, kiridoIndex + 7).BackColor = SPREAD_BACKCOLOR_SELECT
            If kubunIndex = 3 Then
                If kiridoIndex = 1 Then
                    .Sheets(0).Cells(kubunIndex + 2, 8, kubunIndex + 2, 8).BackColor = SPREAD_BACKCOLOR_SELECT
                End If
                If kiridoIndex = 2 Then
                    .Sheets(0).Cells(kubunIndex + 2, 10, kubunIndex + 2, 10).BackColor = SPREAD_BACKCOLOR_SELECT
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Both highlights are skipped while an index is -1. The height highlight needs both indices,
    ''' because its row comes from the category.
    ''' </summary>
    Private Sub SetCtrlColor()

        If Me.mJyouken.KubunIndex <> -1 Then
            SelectKubun(Me.mJyouken.KubunIndex)
        End If

        If Not (Me.mJyouken.KubunIndex = -1) And Not (Me.mJyouken.KiridoIndex = -1) Then
            SelectKirido(Me.mJyouken.KubunIndex, Me.mJyouken.KiridoIndex)
        End If

    End Sub

    ''' <summary>
    ''' The explanation form for the same judgement type is shown, then closed and disposed once it
    ''' returns.
    ''' </summary>
    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click
        Dim refform As New RefKentouKaisetu
        refform.ShowForm(Me.m_hanteityep)
        refform.Close()
        refform.Dispose()
    End Sub

    Private Sub SprdMasado_CellClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles SprdMasado.CellClick
    End Sub

End Class
