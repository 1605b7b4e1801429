' Shows a fixed slope range for a judgement type in a modal dialog and returns it through ByRef
' parameters. ShowForm fills both outputs before the dialog opens, and the Load handler shows the
' stored range. The caller therefore gets the same values whether the user presses OK or Cancel.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors

Public Class DlgKentou04
    Private m_hanteityep As Integer
    Private m_Koubai As String

    Public Sub ShowForm(ByVal hanteityep As Integer, ByRef koubai As String, ByRef minkoubai As Double)

        m_hanteityep = hanteityep

        ' This must be set before ShowDialog, because the Load handler reads m_Koubai to fill
        ' UcKoubaiBox.
        m_Koubai = "1：1.0～1：1.5"
        ' The larger figure of the fixed range above, as the other checks take it.
        minkoubai = 1.5

        Me.ShowDialog()

        ' This is assigned whatever the DialogResult is, so a cancelled dialog still returns the
        ' fixed range.
        koubai = m_Koubai

    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DlgKentou04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 判定タイプ表示
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou

        Me.UcSankouShirasu.ShowUCForm(m_hanteityep)
        Me.UcKoubaiBox.SetKoubaiString(m_Koubai)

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

        ' Both arguments stay 0 because this dialog has no selection for the highlight to follow.
        Me.UcSankouShirasu.SetSelectColor(0, 0)
    End Sub
End Class
