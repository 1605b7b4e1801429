' Holds print settings: whether to print page numbers, where to place them and which number to
' start from, plus whether to include the summary report and the cover. InitData sets the
' defaults, and Copy and CheckModify cover all five fields.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

<Serializable()> Public Class CDataPrintOption

    Private m_IsPage As Boolean                     'ページ番号を入れるか
    Private m_pagePosition As Integer               'ページ番号の場所（0-左上、1-右上、2-左下、3-右下)
    Private m_startpageNo As Integer                'ページ番号を開始番号
    Private m_IsSoukatuReport As Boolean            '総括表(提出用出力)
    Private m_IsHyoushi As Boolean                  '表紙

    Sub InitData()
        ' Defaults: page numbers on, at position 0, starting from 1, with the summary report and
        ' cover both included.
        m_IsPage = True
        m_pagePosition = 0
        m_startpageNo = 1
        m_IsSoukatuReport = True
        m_IsHyoushi = True
    End Sub

    Sub New()
        InitData()
    End Sub

    Sub Copy(ByVal vData As CDataPrintOption)
        m_IsPage = vData.IsPage
        m_pagePosition = vData.pagePosition
        m_startpageNo = vData.startpageNo
        m_IsSoukatuReport = vData.IsSoukatuReport
        m_IsHyoushi = vData.IsHyoushi
    End Sub

    ''' <summary>
    ''' Returns True at the first setting that differs from vData, otherwise False.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataPrintOption) As Boolean
        CheckModify = False
        If m_IsPage <> vData.IsPage Then Return True
        If m_pagePosition <> vData.pagePosition Then Return True
        If m_startpageNo <> vData.startpageNo Then Return True
        If m_IsSoukatuReport <> vData.IsSoukatuReport Then Return True
        If m_IsHyoushi <> vData.IsHyoushi Then Return True

    End Function

    Property IsPage() As Boolean
        Get
            IsPage = m_IsPage
        End Get
        Set(ByVal Value As Boolean)
            m_IsPage = Value
        End Set
    End Property
    ''' <summary>
    ''' Any Integer is stored; values outside 0 to 3 are not rejected here.
    ''' </summary>
    Property pagePosition() As Integer
        Get
            pagePosition = m_pagePosition
        End Get
        Set(ByVal Value As Integer)
            m_pagePosition = Value
        End Set
    End Property
    ''' <summary>
    ''' Stored as given, including zero or negative numbers.
    ''' </summary>
    Property startpageNo() As Integer
        Get
            startpageNo = m_startpageNo
        End Get
        Set(ByVal Value As Integer)
            m_startpageNo = Value
        End Set
    End Property

    Property IsSoukatuReport() As Boolean
        Get
            IsSoukatuReport = m_IsSoukatuReport
        End Get
        Set(ByVal Value As Boolean)
            m_IsSoukatuReport = Value
        End Set
    End Property
    Property IsHyoushi() As Boolean
        Get
            IsHyoushi = m_IsHyoushi
        End Get
        Set(ByVal Value As Boolean)
            m_IsHyoushi = Value
        End Set
    End Property

End Class
