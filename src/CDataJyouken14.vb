''' <summary>
''' Holds a rock class index (0 to 4) and a cut-height band index (0 to 2), both -1 until chosen,
''' and looks up the recommended minimum slope for the pair in a table that InitData fills.
''' mMinKoubai holds the numbers and mKoubaiRange the matching display text, both indexed (height
''' band, class). One cell has no value, and its text is left empty. RangeKoubaiKirido supplies
''' per-band slope text and height labels for a list. GetKununString splits the class into two label
''' parts that GetJyouken joins, and Copy and CheckModify deal only with the two indices.
''' </summary>
<Serializable()> _
Public Class CDataJyouken14
    Private m_KubunIndex As Integer
    Private m_KiridoIndex As Integer

    ''' <summary>
    ''' Height bands 0 to 10, 10 to 20 and 20 upward, with DBLNULL as the open top bound. The tables
    ''' are NonSerialized, so only InitData fills them.
    ''' </summary>
    <NonSerialized()> _
    Private mKiridoRange(2) As basSirialize.typKubunRange
    <NonSerialized()> _
    Private mKoubaiRange(2, 4) As String
    <NonSerialized()> _
    Private mMinKoubai(2, 4) As basSirialize.typKubunRange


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

        mMinKoubai(0, 0).minValue = 0.2
        mMinKoubai(1, 0).minValue = 0.2
        mMinKoubai(2, 0).minValue = 0.3

        mMinKoubai(0, 1).minValue = 0.3
        mMinKoubai(1, 1).minValue = 0.5
        mMinKoubai(2, 1).minValue = 0.9

        mMinKoubai(0, 2).minValue = 0.5
        mMinKoubai(1, 2).minValue = 0.9
        mMinKoubai(2, 2).minValue = 1.0

        mMinKoubai(0, 3).minValue = 0.8
        mMinKoubai(1, 3).minValue = 1.0
        mMinKoubai(2, 3).minValue = 1.2

        mMinKoubai(0, 4).minValue = 0.9
        mMinKoubai(1, 4).minValue = 1.2
        ' Class 4 has no slope for the band of 20 m and up, so this cell holds the DBLNULL
        ' sentinel instead of a ratio.
        mMinKoubai(2, 4).minValue = DBLNULL

        For j = 0 To 4
            For i = 0 To 2
                ' Checking for DBLNULL keeps the sentinel out of the text. GetKoubai then returns
                ' an empty string for that cell and passes DBLNULL back through minValue.
                If mMinKoubai(i, j).minValue = DBLNULL Then
                    mKoubaiRange(i, j) = ""
                Else
                    mKoubaiRange(i, j) = "1：" & Format(mMinKoubai(i, j).minValue, PFormat.Koubai) & "～"
                End If
            Next
        Next

    End Sub

    Public Sub New()
        Call InitData()
    End Sub


    Public Sub Copy(ByVal vData As CDataJyouken14)
        m_KubunIndex = vData.KubunIndex
        m_KiridoIndex = vData.KiridoIndex
    End Sub

    Public Function CheckModify(ByVal vData As CDataJyouken14) As Boolean
        Dim ret As Boolean = False

        ' Only the two indices are compared; the tables are rebuilt by the constructor, not
        ' copied.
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
    ''' Fills two caller-owned collections in band order. The slope column is m_KubunIndex used
    ''' directly, so a class from 0 to 4 must be selected first; the height labels do not depend on
    ''' any selection.
    ''' </summary>
    Public Sub RangeKoubaiKirido(ByVal koubaiCollect As Collection, ByVal kiridoCollect As Collection)
        Dim i As Integer

        For i = 0 To 2
            koubaiCollect.Add(mKoubaiRange(i, m_KubunIndex))
        Next

        kiridoCollect.Add(Format(mKiridoRange(0).minValue, PFormat.Kiridodaka) & "～" & Format(mKiridoRange(0).maxValue, PFormat.Kiridodaka))
        kiridoCollect.Add(Format(mKiridoRange(1).minValue, PFormat.Kiridodaka) & "～" & Format(mKiridoRange(1).maxValue, PFormat.Kiridodaka))
        ' The top band has no upper bound, so its label ends at ～, while the first two labels join
        ' both bounds.
        kiridoCollect.Add(Format(mKiridoRange(2).minValue, PFormat.Kiridodaka) & "～")
    End Sub

    ''' <summary>
    ''' Returns the class as a large part and a small part; for example, index 3 gives D and M. An
    ''' index outside 0 to 4 leaves both ByRef arguments as passed in.
    ''' </summary>
    Public Sub GetKununString(ByRef largeString As String, ByRef smallString As String)
        Select Case m_KubunIndex
            Case 0
                largeString = "A～C"
                smallString = "H"
            Case 1
                largeString = "C"
                smallString = "M"
            Case 2
                largeString = "C"
                smallString = "L"
            Case 3
                largeString = "D"
                smallString = "M"
            Case 4
                largeString = "D"
                smallString = "L"
        End Select
    End Sub

    Public Function GetJyouken() As String
        Dim retString As String = ""
        Dim strJyouken As String = ""
        Dim strKiridodaka As String = ""

        If KiridoIndex = -1 Or KubunIndex = -1 Then
            Return retString
        End If

        strKiridodaka = Format(mKiridoRange(KiridoIndex).minValue, PFormat.Kiridodaka) & "～"
        If mKiridoRange(KiridoIndex).maxValue <> DBLNULL Then
            strKiridodaka = strKiridodaka & Format(mKiridoRange(KiridoIndex).maxValue, PFormat.Kiridodaka)
        End If

        Dim kubunStr1 As String = ""
        Dim kubunStr2 As String = ""

        ' GetJyouken passes empty strings, so the class text stays empty for any index without a
        ' Case. The two parts are joined with no separator, e.g. CM for index 1.
        Call GetKununString(kubunStr1, kubunStr2)

        strJyouken = "岩質区分：" & kubunStr1 & kubunStr2 & "  切土高(m)：" & strKiridodaka

        retString = strJyouken

        Return retString
    End Function

    Public Function GetKoubai(Optional ByRef minValue As Double = DBLNULL) As String
        Dim retString As String = ""
        Dim strJyouken As String = ""

        strJyouken = ""

        ' Example: class 1 with height index 2 reads cell (2, 1), returning the text for 0.9 and
        ' setting minValue to 0.9; class 4 with height index 2 returns an empty string.
        If m_KubunIndex = -1 Or m_KiridoIndex = -1 Then
            Return retString
        End If

        strJyouken = mKoubaiRange(m_KiridoIndex, m_KubunIndex)
        minValue = mMinKoubai(m_KiridoIndex, m_KubunIndex).minValue

        retString = strJyouken

        Return retString
    End Function

End Class
