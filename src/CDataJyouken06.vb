''' <summary>
''' Looks up a cut-slope gradient range from a rock class (KubunIndex, 0 to 3) and a cut-height band
''' (KiridoIndex, 0 to 4), using fixed tables that InitData fills in for each instance. Each table
''' is indexed as (band, class), and a cell with both bounds DBLNULL marks a band that does not
''' exist for that class. RangeKubun lists the existing bands and their gradient text for the
''' current class. GetJyouken and GetKoubai read the single cell picked by both indexes. Only the
''' two indexes take part in Copy, CheckModify and serialization.
''' </summary>
<Serializable()> Public Class CDataJyouken06
    Dim m_KubunIndex As Integer
    Dim m_KiridoIndex As Integer
    '切土高範囲
    <NonSerialized()> Dim mKiridoRange(4, 3) As typKubunRange
    '勾配範囲
    <NonSerialized()> Dim mKoubaiRange(4, 3) As String
    '勾配最小値
    <NonSerialized()> Dim mminKoubai(4, 3) As typKubunRange
    Sub InitData()
        m_KubunIndex = -1
        m_KiridoIndex = -1
        ' Class 0 has three bands, up to 30; class 1 has four, up to 50; class 2 has five, the
        ' last open above 50; class 3 has three, the last open above 30. Unused rows are filled
        ' with DBLNULL.
        mKiridoRange(0, 0).minValue = 0
        mKiridoRange(0, 0).maxValue = 10
        mKiridoRange(1, 0).minValue = 10
        mKiridoRange(1, 0).maxValue = 20
        mKiridoRange(2, 0).minValue = 20
        mKiridoRange(2, 0).maxValue = 30
        mKiridoRange(3, 0).minValue = DBLNULL
        mKiridoRange(3, 0).maxValue = DBLNULL
        mKiridoRange(4, 0).minValue = DBLNULL
        mKiridoRange(4, 0).maxValue = DBLNULL
        mminKoubai(0, 0).minValue = 1.0
        mminKoubai(0, 0).maxValue = 1.2
        mminKoubai(1, 0).minValue = 1.2
        mminKoubai(1, 0).maxValue = 1.5
        mminKoubai(2, 0).minValue = 1.5
        mminKoubai(2, 0).maxValue = 1.8
        mminKoubai(3, 0).minValue = DBLNULL
        mminKoubai(3, 0).maxValue = DBLNULL
        mminKoubai(4, 0).minValue = DBLNULL
        mminKoubai(4, 0).maxValue = DBLNULL
        mKiridoRange(0, 1).minValue = 0
        mKiridoRange(0, 1).maxValue = 10
        mKiridoRange(1, 1).minValue = 10
        mKiridoRange(1, 1).maxValue = 20
        mKiridoRange(2, 1).minValue = 20
        mKiridoRange(2, 1).maxValue = 30
        mKiridoRange(3, 1).minValue = 30
        mKiridoRange(3, 1).maxValue = 50
        mKiridoRange(4, 1).minValue = DBLNULL
        mKiridoRange(4, 1).maxValue = DBLNULL
        mminKoubai(0, 1).minValue = 0.6
        mminKoubai(0, 1).maxValue = 0.8
        mminKoubai(1, 1).minValue = 0.8
        mminKoubai(1, 1).maxValue = 1.0
        mminKoubai(2, 1).minValue = 1.0
        mminKoubai(2, 1).maxValue = 1.2
        mminKoubai(3, 1).minValue = 1.2
        mminKoubai(3, 1).maxValue = 1.5
        mminKoubai(4, 1).minValue = DBLNULL
        mminKoubai(4, 1).maxValue = DBLNULL
        mKiridoRange(0, 2).minValue = 0
        mKiridoRange(0, 2).maxValue = 10
        mKiridoRange(1, 2).minValue = 10
        mKiridoRange(1, 2).maxValue = 20
        mKiridoRange(2, 2).minValue = 20
        mKiridoRange(2, 2).maxValue = 30
        mKiridoRange(3, 2).minValue = 30
        mKiridoRange(3, 2).maxValue = 50
        mKiridoRange(4, 2).minValue = 50
        mKiridoRange(4, 2).maxValue = DBLNULL
        mminKoubai(0, 2).minValue = 0.4
        mminKoubai(0, 2).maxValue = 0.6
        mminKoubai(1, 2).minValue = 0.6
        mminKoubai(1, 2).maxValue = 0.8
        mminKoubai(2, 2).minValue = 0.8
        mminKoubai(2, 2).maxValue = 1.0
        mminKoubai(3, 2).minValue = 1.0
        mminKoubai(3, 2).maxValue = 1.2
        mminKoubai(4, 2).minValue = 1.2
        mminKoubai(4, 2).maxValue = 1.5
        mKiridoRange(0, 3).minValue = 0
        mKiridoRange(0, 3).maxValue = 10
        mKiridoRange(1, 3).minValue = 10
        mKiridoRange(1, 3).maxValue = 30
        mKiridoRange(2, 3).minValue = 30
        mKiridoRange(2, 3).maxValue = DBLNULL
        mKiridoRange(3, 3).minValue = DBLNULL
        mKiridoRange(3, 3).maxValue = DBLNULL
        mKiridoRange(4, 3).minValue = DBLNULL
        mKiridoRange(4, 3).maxValue = DBLNULL
        mminKoubai(0, 3).minValue = 0.3
        mminKoubai(0, 3).maxValue = 0.4
        mminKoubai(1, 3).minValue = 0.4
        mminKoubai(1, 3).maxValue = 0.6
        mminKoubai(2, 3).minValue = 0.6
        mminKoubai(2, 3).maxValue = 0.8
        mminKoubai(3, 3).minValue = DBLNULL
        mminKoubai(3, 3).maxValue = DBLNULL
        mminKoubai(4, 3).minValue = DBLNULL
        mminKoubai(4, 3).maxValue = DBLNULL
        '勾配文字列作成
        For i As Integer = 0 To 3
            For j As Integer = 0 To 4
                ' A blank needs both bounds to be DBLNULL. Every non-blank row in mminKoubai has
                ' both bounds set, so no half-formatted range is built.
                If mminKoubai(j, i).minValue = DBLNULL And mminKoubai(j, i).maxValue = DBLNULL Then
                    mKoubaiRange(j, i) = ""
                Else
                    mKoubaiRange(j, i) = "1：" & Format(mminKoubai(j, i).minValue, PFormat.Koubai) & "～1：" & _
                                                Format(mminKoubai(j, i).maxValue, PFormat.Koubai)
                End If
            Next
        Next
    End Sub
    Public Sub New()
        InitData()
    End Sub
    Sub Copy(ByVal vData As CDataJyouken06)
        m_KubunIndex = vData.KubunIndex
        m_KiridoIndex = vData.KiridoIndex
    End Sub
    Function CheckModify(ByVal vData As CDataJyouken06) As Boolean
        CheckModify = False
        If (m_KubunIndex <> vData.KubunIndex) Then
            CheckModify = True
            Exit Function
        ElseIf (m_KiridoIndex <> vData.KiridoIndex) Then
            CheckModify = True
            Exit Function
        End If
    End Function
    Public Property KubunIndex() As Integer
        Get
            Return m_KubunIndex
        End Get
        Set(ByVal Value As Integer)
            m_KubunIndex = Value
        End Set
    End Property
    Public Property KiridoIndex() As Integer
        Get
            Return m_KiridoIndex
        End Get
        Set(ByVal Value As Integer)
            m_KiridoIndex = Value
        End Set
    End Property
    '
    '　切土高
    '
    Public Sub RangeKubun(ByVal MinCollect As Collection, ByVal MaxCollect As Collection, ByVal koubaiCollect As Collection)
        For i As Integer = 0 To 4
            If mKiridoRange(i, m_KubunIndex).minValue <> DBLNULL Or mKiridoRange(i, m_KubunIndex).maxValue <> DBLNULL Then
                MinCollect.Add(mKiridoRange(i, m_KubunIndex).minValue)
                MaxCollect.Add(mKiridoRange(i, m_KubunIndex).maxValue)
                koubaiCollect.Add(mKoubaiRange(i, m_KubunIndex))
            End If
        Next
    End Sub
    '
    '　勾配
    '
    Public Sub RangeKoubai(ByVal koubaiCollect As Collection)
        For i As Integer = 0 To 4
            koubaiCollect.Add(mKoubaiRange(i, m_KubunIndex))
        Next
    End Sub
    ''' <summary>
    ''' This and the next three label properties map class 0 to 3 to text and return an empty string
    ''' for -1 or any other value.
    ''' </summary>
    Public ReadOnly Property FuukaString() As String
        Get
            FuukaString = ""
            Select Case m_KubunIndex
                Case 0
                    FuukaString = "まさ"
                Case 1
                    FuukaString = "まさに近くなった岩で、割れ目の少ないもの及び割れ目が密集した岩"
                Case 2
                    FuukaString = "岩芯まで黄褐色に変質した岩。節理が発達する"
                Case 3
                    FuukaString = "大部分が新鮮な岩塊からなり、塊状に節理が発達する"
            End Select
        End Get
    End Property
    Public ReadOnly Property BoringcoreString() As String
        Get
            BoringcoreString = ""
            Select Case m_KubunIndex
                Case 0
                    BoringcoreString = "砂状"
                Case 1
                    BoringcoreString = "砂状～細変状"
                Case 2
                    BoringcoreString = "角レキ状～短棒状"
                Case 3
                    BoringcoreString = "棒状"
            End Select
        End Get
    End Property
    Public ReadOnly Property DanseihasokudoString() As String
        Get
            DanseihasokudoString = ""
            Select Case m_KubunIndex
                Case 0
                    DanseihasokudoString = "0.4～1.1 (km/s)"
                Case 1
                    DanseihasokudoString = "1.1～1.5 (km/s)"
                Case 2
                    DanseihasokudoString = "1.5～2.3 (km/s)"
                Case 3
                    DanseihasokudoString = "2.3 (km/s)以上"
            End Select
        End Get
    End Property
    Public ReadOnly Property KubunString() As String
        Get
            KubunString = ""
            Select Case m_KubunIndex
                Case 0
                    KubunString = "まさ状風化岩"
                Case 1
                    KubunString = "風化花崗岩"
                Case 2
                    KubunString = "弱風化花崗岩"
                Case 3
                    KubunString = "未風化花崗岩"
            End Select
        End Get
    End Property
    Public Function GetJyouken() As String
        Dim Range As String
        GetJyouken = ""
        ' Returns an empty string until both indexes are chosen.
        If KiridoIndex = -1 Or KubunIndex = -1 Then
            Exit Function
        End If
        ' The min is always formatted, so an open top band such as class 3 band 2 gives the min
        ' followed by ～ with nothing after it.
        Range = Format(mKiridoRange(KiridoIndex, KubunIndex).minValue, PFormat.Kiridodaka) & "～"
            If mKiridoRange(KiridoIndex, KubunIndex).maxValue <> DBLNULL Then
                Range = Range & Format(mKiridoRange(KiridoIndex, KubunIndex).maxValue, PFormat.Kiridodaka)
            End If
        GetJyouken = "岩質区分：" & KubunString & "  切土高(m)：" & Range
    End Function
    '
    '　勾配取得
    '
    Public Function GetKoubai(Optional ByRef minValue As Double = DBLNULL) As String
        GetKoubai = ""
        ' Stays empty, with minValue untouched, until both indexes are set. A band that does not
        ' exist for the class returns the blank text and DBLNULL.
        If m_KubunIndex = -1 Or m_KiridoIndex = -1 Then
            Exit Function
        End If
        GetKoubai = mKoubaiRange(m_KiridoIndex, m_KubunIndex)
        ' Takes maxValue, the larger bound, so class 1 band 2 gives 1.2 rather than 1.0.
        minValue = mminKoubai(m_KiridoIndex, m_KubunIndex).maxValue
    End Function


End Class
