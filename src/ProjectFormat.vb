''' <summary>
''' The number formats that the data classes and the report pass to Format().
''' </summary>
Public Class ProjectFormat
    '勾配 (1：1.0)
    Public ReadOnly Property Koubai() As String = "0.0"
    '切土高 (50～, 4.4)
    Public ReadOnly Property Kiridodaka() As String = "0.#"
    'α′ (0.1度単位)
    Public ReadOnly Property Alpha() As String = "0.0"
    '弾性波速度 (1.70 km/sec)
    Public ReadOnly Property danseihasokudo() As String = "0.00"
    '亀裂係数 (0.85)
    Public ReadOnly Property KiretuKeisuu() As String = "0.00"
End Class
