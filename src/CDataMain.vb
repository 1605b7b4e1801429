' Holds the top-level saved data: version information, the list of plan books, the selected book's
' number, a job name and a remark. InitData fills the book list with BOOK_COUNT new entries and
' selects book 1. Copy and CheckModify hand the book list to CDataCommonBookList.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

<Serializable()> Public Class CDataMain

    'バージョン管理
    Property ApplicationName() As String
    ''' <summary>
    ''' These auto-properties are not touched by InitData, Copy or CheckModify.
    ''' </summary>
    Property ApplicationVersion() As Single
    Property DataVersion() As Single
    Property OSVersion() As String

    Private m_SelectBookIndex As Integer    '選択している計画帳票の領域番号
    Private mBookInfo As New CDataCommonBookList      '計画帳票（計画帳）
    Private m_Gyoumumei As String           '業務名
    Private m_Bikou As String               '備考


    Sub InitData()
        ' Book numbers start at 1.
        m_SelectBookIndex = 1
        ' The list's own InitData runs first, then BOOK_COUNT entries are appended.
        mBookInfo.InitData()
        For wIndex As Integer = 1 To BOOK_COUNT
            mBookInfo.AddNew()
        Next wIndex
        m_Gyoumumei = ""
        m_Bikou = ""
    End Sub

    Sub New()
        InitData()
    End Sub

    ''' <summary>
    ''' Copies the selection, the books and the text fields. The version properties stay as they
    ''' are.
    ''' </summary>
    Sub Copy(ByVal vData As CDataMain)
        m_SelectBookIndex = vData.SelectBookIndex
        mBookInfo.Copy(vData.mBookInfo)
        m_Gyoumumei = vData.Gyoumumei
        m_Bikou = vData.Bikou

    End Sub

    ''' <summary>
    ''' Returns True at the first difference. The book list check is done by
    ''' CDataCommonBookList.CheckModify.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataMain) As Boolean
        CheckModify = False

        If m_SelectBookIndex <> vData.SelectBookIndex Then
            Return True
        End If
        If mBookInfo.CheckModify(vData.BookInfo) Then
            Return True
        End If
        If m_Gyoumumei <> vData.Gyoumumei Then
            Return True
        End If
        If m_Bikou <> vData.Bikou Then
            Return True
        End If

    End Function


    '選択している計画帳票の領域番号
    Property SelectBookIndex() As Integer
        Get
            SelectBookIndex = m_SelectBookIndex
        End Get
        Set(ByVal Value As Integer)
            m_SelectBookIndex = Value
        End Set
    End Property

    Property BookInfo() As CDataCommonBookList
        Get
            BookInfo = mBookInfo
        End Get
        Set(ByVal Value As CDataCommonBookList)
            mBookInfo = Value
        End Set
    End Property

    Property Gyoumumei() As String
        Get
            Gyoumumei = m_Gyoumumei
        End Get
        Set(ByVal Value As String)
            m_Gyoumumei = Value
        End Set
    End Property
    Property Bikou() As String
        Get
            Bikou = m_Bikou
        End Get
        Set(ByVal Value As String)
            m_Bikou = Value
        End Set
    End Property

End Class
