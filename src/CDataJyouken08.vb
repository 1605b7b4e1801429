''' <summary>
''' Gives a cut-slope gradient from a two-part rock class (Kubun1Index 0 to 2, Kubun2Index 0 to 1)
''' plus one of three cut-height bands. The two class indexes fold into a single table column 0 to
''' 4. Kubun1Index 0 and 1 take columns 0 to 3, with Kubun2Index 0 choosing the even column and any
''' other value the odd one. Kubun1Index 2 takes column 4 whatever Kubun2Index is. RangeKubun,
''' Kubun3String and GetKoubai each repeat this folding separately, so a change to the grouping has
''' to be made in all three.
''' </summary>
<Serializable()> Public Class CDataJyouken08
    Dim m_Kubun1Index As Integer
    Dim m_Kubun2Index As Integer
    Dim m_KiridoIndex As Integer
    '切土高範囲
    <NonSerialized()> Dim mKiridoRange(2) As typKubunRange
    '勾配範囲
    <NonSerialized()> Dim mKoubaiRange(2, 4) As String
    '勾配最小値
    <NonSerialized()> Dim mMinKoubai(2, 4) As typKubunRange
    ''' <summary>
    ''' All three indexes start at -1, which GetKoubai treats as unset.
    ''' </summary>
    Sub InitData()
        m_Kubun1Index = -1
        m_Kubun2Index = -1
        m_KiridoIndex = -1
        mKiridoRange(0).minValue = 0
        mKiridoRange(0).maxValue = 10
        mKiridoRange(1).minValue = 10
        mKiridoRange(1).maxValue = 20
        mKiridoRange(2).minValue = 20
        mKiridoRange(2).maxValue = DBLNULL
        mMinKoubai(0, 0).minValue = 1.2
        mMinKoubai(1, 0).minValue = 1.5
        mMinKoubai(2, 0).minValue = 1.7
        mMinKoubai(0, 1).minValue = 0.5
        mMinKoubai(1, 1).minValue = 0.9
        mMinKoubai(2, 1).minValue = 1.1
        mMinKoubai(0, 2).minValue = 1.3
        mMinKoubai(1, 2).minValue = 1.6
        mMinKoubai(2, 2).minValue = 1.8
        mMinKoubai(0, 3).minValue = 0.8
        mMinKoubai(1, 3).minValue = 1.2
        mMinKoubai(2, 3).minValue = 1.4
        mMinKoubai(0, 4).minValue = 1.4
        mMinKoubai(1, 4).minValue = 1.8
        mMinKoubai(2, 4).minValue = 2.0
        ' Builds 1： plus the formatted lower bound plus ～ for all fifteen cells, so band 2 of
        ' column 4 reads 1：, then formatted 2.0, then ～.
        For i As Integer = 0 To 4
            For j As Integer = 0 To 2
                mKoubaiRange(j, i) = "1：" & Format(mMinKoubai(j, i).minValue, PFormat.Koubai) & "～"
            Next
        Next
    End Sub
    Public Sub New()
        InitData()
    End Sub
    Sub Copy(ByVal vData As CDataJyouken08)
        m_Kubun1Index = vData.Kubun1Index
        m_Kubun2Index = vData.Kubun2Index
        m_KiridoIndex = vData.KiridoIndex
    End Sub
    ''' <summary>
    ''' Compares the three indexes in order and returns True at the first difference; the fixed
    ''' tables are not compared.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataJyouken08) As Boolean
        CheckModify = False
        If (m_Kubun1Index <> vData.Kubun1Index) Then
            CheckModify = True
            Exit Function
        ElseIf (m_Kubun2Index <> vData.Kubun2Index) Then
            CheckModify = True
            Exit Function
        ElseIf (m_KiridoIndex <> vData.KiridoIndex) Then
            CheckModify = True
            Exit Function
        End If
    End Function
    Public Property Kubun1Index() As Integer
        Get
            Return m_Kubun1Index
        End Get
        Set(ByVal Value As Integer)
            m_Kubun1Index = Value
        End Set
    End Property
    Public Property Kubun2Index() As Integer
        Get
            Return m_Kubun2Index
        End Get
        Set(ByVal Value As Integer)
            m_Kubun2Index = Value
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
    Public ReadOnly Property Kubun1String() As String
        Get
            Kubun1String = ""
            Select Case m_Kubun1Index
                Case 0
                    Kubun1String = "Ⅰ"
                Case 1
                    Kubun1String = "Ⅱ"
                Case 2
                    Kubun1String = "Ⅲ"
            End Select
        End Get
    End Property
    Public ReadOnly Property Kubun2String() As String
        Get
            Kubun2String = ""
            Select Case m_Kubun2Index
                Case 0
                    Kubun2String = "A"
                Case 1
                    Kubun2String = "B"
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Combined label for the folded column. With Kubun1Index 0 or 1, any Kubun2Index other than 0,
    ''' including -1, gives the B label; Kubun1Index 2 ignores Kubun2Index.
    ''' </summary>
    Public ReadOnly Property Kubun3String() As String
        Get
            Kubun3String = ""
            Select Case m_Kubun1Index
                Case 0
                    If m_Kubun2Index = 0 Then
                        Kubun3String = "ⅠA"
                    Else
                        Kubun3String = "ⅠB"
                    End If
                Case 1
                    If m_Kubun2Index = 0 Then
                        Kubun3String = "ⅡA"
                    Else
                        Kubun3String = "ⅡB"
                    End If
                Case 2
                    Kubun3String = "Ⅲ"
            End Select
        End Get
    End Property
    '
    '　切土高
    '
    Public Sub RangeKubun(ByVal MinCollect As Collection, ByVal MaxCollect As Collection, ByVal koubaiCollect As Collection)
        ' Holds the folded column. If Kubun1Index is not 0 to 2, no case assigns it and it stays
        ' at 0, the first column.
        Dim Kubunindex As Integer
        Select Case m_Kubun1Index
            Case 0
                If m_Kubun2Index = 0 Then
                    Kubunindex = 0
                Else
                    Kubunindex = 1
                End If
            Case 1
                If m_Kubun2Index = 0 Then
                    Kubunindex = 2
                Else
                    Kubunindex = 3
                End If
            Case 2
                Kubunindex = 4
        End Select
        ' All three bands have a real min, so three entries go into each collection, aligned by
        ' position.
        For i As Integer = 0 To 2
            If mKiridoRange(i).minValue <> DBLNULL Or mKiridoRange(i).maxValue <> DBLNULL Then
                MinCollect.Add(mKiridoRange(i).minValue)
                MaxCollect.Add(mKiridoRange(i).maxValue)
                koubaiCollect.Add(mKoubaiRange(i, Kubunindex))
            End If
        Next
    End Sub
    Public Function GetJyouken() As String
        Dim Range As String
        GetJyouken = ""
        ' Only the band is checked, so an unset Kubun1Index shows as an empty class label.
        If KiridoIndex = -1 Then
            Exit Function
        End If
        Range = Format(mKiridoRange(KiridoIndex).minValue, PFormat.Kiridodaka) & "～"
        If mKiridoRange(KiridoIndex).maxValue <> DBLNULL Then
            Range = Range & Format(mKiridoRange(KiridoIndex).maxValue, PFormat.Kiridodaka)
        Else
            ' An open top band ends with ～ and a space.
            Range = Range & " "
        End If
        GetJyouken = "岩質区分：" & Kubun3String & "  " & _
                    "切土高(m)：" & Range
    End Function
    '
    '　勾配取得
    '
    Public Function GetKoubai(Optional ByRef minValue As Double = DBLNULL) As String
        GetKoubai = ""
        ' Kubun2Index is required only when Kubun1Index is not 2, because column 4 does not depend
        ' on it. Any missing index leaves the result empty and minValue untouched.
        If m_Kubun1Index = -1 Or (m_Kubun1Index <> 2 And m_Kubun2Index = -1) Or _
                                                        m_KiridoIndex = -1 Then
            Exit Function
        End If
        ' For example, Kubun1Index 1, Kubun2Index 1 and band 2 select column 3. That gives the
        ' text 1： plus formatted 1.4 plus ～, and minValue 1.4.
        Select Case m_Kubun1Index
            Case 0
                If m_Kubun2Index = 0 Then
                    GetKoubai = mKoubaiRange(m_KiridoIndex, 0)
                    minValue = mMinKoubai(m_KiridoIndex, 0).minValue
                Else
                    GetKoubai = mKoubaiRange(m_KiridoIndex, 1)
                    minValue = mMinKoubai(m_KiridoIndex, 1).minValue
                End If
            Case 1
                If m_Kubun2Index = 0 Then
                    GetKoubai = mKoubaiRange(m_KiridoIndex, 2)
                    minValue = mMinKoubai(m_KiridoIndex, 2).minValue
                Else
                    GetKoubai = mKoubaiRange(m_KiridoIndex, 3)
                    minValue = mMinKoubai(m_KiridoIndex, 3).minValue
                End If
            Case 2
                GetKoubai = mKoubaiRange(m_KiridoIndex, 4)
                minValue = mMinKoubai(m_KiridoIndex, 4).minValue

        End Select
    End Function


End Class
