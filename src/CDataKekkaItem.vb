' Holds one result row: a main book type, a list of book types, a book side, a judgement type, the
' condition text, the result slope text and a numeric minimum slope. InitData gives every field an
' unset value: -1, an empty string, DBLNULL or an empty Collection. Copy and CheckModify walk the
' same fields, including the list item by item.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

<Serializable()> Public Class CDataKekkaItem

    Private m_MainBookType As Integer         '本表示
    ''' <summary>
    ''' A VB Collection, so items are read by 1-based index.
    ''' </summary>
    Private mBookTypeList As Collection       '表示
    Private m_BookType As Integer             '表・裏
    Private m_HanteiType As Integer           '判定結果
    Private m_Jyouken As String               '適用条件
    Private m_KekkaKoubai As String           '計算結果勾配
    Private m_minKoubai As Double             '計画の勾配範囲(数式用）

    Sub InitData()
        m_MainBookType = -1
        mBookTypeList = New Collection
        m_BookType = -1
        m_HanteiType = -1
        m_Jyouken = ""
        m_KekkaKoubai = ""
        m_minKoubai = DBLNULL
    End Sub

    Sub New()
        InitData()
    End Sub

    Sub Copy(ByVal vData As CDataKekkaItem)
        m_MainBookType = vData.MainBookType
        ' Copies the items into a new Collection, so a later change to either list does not show
        ' in the other.
        mBookTypeList = New Collection
        For Each wItem As Object In vData.BookTypeList
            mBookTypeList.Add(wItem)
        Next wItem
        m_BookType = vData.BookType
        m_HanteiType = vData.HanteiType
        m_Jyouken = vData.Jyouken
        m_KekkaKoubai = vData.KekkaKoubai
        m_minKoubai = vData.minKoubai
    End Sub

    ''' <summary>
    ''' Returns True at the first field that differs and False only when all fields match, the list
    ''' included.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataKekkaItem) As Boolean
        CheckModify = False
        If m_MainBookType <> vData.MainBookType Then
            Return True
        End If

        ' Lists of different counts differ; otherwise items are compared by position.
        If mBookTypeList.Count <> vData.BookTypeList.Count Then
            Return True
        End If
        For wIndex As Integer = 1 To mBookTypeList.Count
            ' Items are Object and are compared late-bound under Option Strict Off, so items of
            ' different types are compared using VB conversion rules.
            If mBookTypeList.Item(wIndex) <> vData.BookTypeList.Item(wIndex) Then
                Return True
            End If
        Next wIndex

        If m_BookType <> vData.BookType Then Return True
        If m_HanteiType <> vData.HanteiType Then Return True
        If m_Jyouken <> vData.Jyouken Then Return True
        If m_KekkaKoubai <> vData.KekkaKoubai Then Return True
        If m_minKoubai <> vData.minKoubai Then Return True

    End Function

    Property MainBookType() As Integer
        Get
            MainBookType = m_MainBookType
        End Get
        Set(ByVal Value As Integer)
            m_MainBookType = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter hands out the live Collection and the setter stores the caller's reference, so
    ''' changes made through either side show in this item. Only Copy builds an independent list.
    ''' </summary>
    Property BookTypeList() As Collection
        Get
            BookTypeList = mBookTypeList
        End Get
        Set(ByVal Value As Collection)
            mBookTypeList = Value
        End Set
    End Property

    Property BookType() As Integer
        Get
            BookType = m_BookType
        End Get
        Set(ByVal Value As Integer)
            m_BookType = Value
        End Set
    End Property

    Property HanteiType() As Integer
        Get
            HanteiType = m_HanteiType
        End Get
        Set(ByVal Value As Integer)
            m_HanteiType = Value
        End Set
    End Property

    Property Jyouken() As String
        Get
            Jyouken = m_Jyouken
        End Get
        Set(ByVal Value As String)
            m_Jyouken = Value
        End Set
    End Property

    Property KekkaKoubai() As String
        Get
            KekkaKoubai = m_KekkaKoubai
        End Get
        Set(ByVal Value As String)
            m_KekkaKoubai = Value
        End Set
    End Property

    ''' <summary>
    ''' DBLNULL means no numeric minimum slope has been recorded.
    ''' </summary>
    Property minKoubai() As Double
        Get
            minKoubai = m_minKoubai
        End Get
        Set(ByVal Value As Double)
            m_minKoubai = Value
        End Set
    End Property

End Class
