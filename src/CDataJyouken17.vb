' Holds θ and α in degrees and turns them into a minimum slope, like the θ/α class above but with
' its own table. GetKoubai maps the derived angle onto four bands whose minimum slopes fall from
' 1.8 to 1.2. GetKoubai also writes AlphaDash, and Copy and CheckModify cover all three values.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

<Serializable()> Public Class CDataJyouken17

    Private m_Thita As Double
    Private m_Alpha As Double
    Private m_AlphaDash As Double

    ''' <summary>
    ''' DBLNULL leaves each angle unset. GetKoubai and GetJyouken return empty text until both θ and
    ''' α are set.
    ''' </summary>
    Sub InitData()
        '土質強度定数
        m_Thita = DBLNULL
        m_Alpha = DBLNULL
        m_AlphaDash = DBLNULL
    End Sub

    Sub New()
        InitData()
    End Sub

    Sub Copy(ByVal vData As CDataJyouken17)
        m_Thita = vData.Thita
        m_Alpha = vData.Alpha
        m_AlphaDash = vData.AlphaDash
    End Sub

    ''' <summary>
    ''' Returns True at the first value that differs. AlphaDash is compared too, and GetKoubai
    ''' overwrites it.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataJyouken17) As Boolean
        CheckModify = False
        If m_Thita <> vData.Thita Then Return True
        If m_Alpha <> vData.Alpha Then Return True
        If m_AlphaDash <> vData.AlphaDash Then Return True

    End Function

    '土質強度定数
    Property Thita() As Double
        Get
            Thita = m_Thita
        End Get
        Set(ByVal Value As Double)
            m_Thita = Value
        End Set
    End Property
    Property Alpha() As Double
        Get
            Alpha = m_Alpha
        End Get
        Set(ByVal Value As Double)
            m_Alpha = Value
        End Set
    End Property
    Property AlphaDash() As Double
        Get
            AlphaDash = m_AlphaDash
        End Get
        Set(ByVal Value As Double)
            m_AlphaDash = Value
        End Set
    End Property

    '適用条件（勾配範囲）取得 （帳票用）
    Function GetJyouken() As String
        GetJyouken = ""
        If Thita = DBLNULL Or Alpha = DBLNULL Then
            Exit Function
        End If
        GetJyouken = "θ：" & Thita & "(°)" & " α：" & Alpha & "(°)"
    End Function

    '勾配範囲取得
    Function GetKoubai(Optional ByRef ErrNo As Integer = 0, Optional ByRef minValue As Double = DBLNULL) As String
        Dim wKoubai As String

        GetKoubai = ""
        wKoubai = ""
        If m_Thita = DBLNULL Or m_Alpha = DBLNULL Then
            Exit Function
        End If

        ' Computes α' = atan(cos θ · tan α) in degrees, rounded through PFormat.Alpha. Example: θ
        ' = 0 and α = 40 give α' = 40, which lands in band 37.0 to 44.5 and gives minValue 1.4.
        m_AlphaDash = Format(ToDegree(Math.Atan(Math.Cos(ToRadian(m_Thita)) * Math.Tan(ToRadian(m_Alpha)))), PFormat.Alpha)

        ' An α' below 16.1, above 84.7 or in a gap such as 29.85 sets ErrNo to 1, and minValue
        ' stays as passed.
        If 16.1 <= m_AlphaDash And m_AlphaDash <= 29.8 Then
            minValue = 1.8
        ElseIf 29.9 <= m_AlphaDash And m_AlphaDash <= 36.9 Then
            minValue = 1.6
        ElseIf 37.0 <= m_AlphaDash And m_AlphaDash <= 44.5 Then
            minValue = 1.4
        ElseIf 44.6 <= m_AlphaDash And m_AlphaDash <= 84.7 Then
            minValue = 1.2
        Else
            ErrNo = 1
        End If

        '勾配（帳票用1：1.3～）
        If ErrNo = 1 Then
            ' A nonzero ErrNo supplied by the caller also produces this message, because it is
            ' never reset.
            wKoubai = "適用範囲を超えています"
        Else
            wKoubai = "1：" & Format(minValue, PFormat.Koubai) & "～"
        End If

        GetKoubai = wKoubai

    End Function

End Class
