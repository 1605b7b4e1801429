''' <summary>
''' 検討項目の解説ダイアログ: the explanation of one check type, opened by the dialogs' 解説 button.
''' </summary>
Public Class RefKentouKaisetu

    Public Sub ShowForm(ByVal hanteitype As Integer)
        Me.Text = "解説 - " & HanteiTypeTBL(hanteitype).HanteiMeisyou
        LblKaisetu.Text = HanteiTypeTBL(hanteitype).HanteiMeisyou
        Me.ShowDialog()
    End Sub

End Class
