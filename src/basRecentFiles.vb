''' <summary>
''' Keeps a most-recently-used file list in VB registry settings as keys RecentFile0 to RecentFile3,
''' newest at 0, and adds helpers that split paths, shorten names and read file timestamps. files_
''' caches GetAllSettings for the section and serves only to bound which indices GetFileName reads
''' from the registry.
''' </summary>
Module basRecentFiles
    Public Const KeyApp As String = "DORLEVEL_APL"
    Private Const KeySection As String = "Recent Files"
    Private Const KeyFileName As String = "RecentFile"
    Private Const KeyFileDate As String = "FileDate"
    Private Const ItemCount As Integer = 1
    Public Const MinFileMenuIndex As Integer = 0
    Public Const MaxFileMenuIndex As Integer = 3

    ''' <summary>
    ''' Nothing until LoadRecentFilesFromReg finds keys; otherwise a two-dimensional key/value
    ''' array.
    ''' </summary>
    Private files_ As Object



    Public Sub LoadRecentFilesFromReg()
        If Not IsNothing(GetSetting(KeyApp, KeySection, KeyFileName & 0, "")) Then
            files_ = GetAllSettings(KeyApp, KeySection)
        End If
    End Sub

    Public Sub UpdateRecentFiles(ByVal fileName As String)
        Dim i As Integer
        Dim s As String, f As String
        Dim index As Integer

        If fileName = "" Then
            Exit Sub
        End If

        index = IsExistsInRecentFiles(fileName)

        ' A name that is not found (-1) is shifted as if it sat in the last slot, which drops
        ' RecentFile3; index 0 skips the shift. Example: with the list A, B, C, D, opening C
        ' (index 2) copies B to 2 and A to 1, then writes C to 0, giving C, A, B, D.
        If index Then
            If index = -1 Then
                index = MaxFileMenuIndex
            End If
            For i = index To 1 Step -1
                s = GetSetting(KeyApp, KeySection, KeyFileName & (i - 1), "")
                If s <> "" Then
                    SaveSetting(KeyApp, KeySection, KeyFileName & i, s)
                End If
            Next
        End If
        SaveSetting(KeyApp, KeySection, KeyFileName & 0, fileName)

        ' Reloading refreshes the bound that GetFileName checks against.
        LoadRecentFilesFromReg()
    End Sub

    Public Function GetFileName(ByVal index As Long) As String
        Dim ret As String = ""
        ' UBound of the first dimension is the last key row, so with three keys, index 3 returns
        ' an empty string.
        If Not IsNothing(files_) AndAlso index <= UBound(files_) / ItemCount Then
            ret = GetSetting(KeyApp, KeySection, KeyFileName & index, "")
        End If
        GetFileName = ret
    End Function

    Private Function IsExistsInRecentFiles(ByVal fileName As String) As Integer
        Dim i As Integer
        For i = MinFileMenuIndex To MaxFileMenuIndex
            If GetFileName(i) = fileName Then
                IsExistsInRecentFiles = i
                Exit Function
            End If
        Next
        IsExistsInRecentFiles = -1
    End Function

    Public Function GetFileNameFromPath(ByVal fileName As String) As String
        Dim strs As Object, ret As String = "", pos As Integer, ipos As Integer
        pos = InStr(1, fileName, ":")
        ipos = InStr(1, fileName, "\")
        If ipos > 0 Then
            strs = Split(fileName, "\")
            ret = strs(UBound(strs))
        ElseIf pos > 0 Then
            strs = Split(fileName, ":")
            ret = strs(UBound(strs))
        ElseIf Len(fileName) > 0 Then
            ret = fileName
        End If

        GetFileNameFromPath = ret
    End Function

    Public Function GetDirFromPath(ByVal fileName As String) As String
        Dim pos As Integer, ipos As Integer, s As String
        pos = InStr(1, fileName, ":")
        ' The last backslash is found in the reversed string and mapped back: C:\a\b.txt gives 6,
        ' then 10 - 6 + 1 = 5, returning C:\a\ with its trailing backslash.
        ipos = InStr(1, StrReverse(fileName), "\")
        If ipos > 0 Then
            ipos = Len(fileName) - ipos + 1
        End If

        If ipos > 0 Then
            s = Left(fileName, ipos)
        ElseIf pos > 0 Then
            s = Left(fileName, pos)
        Else
            s = ""
        End If

        GetDirFromPath = s
    End Function

    Public Function GetFileExtention(ByVal fileName As String) As String
        Dim strs As Object, ret As String = ""

        If InStr(1, fileName, ".") = 0 Then
            GetFileExtention = ""
            Exit Function
        End If

        ' Only the name part is split, so C:\a.b\file yields an empty extension and archive.tar.gz
        ' yields gz.
        strs = Split(GetFileNameFromPath(fileName), ".")
        If UBound(strs) > 0 Then
            ret = strs(UBound(strs))
        Else
            ret = ""
        End If
        GetFileExtention = ret
    End Function

    Public Function CutFileName(ByVal fileName As String, ByVal length As Integer, Optional ByVal tailStr As String = "...") As String
        Dim o As Long, s As String
        o = Len(fileName)

        ' The tail is appended after length characters, so abcdefgh with length 5 becomes
        ' abcde..., which is longer than length.
        If o > length Then
            s = Left(fileName, length) & tailStr
        Else
            s = fileName
        End If
        CutFileName = s
    End Function

    Public Function GetFileDataTime(ByVal fileName As String)

        If Dir(fileName) = "" Then
            GetFileDataTime = Nothing
            Exit Function
        End If

        GetFileDataTime = FileDateTime(fileName)
    End Function

End Module
