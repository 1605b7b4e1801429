' Holds two angles, θ and α, in degrees, and derives a third angle from them to look up a minimum
' slope in a fixed band table. GetKoubai computes the derived angle, stores it in AlphaDash and
' returns the slope as display text. GetJyouken only reports the two inputs. Copy and CheckModify
' cover all three values.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

<Serializable()> Public Class CDataJyouken16

    Private m_Thita As Double
    Private m_Alpha As Double
    Private m_AlphaDash As Double

    ''' <summary>
    ''' DBLNULL marks each angle as not yet entered.
    ''' </summary>
    Sub InitData()
        '土質強度定数
        m_Thita = DBLNULL
        m_Alpha = DBLNULL
        m_AlphaDash = DBLNULL
    End Sub

    Sub New()
        InitData()
    End Sub

    Sub Copy(ByVal vData As CDataJyouken16)
        m_Thita = vData.Thita
        m_Alpha = vData.Alpha
        m_AlphaDash = vData.AlphaDash
    End Sub

    ''' <summary>
    ''' Returns True at the first of the three values that differs, compared exactly. Because
    ''' GetKoubai rewrites AlphaDash, calling it can make CheckModify report a change.
    ''' </summary>
    Function CheckModify(ByVal vData As CDataJyouken16) As Boolean
        CheckModify = False
        If m_Thita <> vData.Thita Then Return True
        If m_Alpha <> vData.Alpha Then Return True
        If m_AlphaDash <> vData.AlphaDash Then Return True

    End Function

    '土質強度定数
    Property Thita() As Double
        Get
            Thita = m_Thita
        End Get
        Set(ByVal Value As Double)
            m_Thita = Value
        End Set
    End Property
    Property Alpha() As Double
        Get
            Alpha = m_Alpha
        End Get
        Set(ByVal Value As Double)
            m_Alpha = Value
        End Set
    End Property
    Property AlphaDash() As Double
        Get
            AlphaDash = m_AlphaDash
        End Get
        Set(ByVal Value As Double)
            m_AlphaDash = Value
        End Set
    End Property

    '適用条件（勾配範囲）取得 （帳票用）
    Function GetJyouken() As String
        GetJyouken = ""
        ' Both angles must be set, otherwise an empty string is returned.
        If Thita = DBLNULL Or Alpha = DBLNULL Then
            Exit Function
        End If
        GetJyouken = "θ：" & Thita & "(°)" & " α：" & Alpha & "(°)"
    End Function

    '勾配範囲取得
    Function GetKoubai(Optional ByRef ErrNo As Integer = 0, Optional ByRef minValue As Double = DBLNULL) As String
        Dim wKoubai As String

        GetKoubai = ""
        wKoubai = ""
        If m_Thita = DBLNULL Or m_Alpha = DBLNULL Then
            Exit Function
        End If

        ' Computes α' = atan(cos θ · tan α) through ToRadian and ToDegree. The result is formatted
        ' with PFormat.Alpha and stored back as a number, so it keeps only that format's
        ' precision. Example: θ = 60 and α = 45 give atan(0.5 · 1) ≈ 26.57, which lands in band
        ' 24.0 to 37.5 and gives minValue 1.4. θ = 0 leaves α' equal to α.
        m_AlphaDash = Format(ToDegree(Math.Atan(Math.Cos(ToRadian(m_Thita)) * Math.Tan(ToRadian(m_Alpha)))), PFormat.Alpha)

        ' Slopes rise to 1.4 in the middle band and fall again on both sides. An α' below 12.8,
        ' above 74.8 or between two bands (e.g. 15.15) sets ErrNo to 1 and leaves minValue
        ' unchanged.
        If 12.8 <= m_AlphaDash And m_AlphaDash <= 13.0 Then
            minValue = 0.6
        ElseIf 13.01 <= m_AlphaDash And m_AlphaDash <= 15.1 Then
            minValue = 0.8
        ElseIf 15.2 <= m_AlphaDash And m_AlphaDash <= 18.4 Then
            minValue = 1.0
        ElseIf 18.5 <= m_AlphaDash And m_AlphaDash <= 23.9 Then
            minValue = 1.2
        ElseIf 24.0 <= m_AlphaDash And m_AlphaDash <= 37.5 Then
            minValue = 1.4
        ElseIf 37.6 <= m_AlphaDash And m_AlphaDash <= 44.8 Then
            minValue = 1.2
        ElseIf 44.9 <= m_AlphaDash And m_AlphaDash <= 51.5 Then
            minValue = 1.0
        ElseIf 51.6 <= m_AlphaDash And m_AlphaDash <= 58.8 Then
            minValue = 0.8
        ElseIf 58.9 <= m_AlphaDash And m_AlphaDash <= 67.8 Then
            minValue = 0.6
        ElseIf 67.9 <= m_AlphaDash And m_AlphaDash <= 74.8 Then
            minValue = 0.4
        Else
            ErrNo = 1
        End If


        '勾配（帳票用1：1.3～）
        If ErrNo = 1 Then
            ' ErrNo is never cleared here, so a nonzero value passed in also produces this
            ' message.
            wKoubai = "適用範囲を超えています"
        Else
            wKoubai = "1：" & Format(minValue, PFormat.Koubai) & "～"
        End If

        GetKoubai = wKoubai

    End Function

End Class
