''' <summary>
''' Gives a cut-slope gradient for a rock class (KubunIndex, 0 to 3) and one of three cut-height
''' bands shared by every class (KiridoIndex, 0 to 2). InitData fills only the lower gradient bound
''' per (band, class) and builds open-ended texts from it. GetKoubai returns that text, with the
''' bound as its number. HenriIndex is copied, compared and shown in GetJyouken but plays no part in
''' the gradient lookup.
''' </summary>
<Serializable()> Public Class CDataJyouken07
    Dim m_HenriIndex As Integer        '片理の発達状況
    Dim m_KubunIndex As Integer
    Dim m_KiridoIndex As Integer
    '切土高範囲
    <NonSerialized()> Dim mKiridoRange(2) As typKubunRange
    '勾配範囲
    <NonSerialized()> Dim mKoubaiRange(2, 3) As String
    '勾配最小値
    <NonSerialized()> Dim mMinKoubai(2, 3) As typKubunRange
    Sub InitData()
        m_HenriIndex = -1
        m_KubunIndex = -1
        m_KiridoIndex = -1
        mKiridoRange(0).minValue = 0
        mKiridoRange(0).maxValue = 10
        mKiridoRange(1).minValue = 10
        mKiridoRange(1).maxValue = 20
        mKiridoRange(2).minValue = 20
        mKiridoRange(2).maxValue = DBLNULL
        mMinKoubai(0, 0).minValue = 0.5
        mMinKoubai(1, 0).minValue = 0.5
        mMinKoubai(2, 0).minValue = 0.5
        mMinKoubai(0, 1).minValue = 0.5
        mMinKoubai(1, 1).minValue = 0.7
        mMinKoubai(2, 1).minValue = 1.0
        mMinKoubai(0, 2).minValue = 0.8
        mMinKoubai(1, 2).minValue = 1.2
        mMinKoubai(2, 2).minValue = 1.4
        mMinKoubai(0, 3).minValue = 1.0
        mMinKoubai(1, 3).minValue = 1.3
        mMinKoubai(2, 3).minValue = 1.5
        ' Each text is 1： plus the formatted lower bound plus ～, so class 2 band 1 reads 1：, then
        ' formatted 1.2, then ～. No cell is left blank.
        For i As Integer = 0 To 3
            For j As Integer = 0 To 2
                mKoubaiRange(j, i) = "1：" & Format(mMinKoubai(j, i).minValue, PFormat.Koubai) & "～"
            Next
        Next
    End Sub
    Public Sub New()
        InitData()
    End Sub
    Sub Copy(ByVal vData As CDataJyouken07)
        m_HenriIndex = vData.HenriIndex
        m_KubunIndex = vData.KubunIndex
        m_KiridoIndex = vData.KiridoIndex
    End Sub
    Function CheckModify(ByVal vData As CDataJyouken07) As Boolean
        CheckModify = False
        If (m_HenriIndex <> vData.HenriIndex) Then
            CheckModify = True
            Exit Function
        ElseIf (m_KubunIndex <> vData.KubunIndex) Then
            CheckModify = True
            Exit Function
        ElseIf (m_KiridoIndex <> vData.KiridoIndex) Then
            CheckModify = True
            Exit Function
        End If
    End Function
    Public Property HenriIndex() As Integer
        Get
            Return m_HenriIndex
        End Get
        Set(ByVal Value As Integer)
            m_HenriIndex = Value
        End Set
    End Property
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
        For i As Integer = 0 To 2
            If mKiridoRange(i).minValue <> DBLNULL Or mKiridoRange(i).maxValue <> DBLNULL Then
                MinCollect.Add(mKiridoRange(i).minValue)
                MaxCollect.Add(mKiridoRange(i).maxValue)
                koubaiCollect.Add(mKoubaiRange(i, m_KubunIndex))
            End If
        Next
    End Sub
    Public ReadOnly Property KubunString() As String
        Get
            KubunString = ""
            Select Case m_KubunIndex
                Case 0
                    KubunString = "1"
                Case 1
                    KubunString = "2"
                Case 2
                    KubunString = "M3、S3"
                Case 3
                    KubunString = "M4、S4"
            End Select
        End Get
    End Property
    Public Function GetJyouken() As String
        Dim Range As String
        GetJyouken = ""
        ' Only KiridoIndex is checked. An unset class gives an empty class label, and an unset
        ' HenriIndex falls to the second label of the IIf.
        If KiridoIndex = -1 Then
            Exit Function
        End If
        Range = Format(mKiridoRange(KiridoIndex).minValue, PFormat.Kiridodaka) & "～"
        If mKiridoRange(KiridoIndex).maxValue <> DBLNULL Then
            Range = Range & Format(mKiridoRange(KiridoIndex).maxValue, PFormat.Kiridodaka)
        Else
            ' An open top band gets a trailing space after ～ in place of an upper bound.
            Range = Range & " "
        End If
        GetJyouken = "片理の発達状況：" & IIf(HenriIndex = 0, "塊状", "片状") & _
                    "  岩質区分：" & KubunString & "  " & _
                    "切土高(m)：" & Range
    End Function

    '
    '　勾配取得
    '
    Public Function GetKoubai(Optional ByRef minValue As Double = DBLNULL) As String
        GetKoubai = ""
        ' Needs both class and band. HenriIndex is not consulted, so two records that differ only
        ' there return the same gradient.
        If m_KubunIndex = -1 Or m_KiridoIndex = -1 Then
            Exit Function
        End If
        GetKoubai = mKoubaiRange(m_KiridoIndex, m_KubunIndex)
        minValue = mMinKoubai(m_KiridoIndex, m_KubunIndex).minValue
    End Function

End Class
