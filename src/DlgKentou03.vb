' Edits a working copy of a CDataJyouken03 condition in a modal dialog and writes it back to the
' caller's object only when the dialog closes with OK. Choosing an item in the combo box stores
' its index in the copy, then refreshes the slope string control and the highlight colour of the
' reference control. OK is refused while the copy yields an empty slope string. ShowForm must set
' the type and the copy before ShowDialog, because the Load handler reads both.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
 
Public Class DlgKentou03
    Private m_hanteityep As Integer
    Private mJyouken As New CDataJyouken03


    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken03)

        m_hanteityep = hanteityep

        ' Edits go to a copy, so Cancel or closing the window leaves the caller's data untouched.
        Me.mJyouken.Copy(mdata)
        Me.ShowDialog()

        ' The result is OK only after OK_Button_Click has passed its check, so only checked edits
        ' are copied back.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            mdata.Copy(Me.mJyouken)
        End If


    End Sub

    ''' <summary>
    ''' Keeps the dialog open while the slope string from the current selection is empty, so the
    ''' caller never gets an incomplete condition.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' 入力チェック
        If mJyouken.GetKoubai(DBLNULL) = "" Then
            AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Return
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DlgKentou03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting SelectedIndex here can raise SelectedIndexChanged, which writes the same index
        ' back and refreshes the same controls.
        Me.CmbWakimizu.SelectedIndex = mJyouken.WakimizuIndex
        Me.UcKoubai.SetKoubaiString(mJyouken.GetKoubai(DBLNULL))
        Me.UcSankouShirasu.ShowUCForm(m_hanteityep)

        ' 判定タイプ表示
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou

        SetCtrlColor()
    End Sub

    Private Sub CmbWakimizu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbWakimizu.SelectedIndexChanged
        mJyouken.WakimizuIndex = Me.CmbWakimizu.SelectedIndex
        Me.UcKoubai.SetKoubaiString(mJyouken.GetKoubai(DBLNULL))
        SetCtrlColor()
    End Sub

    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click
        Dim dlg As New RefKentouKaisetu
        dlg.ShowForm(m_hanteityep)
        dlg.Close()
        dlg.Dispose()
    End Sub

    ''' <summary>
    ''' コントロールの色を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCtrlColor()

        ' The first argument stays 0, and the second follows WakimizuIndex, so the highlight
        ' tracks the combo selection.
        Me.UcSankouShirasu.SetSelectColor(0, Me.mJyouken.WakimizuIndex)
    End Sub
End Class
