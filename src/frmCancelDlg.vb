''' <summary>
''' 中止ダイアログ: shows the page that the report worker has reached, and its 中止 button cancels the worker.
''' </summary>
Public Class frmCancelDlg
    Private WithEvents mWorker As System.ComponentModel.BackgroundWorker

    Public Sub ShowForm(ByVal owner As Form, ByVal worker As System.ComponentModel.BackgroundWorker)
        mWorker = worker
        BtnCancel.Enabled = True
        Me.Show(owner)
    End Sub

    Private Sub mWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles mWorker.ProgressChanged
        LblProgress.Text = e.ProgressPercentage & " ページ目を出力しています。"
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        BtnCancel.Enabled = False
        mWorker.CancelAsync()
    End Sub

End Class
