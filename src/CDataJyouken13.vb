''' <summary>
''' Holds a rock class index (0 to 3) and a cut-height band index (0 to 2), both -1 until chosen,
''' and looks up the recommended minimum slope for the pair. The lookup uses a 3 by 4 table that
''' InitData fills. The numeric table mMinKoubai and its formatted twin mKoubaiRange share the
''' layout (height band, class), so GetKoubai returns matching text and number from one cell.
''' RangeKubun lists every height band with its slope for the current class, and GetJyouken builds
''' the condition label. Copy and CheckModify handle only the two indices.
''' </summary>
<Serializable()> _
Public Class CDataJyouken13
    Private m_KubunIndex As Integer
    Private m_KiridoIndex As Integer

    ''' <summary>
    ''' Height bands 0 to 10, 10 to 20 and 20 upward; the last upper bound is DBLNULL, meaning
    ''' open-ended. These tables are NonSerialized, so only InitData fills them.
    ''' </summary>
    <NonSerialized()> _
    Private mKiridoRange(2) As basSirialize.typKubunRange
    <NonSerialized()> _
    Private mKoubaiRange(2, 3) As String
    <NonSerialized()> _
    Private mMinKoubai(2, 3) As basSirialize.typKubunRange


    Public Sub InitData()
        Dim i As Integer
        Dim j As Integer
        m_KubunIndex = -1
        m_KiridoIndex = -1

        mKiridoRange(0).minValue = 0
        mKiridoRange(0).maxValue = 10
        mKiridoRange(1).minValue = 10
        mKiridoRange(1).maxValue = 20
        mKiridoRange(2).minValue = 20
        mKiridoRange(2).maxValue = DBLNULL

        ' Class 0 uses the same ratio, 0.5, for every height band, while the other classes grow
        ' with height; class 3, for example, goes 1.0, 1.3, 1.5.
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

        ' Formats every cell in the same way as the sibling classes; none of the 12 cells here is
        ' DBLNULL, so no empty entries arise.
        For j = 0 To 3
            For i = 0 To 2
                mKoubaiRange(i, j) = "1：" & Format(mMinKoubai(i, j).minValue, PFormat.Koubai) & "～"
            Next
        Next

    End Sub

    Public Sub New()
        Call InitData()
    End Sub


    Public Sub Copy(ByVal vData As CDataJyouken13)
        m_KubunIndex = vData.KubunIndex
        m_KiridoIndex = vData.KiridoIndex
    End Sub

    Public Function CheckModify(ByVal vData As CDataJyouken13) As Boolean
        Dim ret As Boolean = False

        If m_KubunIndex <> vData.KubunIndex Then
            ret = True
        ElseIf m_KiridoIndex <> vData.KiridoIndex Then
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

    Public Property KiridoIndex() As Integer
        Get
            Return m_KiridoIndex
        End Get
        Set(ByVal value As Integer)
            m_KiridoIndex = value
        End Set
    End Property

    ''' <summary>
    ''' m_KubunIndex is used directly as the column, so a class from 0 to 3 must be selected before
    ''' calling. Each band adds its bounds and slope text at the same position in the three
    ''' caller-owned collections.
    ''' </summary>
    Public Sub RangeKubun(ByVal MinCollect As Collection, ByVal MaxCollect As Collection, ByVal koubaiCollect As Collection)
        Dim i As Integer

        For i = 0 To 2
            If mKiridoRange(i).minValue = DBLNULL And mKiridoRange(i).maxValue = DBLNULL Then
            Else
                MinCollect.Add(mKiridoRange(i).minValue)
                MaxCollect.Add(mKiridoRange(i).maxValue)
                koubaiCollect.Add(mKoubaiRange(i, m_KubunIndex))
            End If
        Next

    End Sub

    Public ReadOnly Property KubunString() As String
        Get
            Dim retString As String = ""
            ' Class indices map to the labels 1, 2, M3、S3 and M4、S4; the unset -1 gives an empty
            ' label.
            Select Case m_KubunIndex
                Case 0
                    retString = "1"
                Case 1
                    retString = "2"
                Case 2
                    retString = "M3、S3"
                Case 3
                    retString = "M4、S4"
            End Select
            Return retString
        End Get
    End Property

    Public Function GetJyouken() As String
        Dim retString As String = ""
        Dim strJyouken As String = ""
        Dim strKiridodaka As String = ""

        ' Unlike the class with subclasses, this needs both selections before building any text.
        If KiridoIndex = -1 Or KubunIndex = -1 Then
            Return retString
        End If

        strKiridodaka = Format(mKiridoRange(KiridoIndex).minValue, PFormat.Kiridodaka) & "～"
        ' For the open top band nothing follows ～, so the range reads as the lower bound alone
        ' followed by ～.
        If mKiridoRange(KiridoIndex).maxValue <> DBLNULL Then
            strKiridodaka = strKiridodaka & Format(mKiridoRange(KiridoIndex).maxValue, PFormat.Kiridodaka)
        End If

        strJyouken = "岩質区分：" & KubunString & "  切土高(m)：" & strKiridodaka

        retString = strJyouken

        Return retString
    End Function

    Public Function GetKoubai(Optional ByRef minValue As Double = DBLNULL) As String
        Dim strRet As String = ""
        Dim strJyouken As String = ""

        strJyouken = ""

        ' A missing selection returns empty and leaves minValue as passed. Otherwise text and
        ' number come from one cell; for example, class 2 with height index 1 reads cell (1, 2)
        ' and gives 1.2.
        If m_KubunIndex = -1 Or m_KiridoIndex = -1 Then
            Return strRet
        End If

        strJyouken = mKoubaiRange(m_KiridoIndex, m_KubunIndex)
        minValue = mMinKoubai(m_KiridoIndex, m_KubunIndex).minValue

        strRet = strJyouken

        Return strRet
    End Function

End Class
