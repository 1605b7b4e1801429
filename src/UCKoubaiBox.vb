''' <summary>
''' Shows the slope that a detailed check gives (e.g. 1：1.2～).
''' </summary>
Public Class UCKoubaiBox

    Public Sub SetKoubaiString(ByVal koubai As String)
        LblKoubai.Text = koubai
    End Sub

End Class
