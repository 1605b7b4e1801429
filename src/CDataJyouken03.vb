''' <summary>
''' Holds one spring-water index, starting at -1 for unselected, and derives an evaluation sentence,
''' a condition label and a gradient from it.
''' </summary>
<Serializable()> Public Class CDataJyouken03
    Private m_WakimizuIndex As Integer
    Sub InitData()
        m_WakimizuIndex = -1
    End Sub
    Public Sub New()
        InitData()
    End Sub
    Sub Copy(ByVal vData As CDataJyouken03)
        m_WakimizuIndex = vData.WakimizuIndex
    End Sub
    Function CheckModify(ByVal vData As CDataJyouken03) As Boolean
        CheckModify = False
        If (m_WakimizuIndex <> vData.WakimizuIndex) Then
            CheckModify = True
            Exit Function
        End If
    End Function
    '
    '　プロパティ定義
    '
    Public Property WakimizuIndex() As Integer
        Get
            Return m_WakimizuIndex
        End Get
        Set(ByVal Value As Integer)
            m_WakimizuIndex = Value
        End Set
    End Property
    ''' <summary>
    ''' Uses If/Else, so -1 and any value other than 0 give the second sentence, whereas GetKoubai
    ''' returns nothing for -1.
    ''' </summary>
    Public ReadOnly Property hyoukaString() As String
        Get
            hyoukaString = ""
            If m_WakimizuIndex = 0 Then
                hyoukaString = "湧水が確認できることから、切土勾配は1：0.5程度と評価できる。"
            Else
                hyoukaString = "湧水が認められないことから、切土勾配は1：0.5以下と評価できる。"
            End If
        End Get
    End Property
    Public Function GetJyouken() As String
        GetJyouken = "湧水：" & IIf(m_WakimizuIndex = 0, "あり", "なし")
    End Function
    '
    '　勾配取得
    '
    Public Function GetKoubai(Optional ByRef minValue As Double = DBLNULL) As String
        GetKoubai = ""
        If m_WakimizuIndex = -1 Then
            Exit Function
        End If
        ' Only 0 and 1 set the text, but every index other than -1 reaches the assignment of 0.5
        ' to minValue below. An unmatched index therefore gives an empty string with minValue 0.5.
        Select Case m_WakimizuIndex
            Case 0
                GetKoubai = "1：0.5程度"
            Case 1
                GetKoubai = "1：0.5以下"
        End Select
        minValue = 0.5
    End Function
End Class
