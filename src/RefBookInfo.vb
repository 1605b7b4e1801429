''' <summary>
''' 基準書の解説ダイアログ: the 解説 window, showing where the standard slope table (0) or the detailed
''' check items (1) of the selected book come from.
''' </summary>
Public Class RefBookInfo
    Inherits RefKentouKaisetu

    Public Overloads Sub ShowForm(ByVal infoindex As Integer, ByVal bookIndex As Integer)
        Me.Text = "解説 - " & IIf(infoindex = 0, "標準のり面勾配", "詳細検討項目")
        LblKaisetu.Text = GetBookName(bookIndex) & vbCrLf & GetKyoukaiName(bookIndex)
        Me.ShowDialog()
    End Sub

End Class
