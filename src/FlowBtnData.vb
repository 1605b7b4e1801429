' Holds data for flow function buttons: each FlowBtnItem carries a number, caption and enabled,
' visible and checked flags, and FlowBtnList keeps these items in order in a 1-based VB
' Collection. Items go in through Add or AddNew and are read back by position with Item and count.
Option Explicit On
'@日期:     2013-05-23
'@用途：     流程
''' <summary>
''' 功能按钮基础结构数据
''' </summary>
Public Class FlowBtnItem

    ''' <summary>
    ''' 按钮编号
    ''' </summary>
    Public Property BtnNo() As Integer
        Get
            Return m_BtnNo
        End Get

        Set(ByVal Value As Integer)
            m_BtnNo = Value
        End Set
    End Property
    Private m_BtnNo As Integer

    ''' <summary>
    ''' 按钮标题
    ''' </summary>
    Public Property BtnCaption() As String
        Get
            Return m_BtnCaption
        End Get
        Set(ByVal Value As String)
            m_BtnCaption = Value
        End Set
    End Property
    Private m_BtnCaption As String

    ''' <summary>
    ''' 可用
    ''' </summary>
    Public Property Enabled() As Boolean
        Get
            Return m_Enabled
        End Get
        Set(ByVal Value As Boolean)
            m_Enabled = Value
        End Set
    End Property
    Private m_Enabled As Boolean

    ''' <summary>
    ''' 可见
    ''' </summary>
    Public Property Visibled() As Boolean
        Get
            Return m_Visibled
        End Get
        Set(ByVal Value As Boolean)
            m_Visibled = Value
        End Set
    End Property
    Private m_Visibled As Boolean

    ''' <summary>
    ''' 选中
    ''' </summary>
    Public Property Checked() As Boolean
        Get
            Return m_Checked
        End Get
        Set(ByVal Value As Boolean)
            m_Checked = Value
        End Set
    End Property
    Private m_Checked As Boolean

End Class

''' <summary>
''' 功能按钮集合数据
''' </summary>
Public Class FlowBtnList
    ''' <summary>
    ''' Collection positions start at 1, so Item and Remove use indexes 1 through count.
    ''' </summary>
    Private mFlowBtnList As Collection
    Public Sub New()
        InitData()
    End Sub

    ''' <summary>
    ''' Replaces the collection with a new empty one, which drops all items but leaves ModeIndex
    ''' unchanged.
    ''' </summary>
    Sub InitData()
        mFlowBtnList = New Collection
    End Sub

#Region "添加"
    Public Sub Add(ByVal Item As FlowBtnItem)
        mFlowBtnList.Add(Item)
    End Sub
    ''' <summary>
    ''' Returns the same instance that was stored, so setting its properties afterwards changes the
    ''' item in the list.
    ''' </summary>
    Public Function AddNew() As FlowBtnItem
        Dim objItem As FlowBtnItem
        objItem = New FlowBtnItem
        mFlowBtnList.Add(objItem)
        AddNew = objItem
    End Function
#End Region


#Region "清空"
    Sub Clear()
        Dim I As Integer = mFlowBtnList.Count()
        ' Removes from the last position down to 1. For example, with 3 items it removes positions
        ' 3, 2 and then 1.
        While (I >= 1)
            mFlowBtnList.Remove(I)
            I = I - 1
        End While
    End Sub
#End Region

#Region "获取数量"
    Function count() As Integer
        Dim I As Integer = mFlowBtnList.Count()
        count = I
    End Function
#End Region

#Region "获取单项"
    Function Item(ByVal Index As Integer) As FlowBtnItem
        ' Index must be between 1 and count, and any other value raises an error.
        Item = mFlowBtnList(Index)
    End Function
#End Region

#Region "映射模式索引"
    Public Property ModeIndex() As Integer
        Get
            Return m_ModeIndex
        End Get
        Set(ByVal value As Integer)
            m_ModeIndex = value
        End Set
    End Property
    ''' <summary>
    ''' Stored only; no other member of the list reads or resets it.
    ''' </summary>
    Private m_ModeIndex As Integer
#End Region
End Class
