''' <summary>
''' Shades parts of the SprdShirasu grid to show which columns apply and which option is chosen.
''' ShowUCForm must run first: it stores the display type and grays the columns that do not apply.
''' SetSelectColor then reads that stored type to pick which columns to reset and highlight.
''' </summary>
Public Class UCSankouShirasu
    ''' <summary>
    ''' Set only by ShowUCForm and read by SetSelectColor; only the values 2 to 5 get any handling.
    ''' </summary>
    Private m_DispType As Integer   '表示タイプ
    Public Sub ShowUCForm(ByVal DispType As Integer)
        m_DispType = DispType

        Dim col1, col2 As Integer
        Dim row1 As Integer = 2
        Dim row2 As Integer = 8
        ' For any other value, col1 and col2 stay 0, so only column 0 in rows 2–8 is grayed.
        Select Case m_DispType
            Case 2          'しらすで判断しない場合
                col1 = 7
                col2 = 9
            Case 3
                col1 = 2
                col2 = 6
            Case 4
                col1 = 2
                col2 = 7
            Case 5
                col1 = 2
                col2 = 8
        End Select

        SetGrayAria(row1, col1, row2, col2)
        ' Type 3 grays columns 2–6 and then 8–9, which leaves only column 7 active; type 4 leaves
        ' only column 8 active.
        If m_DispType = 3 Then  '硬質しらす保留地盤
            col1 = 8
            col2 = 9
            SetGrayAria(row1, col1, row2, col2)
        ElseIf m_DispType = 4 Then      '溶結凝灰岩
            col1 = 9
            col2 = 9
            SetGrayAria(row1, col1, row2, col2)
        End If

    End Sub
    Private Sub SetGrayAria(ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
        ' The range is inclusive at both ends. It gets a light gray background and gray text.
        SprdShirasu.ActiveSheet.Cells(row1, col1, row2, col2).BackColor = Color.FromArgb(230, 230, 230)
        SprdShirasu.ActiveSheet.Cells(row1, col1, row2, col2).ForeColor = Color.Gray
    End Sub

    Public Sub SetSelectColor(ByVal bunrui As Integer, ByVal wakimizu As Integer)

        Dim row1, row2 As Integer

        ' Rows 2–5 are the no-spring-water band and rows 6–8 the spring-water band.
        If wakimizu = 1 Then        '湧水がない場合
            row1 = 2 : row2 = 5
        Else                        '湧水がある場合
            row1 = 6 : row2 = 8
        End If

        If m_DispType = 2 Then
            SprdShirasu.Sheets(0).Cells(2, 2, SprdShirasu.Sheets(0).RowCount - 1, 6).BackColor = Color.White
            ' -1 in either argument means nothing is chosen, so the columns are only reset to
            ' white. Otherwise bunrui is offset by 2, so bunrui 3 highlights column 5.
            If bunrui <> -1 And wakimizu <> -1 Then
                With SprdShirasu.Sheets(0)
                    .Cells(row1, bunrui + 2, row2, bunrui + 2).BackColor = basMain.SPREAD_BACKCOLOR_SELECT
                    'のり面保護工の軟質〇の色つけ処理
                    If bunrui = 3 And wakimizu = 1 Then
                        ' With bunrui 3 and wakimizu 1, cell (2,4) is also highlighted.
                        .Cells(row1, bunrui + 2 - 1, row1, bunrui + 2 - 1).BackColor = basMain.SPREAD_BACKCOLOR_SELECT
                    End If
                End With
            End If
        ElseIf m_DispType = 3 Then
            SprdShirasu.Sheets(0).Cells(2, 7, SprdShirasu.Sheets(0).RowCount - 1, 7).BackColor = Color.White
            With SprdShirasu.Sheets(0)
                If wakimizu <> -1 Then
                    .Cells(row1, 7, row2, 7).BackColor = basMain.SPREAD_BACKCOLOR_SELECT
                End If
            End With
        ElseIf m_DispType = 4 Then
            ' Types 4 and 5 highlight their whole column whatever the arguments are.
            SprdShirasu.Sheets(0).Cells(2, 8, SprdShirasu.Sheets(0).RowCount - 1, 8).BackColor = basMain.SPREAD_BACKCOLOR_SELECT
        ElseIf m_DispType = 5 Then
            SprdShirasu.Sheets(0).Cells(2, 9, SprdShirasu.Sheets(0).RowCount - 1, 9).BackColor = basMain.SPREAD_BACKCOLOR_SELECT
        End If


    End Sub

End Class
