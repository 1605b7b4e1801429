''' <summary>
''' Holds a crack coefficient, starting as the DBLNULL sentinel, and converts it into a condition
''' label and a recommended minimum slope string. GetKoubai maps the coefficient onto ten inclusive
''' bands from 0.72 to 1. It passes the chosen ratio back through minValue and any case outside the
''' table back through ErrNo, then formats either the ratio or an out-of-range message. Copy and
''' CheckModify copy and compare the single value so callers can detect edits.
''' </summary>
<Serializable()> _
Public Class CDataJyouken10
    Private m_KiretuKeisuu As Double


    Public Sub InitData()
        ' DBLNULL means no coefficient has been entered; both text methods return an empty string
        ' for it.
        m_KiretuKeisuu = DBLNULL
    End Sub

    Public Sub New()
        Call InitData()
    End Sub


    Public Sub Copy(ByVal vData As CDataJyouken10)
        m_KiretuKeisuu = vData.KiretuKeisuu
    End Sub

    Public Function CheckModify(ByVal vData As CDataJyouken10) As Boolean
        Dim ret As Boolean = False

        If m_KiretuKeisuu <> vData.KiretuKeisuu Then
            ret = True
        End If

        Return ret
    End Function


    Public Property KiretuKeisuu() As Double
        Get
            Return m_KiretuKeisuu
        End Get
        Set(ByVal value As Double)
            m_KiretuKeisuu = value
        End Set
    End Property

    Public Function GetJyouken() As String
        Dim strJyouken As String = ""

        ' Reads through the property rather than the field; both hold the same value, so an unset
        ' coefficient yields an empty label.
        If KiretuKeisuu = DBLNULL Then
            Return strJyouken
        End If

        strJyouken = "亀裂係数：" & Format(KiretuKeisuu, PFormat.KiretuKeisuu)
        Return strJyouken
    End Function

    ''' <summary>
    ''' ErrNo is written only when no band matches, and the result branch reads it back, so the
    ''' caller must pass 0 or leave it defaulted for a valid coefficient to give a slope string.
    ''' minValue is untouched on error.
    ''' </summary>
    Public Function GetKoubai(Optional ByRef ErrNo As Integer = 0, Optional ByRef minValue As Double = DBLNULL) As String
        Dim strRet As String = ""
        Dim strJyouken As String = ""

        strJyouken = ""

        If m_KiretuKeisuu = DBLNULL Then
            Return strRet
        End If

        ' A higher crack coefficient needs a gentler slope. For example, 0.85 gives 1：1.3, and
        ' 0.97 to 1 gives 1：1.6. Coefficients above 1, below 0.72 or between bands are outside the
        ' table and set ErrNo.
        If 0.72 <= m_KiretuKeisuu And m_KiretuKeisuu <= 0.73 Then
            minValue = 0.7
        ElseIf 0.74 <= m_KiretuKeisuu And m_KiretuKeisuu <= 0.75 Then
            minValue = 0.8
        ElseIf 0.76 <= m_KiretuKeisuu And m_KiretuKeisuu <= 0.77 Then
            minValue = 0.9
        ElseIf 0.78 <= m_KiretuKeisuu And m_KiretuKeisuu <= 0.79 Then
            minValue = 1.0
        ElseIf 0.8 <= m_KiretuKeisuu And m_KiretuKeisuu <= 0.81 Then
            minValue = 1.1
        ElseIf 0.82 <= m_KiretuKeisuu And m_KiretuKeisuu <= 0.84 Then
            minValue = 1.2
        ElseIf 0.85 <= m_KiretuKeisuu And m_KiretuKeisuu <= 0.87 Then
            minValue = 1.3
        ElseIf 0.88 <= m_KiretuKeisuu And m_KiretuKeisuu <= 0.9 Then
            minValue = 1.4
        ElseIf 0.91 <= m_KiretuKeisuu And m_KiretuKeisuu <= 0.96 Then
            minValue = 1.5
        ElseIf 0.97 <= m_KiretuKeisuu And m_KiretuKeisuu <= 1 Then
            minValue = 1.6
        ElseIf 1 < m_KiretuKeisuu Then
            ErrNo = 1
        ElseIf m_KiretuKeisuu < 0.72 Then
            ErrNo = 1
        Else
            ErrNo = 1
        End If

        ' The message text is returned in place of a ratio, so callers see a non-empty string in
        ' both the success and the error case and must use ErrNo to tell them apart.
        If ErrNo = 1 Then
            'ERR
            strJyouken = "適用範囲を超えています"
        Else
            ' For example, a coefficient of 0.92 takes the 0.91 to 0.96 band, minValue becomes 1.5
            ' and the result is 1： followed by 1.5 in the PFormat.Koubai format and ～.
            strJyouken = "1：" & Format(minValue, PFormat.Koubai) & "～"
        End If

        strRet = strJyouken

        Return strRet
    End Function

End Class
