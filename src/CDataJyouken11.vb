''' <summary>
''' Stores which of four soft-rock categories was chosen, as an index that is -1 until set. It turns
''' the index into three outputs: an evaluation sentence (hyoukaString), a short label (GetJyouken)
''' and a minimum slope ratio with its text (GetKoubai). The ratio for each index matches the slope
''' quoted in that index's sentence. Copy and CheckModify copy and compare the single index.
''' </summary>
<Serializable()> _
Public Class CDataJyouken11
    Private m_KubunIndex As Integer


    Public Sub InitData()
        ' -1 means no category was chosen; GetKoubai returns early for it, and the two Select Case
        ' texts return empty because no Case matches it.
        m_KubunIndex = -1
    End Sub

    Public Sub New()
        Call InitData()
    End Sub


    Public Sub Copy(ByVal vData As CDataJyouken11)
        m_KubunIndex = vData.KubunIndex
    End Sub

    Public Function CheckModify(ByVal vData As CDataJyouken11) As Boolean
        Dim ret As Boolean = False

        ' Only the index is compared, since the texts and ratios are derived from it on demand.
        If m_KubunIndex <> vData.KubunIndex Then
            ret = True
        End If

        Return ret
    End Function

    Public Property KubunIndex() As Integer
        Get
            Return m_KubunIndex
        End Get
        Set(ByVal value As Integer)
            m_KubunIndex = value
        End Set
    End Property

    Public ReadOnly Property hyoukaString() As String
        Get
            Dim retString As String = ""
            ' Any index outside 0 to 3, including the unset -1, falls through every Case and
            ' yields an empty sentence.
            Select Case m_KubunIndex
                Case 0
                    retString = "硬質しらす(植生困難)相当であるため、切土勾配は1：0.3より緩い勾配で安定すると評価できる。"
                Case 1
                    retString = "中硬質しらす(硬度27(mm)以上)相当であるため、切土勾配は1：0.5より緩い勾配と評価できる。"
                Case 2
                    retString = "中硬質しらす(硬度27(mm)以下)相当であるため、切土勾配は1：0.6より緩い勾配と評価できる。"
                Case 3
                    retString = "軟質しらす(硬度25(mm)以下)相当であるため、切土勾配は1：0.8より緩い勾配と評価できる。"
            End Select
            Return retString
        End Get
    End Property

    Public Function GetJyouken() As String
        Dim retString As String = ""
        Dim strJyouken As String = ""

        Select Case m_KubunIndex
            Case 0
                strJyouken = "硬質しらす(植生困難)相当"
            Case 1
                strJyouken = "中硬質しらす(硬度27(mm)以上)相当"
            Case 2
                strJyouken = "中硬質しらす(硬度27(mm)以下)相当"
            Case 3
                strJyouken = "軟質しらす(硬度25(mm)以下)相当"
        End Select

        retString = strJyouken

        Return retString
    End Function

    Public Function GetKoubai(Optional ByRef minValue As Double = DBLNULL) As String
        Dim strRet As String = ""
        Dim strJyouken As String = ""

        strJyouken = ""

        ' Only -1 returns early; an index outside 0 to 3 matches no Case below and leaves minValue
        ' at the value the caller passed in.
        If m_KubunIndex = -1 Then
            Return strRet
        End If

        ' For example, index 2 sets minValue to 0.6 and returns 1： plus 0.6 in the PFormat.Koubai
        ' format and ～, in line with the 1：0.6 quoted in its sentence.
        Select Case m_KubunIndex
            Case 0
                minValue = 0.3
            Case 1
                minValue = 0.5
            Case 2
                minValue = 0.6
            Case 3
                minValue = 0.8
        End Select

        strJyouken = "1：" & Format(minValue, PFormat.Koubai) & "～"

        strRet = strJyouken

        Return strRet
    End Function

End Class
