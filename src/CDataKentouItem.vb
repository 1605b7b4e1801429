' Holds one study entry: a check flag, a judgement type, an input-present flag, the condition
' text, the result slope text and a numeric minimum slope. InitData sets the unset values False,
' -1, empty string and DBLNULL. Copy and CheckModify cover all six fields in the same order.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

<Serializable()> Public Class CDataKentouItem

    Private m_Checked As Boolean            'チェック
    Private m_HanteiType As Integer         '検討種類
    Private m_InputData As Boolean          '入力有無
    Private m_Jyouken As String             '適用条件
    Private m_KekkaKoubai As String         '計算結果勾配
    Private m_minKoubai As Double           '計画の勾配範囲(数式用）

    Sub InitData()
        m_Checked = False
        ' -1 marks that no judgement type has been chosen.
        m_HanteiType = -1
        m_InputData = False
        m_Jyouken = ""
        m_KekkaKoubai = ""
        m_minKoubai = DBLNULL
    End Sub

    Sub New()
        InitData()
    End Sub

    Sub Copy(ByVal vData As CDataKentouItem)
        m_Checked = vData.Checked
        m_HanteiType = vData.HanteiType
        m_InputData = vData.InputData
        m_Jyouken = vData.Jyouken
        m_KekkaKoubai = vData.KekkaKoubai
        m_minKoubai = vData.minKoubai
    End Sub

    ''' <summary>
    ''' Returns True at the first of the six fields that differs, otherwise False. minKoubai is
    ''' compared exactly as a Double.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataKentouItem) As Boolean
        CheckModify = False
        If m_Checked <> vData.Checked Then Return True
        If m_HanteiType <> vData.HanteiType Then Return True
        If m_InputData <> vData.InputData Then Return True
        If m_Jyouken <> vData.Jyouken Then Return True
        If m_KekkaKoubai <> vData.KekkaKoubai Then Return True
        If m_minKoubai <> vData.minKoubai Then Return True

    End Function

    ''' <summary>
    ''' The brackets let the name Checked be used as written.
    ''' </summary>
    Property [Checked]() As Boolean
        Get
            [Checked] = m_Checked
        End Get
        Set(ByVal Value As Boolean)
            m_Checked = Value
        End Set
    End Property

    Property HanteiType() As Integer
        Get
            HanteiType = m_HanteiType
        End Get
        Set(ByVal Value As Integer)
            m_HanteiType = Value
        End Set
    End Property

    Property InputData() As Boolean
        Get
            InputData = m_InputData
        End Get
        Set(ByVal Value As Boolean)
            m_InputData = Value
        End Set
    End Property

    Property Jyouken() As String
        Get
            Jyouken = m_Jyouken
        End Get
        Set(ByVal Value As String)
            m_Jyouken = Value
        End Set
    End Property

    Property KekkaKoubai() As String
        Get
            KekkaKoubai = m_KekkaKoubai
        End Get
        Set(ByVal Value As String)
            m_KekkaKoubai = Value
        End Set
    End Property

    Property minKoubai() As Double
        Get
            minKoubai = m_minKoubai
        End Get
        Set(ByVal Value As Double)
            m_minKoubai = Value
        End Set
    End Property

End Class
