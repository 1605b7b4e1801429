''' <summary>
''' Keeps an ordered set of CDataCommonBookItem objects in a one-based VB Collection. Copy and
''' GetClone copy each item into a new CDataCommonBookItem, and CheckModify compares the counts
''' first, then the items by position.
''' </summary>
<Serializable()> _
Public Class CDataCommonBookList

    Private mCommonBookList As Collection

    Sub InitData()
        mCommonBookList = New Collection
    End Sub

    Sub Copy(ByVal obj As CDataCommonBookList)

        ' Clearing first means that passing this same list empties it, because the count read
        ' below is then zero.
        mCommonBookList.Clear()

        Dim data As CDataCommonBookItem
        For i = 1 To obj.count
            data = New CDataCommonBookItem
            data.Copy(obj.Item(i))
            mCommonBookList.Add(data)
        Next i
    End Sub

    Function GetClone() As CDataCommonBookList
        Dim data As New CDataCommonBookList

        data.Copy(Me)

        GetClone = data


    End Function

    ''' <summary>
    ''' Declared without a return type, so it returns an Object holding a Boolean: True at the first
    ''' differing count or item, otherwise False.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataCommonBookList)
        Dim bookdata As CDataCommonBookItem
        '戻り値を初期化
        CheckModify = False

        '項目数が一致しない場合
        If mCommonBookList.Count <> vData.count Then
            CheckModify = True
            Exit Function
        End If

        '項目内の値が一致しない場合
        For i = 1 To mCommonBookList.Count
            bookdata = mCommonBookList(i)
            CheckModify = bookdata.CheckModify(vData.Item(i))
            If CheckModify = True Then
                Exit For
            End If

        Next i

    End Function

    Public Sub Add(ByVal Item As CDataCommonBookItem)
        Call mCommonBookList.Add(Item)
    End Sub

    Public Function AddNew() As CDataCommonBookItem
        Dim data As New CDataCommonBookItem

        Call mCommonBookList.Add(data)

        AddNew = data
    End Function
    Public Sub Clear()
        For i = mCommonBookList.Count To 1 Step -1

            Call mCommonBookList.Remove(i)
        Next i
    End Sub

    Public Function count() As Integer
        count = mCommonBookList.Count
    End Function

    ''' <summary>
    ''' Indices start at 1; 0 or a value above count throws.
    ''' </summary>
    Public Overloads Function Item(ByVal Index As Integer) As CDataCommonBookItem

        Item = mCommonBookList(Index)

    End Function

    Sub New()
        Call InitData()

    End Sub

End Class
