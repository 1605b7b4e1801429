''' <summary>
''' Holds one elastic-wave velocity (km/sec), which starts as the DBLNULL sentinel, and turns it
''' into a condition label and a minimum cut-slope string. GetKoubai walks a fixed table of velocity
''' bands to pick the slope ratio. It returns the ratio through minValue and flags velocities
''' outside the table through ErrNo. Copy and CheckModify let callers take a snapshot of the value
''' and detect edits.
''' </summary>
<Serializable()> _
Public Class CDataJyouken09
    Private m_daseihasokudo As Double


    Public Sub InitData()
        ' DBLNULL marks the velocity as not entered, so GetJyouken and GetKoubai return an empty
        ' string until a value is set.
        m_daseihasokudo = DBLNULL
    End Sub

    Public Sub New()
        Call InitData()
    End Sub


    Public Sub Copy(ByVal vData As CDataJyouken09)
        m_daseihasokudo = vData.daseihasokudo
    End Sub

    Public Function CheckModify(ByVal vData As CDataJyouken09) As Boolean
        Dim ret As Boolean = False

        ' A plain Double inequality, so any difference at all, even in the last digit, counts as a
        ' modification.
        If m_daseihasokudo <> vData.daseihasokudo Then
            ret = True
        End If

        Return ret
    End Function


    Public Property daseihasokudo() As Double
        Get
            Return m_daseihasokudo
        End Get
        Set(ByVal value As Double)
            m_daseihasokudo = value
        End Set
    End Property

    Public Function GetJyouken() As String
        Dim strJyouken As String = ""

        If m_daseihasokudo = DBLNULL Then
            Return strJyouken
        End If

        strJyouken = "弾性波速度：" & Format(daseihasokudo, PFormat.danseihasokudo) & "(km/sec)"

        Return strJyouken
    End Function

    ''' <summary>
    ''' ErrNo is only written when no band matches, and the branch after the table reads it back, so
    ''' a caller must pass 0 (or leave it defaulted) for a valid velocity to produce a slope string;
    ''' minValue is left as passed on error.
    ''' </summary>
    Public Function GetKoubai(Optional ByRef ErrNo As Integer = 0, Optional ByRef minValue As Double = DBLNULL) As String
        Dim strRet As String = ""
        Dim strJyouken As String = ""

        strJyouken = ""

        If m_daseihasokudo = DBLNULL Then
            Return strRet
        End If

        ' Bands include both ends and are separated by 0.01 steps, so a value between them such as
        ' 1.625, or anything below 0.81, reaches the error branch; for example 1.85 lands in the
        ' 1.8 to 1.9 band and sets minValue to 1.2, and anything from 2.05 up gives 0.8.
        If 0.81 <= m_daseihasokudo And m_daseihasokudo <= 1.62 Then
            minValue = 1.4
        ElseIf 1.63 <= m_daseihasokudo And m_daseihasokudo <= 1.79 Then
            minValue = 1.3
        ElseIf 1.8 <= m_daseihasokudo And m_daseihasokudo <= 1.9 Then
            minValue = 1.2
        ElseIf 1.91 <= m_daseihasokudo And m_daseihasokudo <= 1.96 Then
            minValue = 1.1
        ElseIf 1.97 <= m_daseihasokudo And m_daseihasokudo <= 2.01 Then
            minValue = 1.0
        ElseIf 2.02 <= m_daseihasokudo And m_daseihasokudo <= 2.04 Then
            minValue = 0.9
        ElseIf 2.05 <= m_daseihasokudo Then
            minValue = 0.8
        Else
            ErrNo = 1
        End If

        If ErrNo = 1 Then
            'ERR
            strJyouken = "適用範囲を超えています"
        Else
            ' The result is 1： followed by the ratio in the PFormat.Koubai format and a trailing
            ' ～, e.g. the 1.2 from a velocity of 1.85.
            strJyouken = "1：" & Format(minValue, PFormat.Koubai) & "～"
        End If

        strRet = strJyouken

        Return strRet
    End Function


End Class
