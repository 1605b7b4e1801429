''' <summary>
''' Holds a rock class, a subclass and a cut-height band, all -1 until chosen, and looks up the
''' recommended minimum slope for the combination. InitData fills two parallel tables indexed
''' (height band, column): mMinKoubai with the numbers and mKoubaiRange with the same numbers
''' formatted as text. RangeKubun and GetKoubai first map class and subclass onto one of five
''' columns. The same mapping gives the label in KubunString, and GetJyouken joins that label with
''' the height range. Copy and CheckModify handle only the three selections, because the tables are
''' rebuilt by the constructor.
''' </summary>
<Serializable()> _
Public Class CDataJyouken12

    Private m_Kubun1Index As Integer
    Private m_Kubun2Index As Integer
    Private m_KiridoIndex As Integer

    ''' <summary>
    ''' Cut-height bands in metres: 0 to 10, 10 to 20 and 20 upward, with DBLNULL as the open upper
    ''' bound. Like the two tables below, it is NonSerialized, so it is not part of the serialized
    ''' form and holds only what InitData fills in.
    ''' </summary>
    <NonSerialized()> _
    Private mKiridoRange(2) As basSirialize.typKubunRange
    <NonSerialized()> _
    Private mKoubaiRange(2, 4) As String
    ''' <summary>
    ''' Only the minValue member of each cell is used. The first index is the height band and the
    ''' second the class column 0 to 4 chosen by the mapping in RangeKubun.
    ''' </summary>
    <NonSerialized()> _
    Private mMinKoubai(2, 4) As basSirialize.typKubunRange

    Public Sub InitData()
        Dim i As Integer
        Dim j As Integer
        ' InitData resets all three selections to -1 and also rebuilds every lookup table, so it
        ' must run before any lookup; the constructor does this.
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

        ' Each display string is built once from the numeric table, so changing a number above
        ' also changes its text. For example, cell (1, 2) holds 1.6 and becomes 1： plus 1.6 in the
        ' PFormat.Koubai format and ～.
        For j = 0 To 4
            For i = 0 To 2
                mKoubaiRange(i, j) = "1：" & Format(mMinKoubai(i, j).minValue, PFormat.Koubai) & "～"
            Next
        Next

    End Sub

    Public Sub New()
        Call InitData()
    End Sub


    ''' <summary>
    ''' Copies only the three selections; each instance's tables come from its own InitData.
    ''' </summary>
    Public Sub Copy(ByVal vData As CDataJyouken12)
        m_Kubun1Index = vData.Kubun1Index
        m_Kubun2Index = vData.Kubun2Index
        m_KiridoIndex = vData.KiridoIndex
    End Sub

    Public Function CheckModify(ByVal vData As CDataJyouken12) As Boolean
        Dim ret As Boolean = False

        ' The ElseIf chain stops at the first selection that differs; a difference in any one of
        ' the three makes the result True.
        If m_Kubun1Index <> vData.Kubun1Index Then
            ret = True
        ElseIf m_Kubun2Index <> vData.Kubun2Index Then
            ret = True
        ElseIf m_KiridoIndex <> vData.KiridoIndex Then
            ret = True
        End If

        Return ret
    End Function

    Public Property Kubun1Index() As Integer
        Get
            Return m_Kubun1Index
        End Get
        Set(ByVal value As Integer)
            m_Kubun1Index = value
        End Set
    End Property

    Public Property Kubun2Index() As Integer
        Get
            Return m_Kubun2Index
        End Get
        Set(ByVal value As Integer)
            m_Kubun2Index = value
        End Set
    End Property

    Public Property KiridoIndex() As Integer
        Get
            Return m_KiridoIndex
        End Get
        Set(ByVal value As Integer)
            m_KiridoIndex = value
        End Set
    End Property

    ''' <summary>
    ''' Appends one row per height band, in band order, to three caller-owned collections. The same
    ''' position in each holds the lower bound, the upper bound (DBLNULL for the open top band) and
    ''' the slope text for the current class column.
    ''' </summary>
    Public Sub RangeKubun(ByVal MinCollect As Collection, ByVal MaxCollect As Collection, ByVal koubaiCollect As Collection)
        Dim i As Integer
        Dim Index As Integer

        ' Class 0 gives column 0 or 1 and class 1 gives column 2 or 3, depending on whether the
        ' subclass is 0. Any subclass other than 0, including -1, picks the second column. Class 2
        ' ignores the subclass and uses column 4. For example, class 1 with subclass 1 selects
        ' column 3. A class outside 0 to 2 leaves Index at its initial 0.
        Select Case m_Kubun1Index
            Case 0
                If m_Kubun2Index = 0 Then
                    Index = 0
                Else
                    Index = 1
                End If
            Case 1
                If m_Kubun2Index = 0 Then
                    Index = 2
                Else
                    Index = 3
                End If
            Case 2
                Index = 4
        End Select

        For i = 0 To 2
            ' A band is skipped only when both of its bounds are DBLNULL.
            If mKiridoRange(i).minValue = DBLNULL And mKiridoRange(i).maxValue = DBLNULL Then
            Else
                MinCollect.Add(mKiridoRange(i).minValue)
                MaxCollect.Add(mKiridoRange(i).maxValue)
                koubaiCollect.Add(mKoubaiRange(i, Index))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Uses the same class and subclass mapping as RangeKubun and GetKoubai; for example, class 1
    ''' with subclass 0 reads ⅡA, and an unset class gives an empty label.
    ''' </summary>
    Public ReadOnly Property KubunString() As String
        Get
            Dim retString As String = ""
            Select Case m_Kubun1Index
                Case 0
                    If m_Kubun2Index = 0 Then
                        retString = "ⅠA"
                    Else
                        retString = "ⅠB"
                    End If
                Case 1
                    If m_Kubun2Index = 0 Then
                        retString = "ⅡA"
                    Else
                        retString = "ⅡB"
                    End If
                Case 2
                    retString = "Ⅲ"
            End Select
            Return retString
        End Get
    End Property

    Public Function GetJyouken() As String
        Dim retString As String = ""
        Dim strJyouken As String = ""
        Dim strKiridodaka As String = ""

        ' Only the height band is checked here, so an unset class still produces text with an
        ' empty class label.
        If KiridoIndex = -1 Then
            Return retString
        End If

        strKiridodaka = Format(mKiridoRange(KiridoIndex).minValue, PFormat.Kiridodaka) & "～"
        ' The top band has no upper bound, so its range ends in ～ followed by a space instead of a
        ' second number.
        If mKiridoRange(KiridoIndex).maxValue <> DBLNULL Then
            strKiridodaka = strKiridodaka & Format(mKiridoRange(KiridoIndex).maxValue, PFormat.Kiridodaka)
        Else
            strKiridodaka = strKiridodaka & " "
        End If

        strJyouken = "岩質区分：" & KubunString & "  切土高(m)：" & strKiridodaka

        retString = strJyouken

        Return retString
    End Function

    Public Function GetKoubai(Optional ByRef minValue As Double = DBLNULL) As String
        Dim strRet As String = ""
        Dim strJyouken As String = ""

        strJyouken = ""

        ' The subclass is required only for classes 0 and 1, because class 2 maps to a single
        ' column. Any missing selection returns an empty string and leaves minValue as passed.
        If m_Kubun1Index = -1 Or (m_Kubun1Index <> 2 And m_Kubun2Index = -1) Or m_KiridoIndex = -1 Then
            Return strRet
        End If

        ' Example: class 0, subclass 0 and height index 2 (20 m and up) read cell (2, 0),
        ' returning the text for 1.7 and setting minValue to 1.7.
        Select Case m_Kubun1Index
            Case 0
                If m_Kubun2Index = 0 Then
                    strJyouken = mKoubaiRange(m_KiridoIndex, 0)
                    minValue = mMinKoubai(m_KiridoIndex, 0).minValue
                Else
                    strJyouken = mKoubaiRange(m_KiridoIndex, 1)
                    minValue = mMinKoubai(m_KiridoIndex, 1).minValue
                End If
            Case 1
                If m_Kubun2Index = 0 Then
                    strJyouken = mKoubaiRange(m_KiridoIndex, 2)
                    minValue = mMinKoubai(m_KiridoIndex, 2).minValue
                Else
                    strJyouken = mKoubaiRange(m_KiridoIndex, 3)
                    minValue = mMinKoubai(m_KiridoIndex, 3).minValue
                End If
            Case 2
                strJyouken = mKoubaiRange(m_KiridoIndex, 4)
                minValue = mMinKoubai(m_KiridoIndex, 4).minValue
        End Select

        strRet = strJyouken

        Return strRet
    End Function

End Class
