' Holds one condition made of KubunIndex (0, 1, 2 shown as Ⅰ, Ⅱ, Ⅲ, and -1 when unset) and Kirido
' (DBLNULL when unset). InitData fills fixed tables of Kirido ranges per KubunIndex column, plus a
' minimum slope and a slope text per row. GetKiridoIndex, GetKoubai and RangeKubun look up the
' stored Kirido in the column of the stored KubunIndex. Copy and CheckModify handle only the two
' stored values, since the tables are rebuilt rather than saved.
Imports CutPlan.basSirialize

<Serializable()> _
Public Class CDataJyouken01

    Private m_KubunIndex As Integer

    Private m_Kirido As Double

    ''' <summary>
    ''' Highest row index, so each table has five rows, 0 to 4.
    ''' </summary>
    Private Const KOUBAI_COUNT = 4
    ''' <summary>
    ''' Rows are slope rows and columns are KubunIndex values; a row with DBLNULL bounds does not
    ''' apply to that column, so each column uses a block of consecutive rows (0: rows 0-3, 1: rows
    ''' 1-3, 2: rows 2-4). NonSerialized keeps these tables out of serialized data; they come from
    ''' InitData.
    ''' </summary>
    <NonSerialized()> _
    Private mKiridoRange(KOUBAI_COUNT, 2) As typKubunRange

    <NonSerialized()> _
    Private mKoubaiRange(KOUBAI_COUNT) As String

    <NonSerialized()> _
    Private mminKoubai(KOUBAI_COUNT) As Double

    Sub InitData()

        Me.m_KubunIndex = -1

        Me.m_Kirido = DBLNULL

        '適用範囲初期値の設定--------------------------------------
        'Ⅰ型
        mKiridoRange(0, 0).minValue = 0.1
        ' Bounds are inclusive and step by 0.1, so neighbouring rows meet without overlap, and a
        ' value between them such as 7.95 falls in no row.
        mKiridoRange(0, 0).maxValue = 7.9
        mKiridoRange(1, 0).minValue = 8.0
        mKiridoRange(1, 0).maxValue = 9.3
        mKiridoRange(2, 0).minValue = 9.4
        mKiridoRange(2, 0).maxValue = 15.1
        mKiridoRange(3, 0).minValue = 15.2
        mKiridoRange(3, 0).maxValue = 19.2
        mKiridoRange(4, 0).minValue = DBLNULL
        mKiridoRange(4, 0).maxValue = DBLNULL


        'Ⅱ型
        mKiridoRange(0, 1).minValue = DBLNULL
        mKiridoRange(0, 1).maxValue = DBLNULL
        mKiridoRange(1, 1).minValue = 0.1
        mKiridoRange(1, 1).maxValue = 7.1
        mKiridoRange(2, 1).minValue = 7.2
        mKiridoRange(2, 1).maxValue = 9.2
        mKiridoRange(3, 1).minValue = 9.3
        mKiridoRange(3, 1).maxValue = 18.4
        mKiridoRange(4, 1).minValue = DBLNULL
        mKiridoRange(4, 1).maxValue = DBLNULL
        'Ⅲ型
        mKiridoRange(0, 2).minValue = DBLNULL
        mKiridoRange(0, 2).maxValue = DBLNULL
        mKiridoRange(1, 2).minValue = DBLNULL
        mKiridoRange(1, 2).maxValue = DBLNULL
        mKiridoRange(2, 2).minValue = 0.1
        mKiridoRange(2, 2).maxValue = 4.3
        mKiridoRange(3, 2).minValue = 4.4
        mKiridoRange(3, 2).maxValue = 7.7
        mKiridoRange(4, 2).minValue = 7.8
        mKiridoRange(4, 2).maxValue = 21.3

        ' The minimum slope rises by 0.2 per row from row 0; the text table below is built from
        ' these values, so they must be set first.
        mminKoubai(0) = 0.6
        mminKoubai(1) = 0.8
        mminKoubai(2) = 1.0
        mminKoubai(3) = 1.2
        mminKoubai(4) = 1.4
        For ii = 0 To KOUBAI_COUNT
            mKoubaiRange(ii) = "1：" & Format(mminKoubai(ii), PFormat.Koubai) & "～"

        Next ii
        '----------------------------------------------------------------


    End Sub

    Sub New()
        Call InitData()
    End Sub

    ''' <summary>
    ''' Only the two stored values are copied, because the range and slope tables hold the same
    ''' constants in every instance.
    ''' </summary>
    Sub Copy(ByVal vData As CDataJyouken01)
        Me.m_KubunIndex = vData.KubunIndex

        Me.m_Kirido = vData.Kirido

    End Sub

    Function CheckModify(ByVal vData As CDataJyouken01) As Boolean
        CheckModify = False

        If Me.m_KubunIndex <> vData.KubunIndex Then
            CheckModify = True
            Exit Function
        End If

        If Me.m_Kirido <> vData.Kirido Then
            CheckModify = True
            Exit Function
        End If

    End Function

    Public Property KubunIndex As Integer
        Get
            Return Me.m_KubunIndex
        End Get
        Set(ByVal value As Integer)
            Me.m_KubunIndex = value
        End Set
    End Property

    Public Property Kirido As Double
        Get
            Return m_Kirido
        End Get
        Set(ByVal value As Double)
            Me.m_Kirido = value
        End Set
    End Property

    '20160722 自動算出 Add ST
    '区分別の切土高の範囲及び勾配の検索範囲を返す
    '※切土高の範囲及び勾配より小さ順
    Public Sub RangeKubun(ByVal MinCollect As Collection, ByVal MaxCollect As Collection, ByVal koubaiCollect As Collection)
        Dim cnt As Integer
        ' Appends one entry to each collection for every row that applies to the stored
        ' KubunIndex, in row order, so the three collections stay aligned and ascend. Example:
        ' KubunIndex 1 adds 0.1/7.1, 7.2/9.2 and 9.3/18.4 with the texts of rows 1 to 3.
        ' KubunIndex must be 0 to 2, since -1 indexes outside the table.
        For ii = 0 To KOUBAI_COUNT
            If (mKiridoRange(ii, Me.m_KubunIndex).minValue <> DBLNULL) And (mKiridoRange(ii, Me.m_KubunIndex).maxValue <> DBLNULL) Then
                MinCollect.Add(mKiridoRange(ii, Me.m_KubunIndex).minValue)
                MaxCollect.Add(mKiridoRange(ii, Me.m_KubunIndex).maxValue)
                koubaiCollect.Add(mKoubaiRange(ii))
            End If
        Next
    End Sub

    'ユーザーの任意の勾配を追加
    Public Sub RangeKoubai(ByVal koubaiCollect As Collection)
        ' Appends all five slope texts in row order, whatever the stored KubunIndex or Kirido.
        For ii = 0 To KOUBAI_COUNT
            koubaiCollect.Add(mKoubaiRange(ii))
        Next
    End Sub
    '20160722 自動算出 Add ED

    Public ReadOnly Property KubunString As String
        Get
            ' Any index other than 0, 1 or 2, including the unset -1, gives an empty string.
            Dim mStrPtn As String
            mStrPtn = ""
            If Me.m_KubunIndex = 0 Then
                mStrPtn = "Ⅰ"
            ElseIf Me.m_KubunIndex = 1 Then
                mStrPtn = "Ⅱ"
            ElseIf Me.m_KubunIndex = 2 Then
                mStrPtn = "Ⅲ"
            End If

            Return mStrPtn

        End Get
    End Property

    Function GetJyouken() As String
        Dim wKirido As String = ""
        ' An unset Kirido shows as an empty value in the label instead of the sentinel number.
        If m_Kirido <> DBLNULL Then wKirido = Format(Me.Kirido, PFormat.Kiridodaka)
        GetJyouken = "地山区分：" & Me.KubunString & "  切土高：" & wKirido & "(m)"

    End Function



    Public Function GetKiridoIndex() As Integer

        ' Returns the position of the matching row counted from the first row that applies to the
        ' KubunIndex, not the table row itself, or -1 when a value is unset, when Kirido lies
        ' outside every row, or when KubunIndex is not 0 to 2. Example: KubunIndex 1 with Kirido
        ' 8.0 misses row 1 (0.1-7.1), matches row 2 (7.2-9.2) and returns 1.
        GetKiridoIndex = -1

        If m_KubunIndex = -1 Or m_Kirido = DBLNULL Then
            Exit Function
        End If

        GetKiridoIndex = GetKiridoIndex
        '地山区分ごとの分類
        Select Case Me.m_KubunIndex
            Case 0
                'ⅠーA

                If mKiridoRange(0, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(0, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 0
                    'ⅠーB
                ElseIf mKiridoRange(1, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 1
                    'ⅠーC
                ElseIf mKiridoRange(2, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 2
                    'ⅠーD
                ElseIf mKiridoRange(3, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 3
                    'それ以外
                Else

                End If
            Case 1
                'ⅡーＢ
                If mKiridoRange(1, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 0
                    'ⅡーC
                ElseIf mKiridoRange(2, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 1
                    'ⅡーD
                ElseIf mKiridoRange(3, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 2
                    'それ以外
                Else
                End If
            Case 2
                'ⅢーC
                If mKiridoRange(2, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 0
                    'ⅢーD
                ElseIf mKiridoRange(3, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 1

                    'ⅢーE
                ElseIf mKiridoRange(4, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(4, Me.m_KubunIndex).maxValue Then
                    GetKiridoIndex = 2
                    'それ以外
                Else
                End If

        End Select

    End Function


    ''' <summary>
    ''' Returns the slope text of the table row that contains Kirido and puts that row's minimum
    ''' slope into minValue; unlike GetKiridoIndex it uses the absolute row, so KubunIndex 1 with
    ''' Kirido 8.0 gives row 2 and a minimum of 1.0. With either value unset it returns an empty
    ''' string and leaves both ByRef arguments untouched.
    ''' </summary>
    Public Function GetKoubai(Optional ByRef ErrNo As Integer = 0, Optional ByRef minValue As Double = DBLNULL) As String

        GetKoubai = ""
        Dim mStrPtn As String

        mStrPtn = ""
        If m_KubunIndex = -1 Or m_Kirido = DBLNULL Then
            Exit Function
        End If

        '地山区分ごとの分類
        Select Case Me.m_KubunIndex
            Case 0
                'ⅠーA

                If mKiridoRange(0, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(0, Me.m_KubunIndex).maxValue Then
                    mStrPtn = mKoubaiRange(0)
                    minValue = mminKoubai(0)
                    'ⅠーB
                ElseIf mKiridoRange(1, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, Me.m_KubunIndex).maxValue Then
                    mStrPtn = mKoubaiRange(1)
                    minValue = mminKoubai(1)
                    'ⅠーC
                ElseIf mKiridoRange(2, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, Me.m_KubunIndex).maxValue Then
                    mStrPtn = mKoubaiRange(2)
                    minValue = mminKoubai(2)
                    'ⅠーD
                ElseIf mKiridoRange(3, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, Me.m_KubunIndex).maxValue Then
                    mStrPtn = mKoubaiRange(3)
                    minValue = mminKoubai(3)

                    'それ以外
                Else
                    ' A Kirido outside every row of the column sets ErrNo to 1 and leaves minValue
                    ' as it was passed in.
                    ErrNo = 1
                End If
            Case 1
                'ⅡーＢ
                If mKiridoRange(1, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(1, Me.m_KubunIndex).maxValue Then
                    mStrPtn = mKoubaiRange(1)
                    minValue = mminKoubai(1)
                    'ⅡーC
                ElseIf mKiridoRange(2, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, Me.m_KubunIndex).maxValue Then
                    mStrPtn = mKoubaiRange(2)
                    minValue = mminKoubai(2)

                    'ⅡーD
                ElseIf mKiridoRange(3, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, Me.m_KubunIndex).maxValue Then
                    mStrPtn = mKoubaiRange(3)
                    minValue = mminKoubai(3)
                    'それ以外
                Else
                    ErrNo = 1
                End If
            Case 2
                'ⅢーC
                If mKiridoRange(2, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(2, Me.m_KubunIndex).maxValue Then
                    mStrPtn = mKoubaiRange(2)
                    minValue = mminKoubai(2)
                    'ⅢーD
                ElseIf mKiridoRange(3, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(3, Me.m_KubunIndex).maxValue Then

                    mStrPtn = mKoubaiRange(3)
                    minValue = mminKoubai(3)

                    'ⅢーE
                ElseIf mKiridoRange(4, Me.m_KubunIndex).minValue <= m_Kirido And m_Kirido <= mKiridoRange(4, Me.m_KubunIndex).maxValue Then
                    mStrPtn = mKoubaiRange(4)
                    minValue = mminKoubai(4)
                    'それ以外
                Else
                    ErrNo = 1
                End If

        End Select
        ' ErrNo is set here but never cleared, so a caller that passes in 1 gets the message even
        ' when a row matched; a KubunIndex outside 0 to 2 matches no Case and returns an empty
        ' string with ErrNo unchanged.
        If ErrNo = 1 Then
            mStrPtn = "適用範囲を超えています"
        End If

        GetKoubai = mStrPtn

    End Function

End Class
