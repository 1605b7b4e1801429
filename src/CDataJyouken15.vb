' Holds one calculation condition made of a class index (0 to 2, shown as Ⅰ to Ⅲ) and a height
' value. It maps that pair onto fixed range tables to find a minimum slope. InitData fills two
' tables: a 5×3 grid of height bands with one column per class index, and five minimum slopes with
' their display strings. Rows a column does not use hold DBLNULL. GetKiridoIndex and GetKoubai
' scan the column chosen by KubunIndex for the band that holds Kirido, while RangeKubun and
' RangeKoubai copy table rows out to caller collections.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

<Serializable()> Public Class CDataJyouken15

    '安定性の計算条件
    Private m_KubunIndex As Integer         '区分インデックス
    Private m_Kirido As Double              '切取高

    ''' <summary>
    ''' Height bands are indexed as (row, class index). Each row lines up with the same row of
    ''' mMinKoubai and mKoubaiRange. These tables are not part of saved data and are filled only by
    ''' InitData.
    ''' </summary>
    <NonSerialized()> Private mKiridoRange(4, 2) As basSirialize.typKubunRange
    ''' <summary>
    ''' Display text for each minimum slope, built in InitData from mMinKoubai.
    ''' </summary>
    <NonSerialized()> Private mKoubaiRange(4) As String
    <NonSerialized()> Private mMinKoubai(4) As Double

    '計算条件初期化
    Sub InitData()
        ' -1 and DBLNULL mark both inputs as not yet set. GetKiridoIndex and GetKoubai return
        ' early while either one is unset.
        m_KubunIndex = -1                       '区分インデックス
        m_Kirido = DBLNULL                    '切取高

        '岩質区分範囲
        mKiridoRange(0, 0).minValue = 0.1
        ' Bands are closed ranges with a 0.1 step between them, so a value such as 7.45 falls
        ' between rows 0 and 1 of column 0 and matches no band.
        mKiridoRange(0, 0).maxValue = 7.4
        mKiridoRange(1, 0).minValue = 7.5
        mKiridoRange(1, 0).maxValue = 19.6
        mKiridoRange(2, 0).minValue = 19.7
        mKiridoRange(2, 0).maxValue = 42.7
        ' Rows 3 and 4 are unused for class 0. DBLNULL in both bounds makes RangeKubun skip them.
        mKiridoRange(3, 0).minValue = DBLNULL
        mKiridoRange(3, 0).maxValue = DBLNULL
        mKiridoRange(4, 0).minValue = DBLNULL
        mKiridoRange(4, 0).maxValue = DBLNULL

        mKiridoRange(0, 1).minValue = DBLNULL
        mKiridoRange(0, 1).maxValue = DBLNULL
        mKiridoRange(1, 1).minValue = 0.1
        mKiridoRange(1, 1).maxValue = 9.7
        mKiridoRange(2, 1).minValue = 9.8
        mKiridoRange(2, 1).maxValue = 18.7
        mKiridoRange(3, 1).minValue = 18.8
        mKiridoRange(3, 1).maxValue = 36.4
        mKiridoRange(4, 1).minValue = DBLNULL
        mKiridoRange(4, 1).maxValue = DBLNULL

        mKiridoRange(0, 2).minValue = DBLNULL
        mKiridoRange(0, 2).maxValue = DBLNULL
        mKiridoRange(1, 2).minValue = 0.1
        mKiridoRange(1, 2).maxValue = 4.4
        mKiridoRange(2, 2).minValue = 4.5
        mKiridoRange(2, 2).maxValue = 11.4
        mKiridoRange(3, 2).minValue = 11.5
        mKiridoRange(3, 2).maxValue = 23.0
        mKiridoRange(4, 2).minValue = 23.1
        mKiridoRange(4, 2).maxValue = 51.3

        '勾配範囲
        mMinKoubai(0) = 0.8
        ' Row i here is the slope for row i of every mKiridoRange column, so within a column a
        ' higher height band gets a larger minimum slope.
        mMinKoubai(1) = 1
        mMinKoubai(2) = 1.2
        mMinKoubai(3) = 1.5
        mMinKoubai(4) = 2.0

        For wIndex As Integer = 0 To 4
            ' Each string is "1：", then the slope formatted with PFormat.Koubai, then "～".
            ' GetKoubai and both Range methods hand out these same strings.
            mKoubaiRange(wIndex) = "1：" & Format(mMinKoubai(wIndex), PFormat.Koubai) & "～"
        Next wIndex
    End Sub

    Sub New()
        InitData()
    End Sub

    ''' <summary>
    ''' Copies only the two inputs, because the range tables are constants rebuilt by the
    ''' constructor.
    ''' </summary>
    Sub Copy(ByVal vData As CDataJyouken15)
        m_KubunIndex = vData.KubunIndex
        m_Kirido = vData.Kirido
    End Sub

    ''' <summary>
    ''' Returns True at the first input that differs from vData and False when both match. Kirido is
    ''' compared exactly as a Double.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataJyouken15) As Boolean
        CheckModify = False
        If m_KubunIndex <> vData.KubunIndex Then Return True
        If m_Kirido <> vData.Kirido Then Return True

    End Function

    Property KubunIndex() As Integer
        Get
            KubunIndex = m_KubunIndex
        End Get
        Set(ByVal Value As Integer)
            m_KubunIndex = Value
        End Set
    End Property

    Property Kirido() As Double
        Get
            Kirido = m_Kirido
        End Get
        Set(ByVal Value As Double)
            m_Kirido = Value
        End Set
    End Property

    ''' <summary>
    ''' Index 0, 1 and 2 give Ⅰ, Ⅱ and Ⅲ. -1 or any other value gives an empty string.
    ''' </summary>
    ReadOnly Property KubunString() As String
        Get
            KubunString = ""
            Select Case m_KubunIndex
                Case 0
                    KubunString = "Ⅰ"
                Case 1
                    KubunString = "Ⅱ"
                Case 2
                    KubunString = "Ⅲ"
            End Select
        End Get
    End Property

    '区分範囲取得
    Public Sub RangeKubun(ByVal MinCollect As Collection, ByVal MaxCollect As Collection, ByVal koubaiCollect As Collection)
        ' KubunIndex must be 0 to 2 here, because it is used as the column index without a check.
        ' The loop appends to the three collections without clearing them and skips rows whose
        ' bounds are DBLNULL. For example, class 2 adds rows 1 to 4, so each collection gets four
        ' entries at matching positions.
        For wIndex As Integer = 0 To 4
            If mKiridoRange(wIndex, m_KubunIndex).minValue = DBLNULL Or mKiridoRange(wIndex, m_KubunIndex).maxValue = DBLNULL Then
                Continue For
            End If
            MinCollect.Add(mKiridoRange(wIndex, m_KubunIndex).minValue)
            MaxCollect.Add(mKiridoRange(wIndex, m_KubunIndex).maxValue)
            koubaiCollect.Add(mKoubaiRange(wIndex))
        Next wIndex
    End Sub

    '勾配範囲取得
    Public Sub RangeKoubai(ByVal koubaiCollect As Collection)
        ' Adds all five slope strings, whatever the class index or height.
        For wIndex As Integer = 0 To 4
            koubaiCollect.Add(mKoubaiRange(wIndex))
        Next wIndex
    End Sub

    '適用条件（勾配範囲）取得 （計画・検討シート）
    Function GetJyouken() As String
        Dim wKirido As String = ""
        ' An unset height leaves the height part empty while the class part is still written. For
        ' example, class 1 with height 12.0 gives Ⅱ and 12.0 formatted with PFormat.Kiridodaka.
        If m_Kirido <> DBLNULL Then wKirido = Format(Kirido, PFormat.Kiridodaka)
        GetJyouken = "岩質区分：" & KubunString & "  切土高：" & wKirido & "(m)"
    End Function

    '切土高の範囲インデックス
    Function GetKiridoIndex() As Integer

        ' Returns the band's position among the rows the class actually uses, not the table row.
        ' Class 1 with height 12.0 lies in row 2 (9.8 to 18.7) but returns 1, since class 1 starts
        ' at row 1. -1 means an input is unset or no band matched.
        GetKiridoIndex = -1

        If m_KubunIndex = -1 Or m_Kirido = DBLNULL Then
            Exit Function
        End If

        GetKiridoIndex = -1
        ' Each case tests only the rows its column uses, in rising order, and the first band that
        ' contains Kirido wins.
        Select Case m_KubunIndex
            Case 0
                If mKiridoRange(0, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(0, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 0
                ElseIf mKiridoRange(1, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 1
                ElseIf mKiridoRange(2, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 2
                End If

            Case 1
                If mKiridoRange(1, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 0
                ElseIf mKiridoRange(2, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 1
                ElseIf mKiridoRange(3, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 2
                End If

            Case 2
                If mKiridoRange(1, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 0
                ElseIf mKiridoRange(2, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 1
                ElseIf mKiridoRange(3, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 2
                ElseIf mKiridoRange(4, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(4, m_KubunIndex).maxValue Then
                    GetKiridoIndex = 3
                End If

        End Select
    End Function
    '勾配範囲取得
    Function GetKoubai(Optional ByRef ErrNo As Integer = 0, Optional ByRef minValue As Double = DBLNULL) As String

        ' Returns an empty string when either input is unset. ErrNo and minValue are then left as
        ' the caller passed them.
        GetKoubai = ""
        Dim wKoubai As String = ""

        If m_KubunIndex = -1 Or m_Kirido = DBLNULL Then
            Exit Function
        End If

        ' Unlike GetKiridoIndex, this uses the table row directly, so class 1 with height 12.0
        ' picks row 2 and returns mKoubaiRange(2) with minValue 1.2. A height below the lowest
        ' band, above the highest, or in a gap such as 18.75 for class 1 sets ErrNo to 1 and
        ' leaves minValue unchanged.
        Select Case m_KubunIndex
            Case 0
                If mKiridoRange(0, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(0, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(0)
                    minValue = mMinKoubai(0)
                ElseIf mKiridoRange(1, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(1)
                    minValue = mMinKoubai(1)
                ElseIf mKiridoRange(2, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(2)
                    minValue = mMinKoubai(2)
                Else
                    ErrNo = 1
                End If

            Case 1
                If mKiridoRange(1, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(1)
                    minValue = mMinKoubai(1)
                ElseIf mKiridoRange(2, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(2)
                    minValue = mMinKoubai(2)
                ElseIf mKiridoRange(3, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(3)
                    minValue = mMinKoubai(3)
                Else
                    ErrNo = 1
                End If

            Case 2
                If mKiridoRange(1, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(1)
                    minValue = mMinKoubai(1)
                ElseIf mKiridoRange(2, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(2)
                    minValue = mMinKoubai(2)
                ElseIf mKiridoRange(3, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(3)
                    minValue = mMinKoubai(3)
                ElseIf mKiridoRange(4, m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(4, m_KubunIndex).maxValue Then
                    wKoubai = mKoubaiRange(4)
                    minValue = mMinKoubai(4)
                Else
                    ErrNo = 1
                End If
        End Select

        ' ErrNo is only ever set to 1, never cleared. A caller must pass in 0 to tell a match
        ' apart from an earlier error.
        If ErrNo = 1 Then
            wKoubai = "適用範囲を超えています"
        End If

        GetKoubai = wKoubai

    End Function


End Class
