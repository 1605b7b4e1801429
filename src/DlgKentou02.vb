Imports CutPlan.basTable
Imports CutPlan.basMain
Imports CutPlan.basWindow

Public Class DlgKentou02


    Private m_hanteityep As Integer
    Private mJyouken As New CDataJyouken02


    ''' <summary>
    ''' Blocks until the dialog closes. The dialog edits a working copy of mdata, and mdata gets the
    ''' edits back through Copy only when the result is OK, so Cancel leaves the caller's object as
    ''' it was.
    ''' </summary>
    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken02)
        m_hanteityep = hanteityep

        mJyouken.Copy(mdata)
        Me.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.OK Then
            mdata.Copy(mJyouken)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' An empty Koubai string keeps the dialog open: the message is shown and no DialogResult
        ' is set.
        With mJyouken
            If .GetKoubai() = "" Then
                AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
                Exit Sub
            End If
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End With
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub DlgKentou02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting SelectedIndex can raise the SelectedIndexChanged handlers, which write the same
        ' index back into mJyouken and refresh Koubai and colors.
        CmbBunrui.SelectedIndex = mJyouken.BunruiIndex
        CmbWakimizu.SelectedIndex = mJyouken.WakimizuIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai)

        ' m_hanteityep must already be set by ShowForm, because it also indexes HanteiTypeTBL for
        ' the window title.
        UcSankouShirasu.ShowUCForm(m_hanteityep)
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou
        SetCtrlColor()
    End Sub

    Private Sub CmbBunrui_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbBunrui.SelectedIndexChanged
        mJyouken.BunruiIndex = CmbBunrui.SelectedIndex
        ' Koubai depends on the combo selections, so its display is refreshed after each change.
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai)
        SetCtrlColor()
    End Sub

    Private Sub CmbWakimizu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbWakimizu.SelectedIndexChanged
        mJyouken.WakimizuIndex = CmbWakimizu.SelectedIndex
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai)
        SetCtrlColor()
    End Sub

    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click

        ' 補正計数の説明画面を表示する
        Dim objRef As New RefKentouKaisetu

        objRef.ShowForm(m_hanteityep)

        objRef.Close()
        objRef.Dispose()

    End Sub
    ''' <summary>
    ''' Passes both current indices to UcSankouShirasu, and is called on load and after each combo
    ''' change so the colors stay in step.
    ''' </summary>
    Private Sub SetCtrlColor()

        UcSankouShirasu.SetSelectColor(mJyouken.BunruiIndex, mJyouken.WakimizuIndex)

    End Sub

End Class
