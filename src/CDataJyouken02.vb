''' <summary>
''' Holds two selected list indexes, a classification and a spring-water flag, and turns them into
''' display text and a cut-slope gradient. Both indexes start at -1, which every lookup treats as
''' nothing chosen. Copy and CheckModify move or compare just those two values, so an edited copy
''' can be checked against the original. The text properties and GetJyouken read the current indexes
''' on each call. GetKoubai picks a gradient string and a number from a fixed table keyed by both
''' indexes, so both must be set before it returns anything.
''' </summary>
<Serializable()> Public Class CDataJyouken02
    Private m_BunruiIndex As Integer
    Private m_WakimizuIndex As Integer
    ''' <summary>
    ''' Resets both indexes to -1, the unselected value; the constructor calls this.
    ''' </summary>
    Sub InitData()
        m_BunruiIndex = -1
        m_WakimizuIndex = -1
    End Sub
    Public Sub New()
        InitData()
    End Sub
    Sub Copy(ByVal vData As CDataJyouken02)
        m_BunruiIndex = vData.BunruiIndex
        m_WakimizuIndex = vData.WakimizuIndex
    End Sub
    ''' <summary>
    ''' Returns True as soon as either index differs from vData, checking the classification first;
    ''' equal indexes give False.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataJyouken02) As Boolean
        CheckModify = False
        If (m_BunruiIndex <> vData.BunruiIndex) Then
            CheckModify = True
            Exit Function
        ElseIf (m_WakimizuIndex <> vData.WakimizuIndex) Then
            CheckModify = True
            Exit Function
        End If
    End Function
    '
    '　プロパティ定義
    '
    Public Property BunruiIndex() As Integer
        Get
            Return m_BunruiIndex
        End Get
        Set(ByVal Value As Integer)
            m_BunruiIndex = Value
        End Set
    End Property
    Public Property WakimizuIndex() As Integer
        Get
            Return m_WakimizuIndex
        End Get
        Set(ByVal Value As Integer)
            m_WakimizuIndex = Value
        End Set
    End Property
    ''' <summary>
    ''' Maps classification 0 to 4 to a soil-type label, with indexes 2 and 3 giving the same text;
    ''' any other value, including -1, gives an empty string.
    ''' </summary>
    Public ReadOnly Property DoshituString() As String
        Get
            DoshituString = ""
            If m_BunruiIndex = 0 Then
                DoshituString = "極軟質しらす"
            ElseIf m_BunruiIndex = 1 Then
                DoshituString = "軟質しらす"
            ElseIf m_BunruiIndex = 2 Then
                DoshituString = "中硬質しらす"
            ElseIf m_BunruiIndex = 3 Then
                DoshituString = "中硬質しらす"
            ElseIf m_BunruiIndex = 4 Then
                DoshituString = "硬質しらす"
            End If

        End Get
    End Property
    ''' <summary>
    ''' Outside 0-4 gives "".
    ''' </summary>
    Public ReadOnly Property ShihyoukoudoString() As String
        Get
            ShihyoukoudoString = ""
            If m_BunruiIndex = 0 Then
                ShihyoukoudoString = "20(mm)以下相当"
            ElseIf m_BunruiIndex = 1 Then
                ShihyoukoudoString = "20～25(mm)相当"
            ElseIf m_BunruiIndex = 2 Then
                ShihyoukoudoString = "25～27(mm)相当"
            ElseIf m_BunruiIndex = 3 Then
                ShihyoukoudoString = "27～30(mm)相当"
            ElseIf m_BunruiIndex = 4 Then
                ShihyoukoudoString = "30～33(mm)相当"
            End If
        End Get
    End Property
    Public ReadOnly Property WakimizuString() As String
        Get
            WakimizuString = ""
            ' Reads through the WakimizuIndex property; only 0 and 1 produce a sentence fragment,
            ' and any other value leaves it empty.
            Select Case WakimizuIndex
                Case 0
                    WakimizuString = "湧水の存在も現地で認められることから、"
                Case 1
                    WakimizuString = "湧水の存在は現地で認められないことから、"
            End Select
        End Get
    End Property
    Public Function GetJyouken() As String
        ' Any spring-water index other than 0, including -1, takes the second label in the IIf.
        GetJyouken = "分類：" & DoshituString & "  " & _
                    "湧水：" & IIf(WakimizuIndex = 0, "あり", "なし")
    End Function
    '
    '　勾配取得
    '
    Public Function GetKoubai(Optional ByRef minValue As Double = DBLNULL) As String
        ' Stays empty and leaves minValue untouched in three cases: the classification is -1 or
        ' outside 0 to 4, or the spring-water index is neither 0 nor 1. No case then assigns
        ' anything.
        GetKoubai = ""
        ' In every pair, minValue is the last number of the returned range. For example,
        ' classification 2 with spring-water index 1 gives 1：0.8～1：1.0 and minValue 1.0.
        Select Case m_BunruiIndex
            Case -1
                Exit Function
            Case 0
                Select Case m_WakimizuIndex
                    Case 0
                        GetKoubai = "1：1.0～1：1.5" : minValue = 1.5
                        Exit Function
                    Case 1
                        GetKoubai = "1：1.0～1：1.5" : minValue = 1.5
                        Exit Function
                End Select
            Case 1
                Select Case m_WakimizuIndex
                    Case 0
                        GetKoubai = "1：1.0～1：1.2" : minValue = 1.2
                        Exit Function
                    Case 1
                        GetKoubai = "1：0.8～1：1.2" : minValue = 1.2
                        Exit Function
                End Select
            Case 2
                Select Case m_WakimizuIndex
                    Case 0
                        GetKoubai = "1：1.0～1：1.2" : minValue = 1.2
                        Exit Function
                    Case 1
                        GetKoubai = "1：0.8～1：1.0" : minValue = 1.0
                        Exit Function
                End Select
            Case 3
                Select Case m_WakimizuIndex
                    Case 0
                        GetKoubai = "1：1.0程度" : minValue = 1.0
                        Exit Function
                    Case 1
                        GetKoubai = "1：0.5～1：0.8" : minValue = 0.8
                        Exit Function
                End Select
            Case 4
                Select Case m_WakimizuIndex
                    Case 0
                        GetKoubai = "1：1.0程度" : minValue = 1.0
                        Exit Function
                    Case 1
                        GetKoubai = "1：0.5～1：0.8" : minValue = 0.8
                        Exit Function
                End Select
        End Select
    End Function


End Class
