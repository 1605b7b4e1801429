''' <summary>
''' Stacks a fixed set of button controls vertically to show only the visible entries of a
''' FlowBtnList, with a connector line joining the first and last shown buttons.
''' </summary>
Public Class LayoutManagerFlowchart
    Private mButtonList() As Object
    Private mLine As Object
    Private mBtnSpan As Long
    ''' <summary>
    ''' Holds the caller's line-visibility choice, so a relayout never shows a line the caller has
    ''' hidden.
    ''' </summary>
    Private mLineShown As Boolean = True
    Public Sub InitializeButtonList(ByRef aButtonList() As Object, ByRef aLine As Object, Optional ByVal BtnSpan As Long = 140)
        mButtonList = aButtonList
        mLine = aLine
        If Not aLine Is Nothing Then mLineShown = aLine.Visible
        mBtnSpan = BtnSpan
    End Sub
    ''' <summary>
    ''' Maps each on-screen button slot to the BtnNo of the list entry shown in it, so callers can
    ''' translate a clicked slot back to that entry.
    ''' </summary>
    Private PosBtnNo() As Integer
    Public Function FlowBtnIndexToBtnNo(ByVal FlowBtnIndex As Integer) As Integer
        FlowBtnIndexToBtnNo = PosBtnNo(FlowBtnIndex)
    End Function
    ''' <summary>
    ''' Does nothing when no line was supplied; otherwise it stores the choice so that
    ''' SetFlowchartLayout keeps respecting it.
    ''' </summary>
    Public Sub FlowLineVisivled(ByVal BolFlag As Boolean)
        If mLine Is Nothing Then Exit Sub

        mLineShown = BolFlag
        mLine.Visible = BolFlag
    End Sub
    ''' <summary>
    ''' The first button's current position anchors the column. BtnList is read from 1, while slots
    ''' fill from 0 and skip hidden entries. For example, with Top 100, Height 300 and span 140, the
    ''' shown buttons land at 100, 540 and 980.
    ''' </summary>
    Public Sub SetFlowchartLayout(ByVal BtnList As FlowBtnList)
        Dim PosX, PosY As Long
        Dim i, j As Integer
        Dim TotVisibleBtn As Integer

        If BtnList.count <= 0 Then Exit Sub
        ReDim PosBtnNo(UBound(mButtonList) - 1)
        PosX = mButtonList(0).Left
        PosY = mButtonList(0).Top

        ' The line runs from the bottom of the first slot. Its y2 is moved to each placed button's
        ' top, so it ends at the last visible one.
        mLine.y1 = PosY + mButtonList(0).Height
        TotVisibleBtn = 0
        For j = 1 To UBound(mButtonList)
            If j > BtnList.count Then Exit For
            If BtnList.Item(j).Visibled = True Then
                mLine.y2 = PosY

                mButtonList(TotVisibleBtn).Top = PosY
                mButtonList(TotVisibleBtn).Left = PosX
                mButtonList(TotVisibleBtn).Visible = True
                mButtonList(TotVisibleBtn).Enabled = BtnList.Item(j).Enabled
                mButtonList(TotVisibleBtn).text = BtnList.Item(j).BtnCaption
                PosBtnNo(TotVisibleBtn) = BtnList.Item(j).BtnNo

                PosY = PosY + mButtonList(TotVisibleBtn).Height + mBtnSpan

                TotVisibleBtn = TotVisibleBtn + 1
            End If
        Next
        ' Slots that received no entry are hidden, including any left over from an earlier, longer
        ' list.
        For j = TotVisibleBtn To UBound(mButtonList)
            mButtonList(j).Visible = False
        Next

        ' A single button has nothing to connect, so the line is shown only with two or more
        ' buttons and only when allowed.
        If TotVisibleBtn <= 1 Or mLineShown = False Then
            mLine.Visible = False
        Else
            mLine.Visible = True
        End If

    End Sub

End Class

''' <summary>
''' Highlights the active stage button and splits the stage area around it to make room for the
''' flowchart panel.
''' </summary>
Public Class LayoutManagerStage
    Private mButtonList() As Windows.Forms.Button
    Private mColor As Color
    Private mFlowArea As Object
    Private mFlowButton As Object
    ''' <summary>
    ''' Index of the button currently painted with the active colour; -1 means none, so the first
    ''' ActiveStage call has nothing to restore.
    ''' </summary>
    Private m_SaveActiveButton As Integer
    Private m_ActiveIndex As Integer
    Public Sub InitializeStageList(ByRef aButtonList() As Windows.Forms.Button)
        mButtonList = aButtonList
        m_SaveActiveButton = -1
    End Sub
    Public Sub InitializeActiveStageCollor(ByVal Color As Color)
        mColor = Color
    End Sub
    Public Sub SetObjectStagePanel(ByRef FlowArea As Object)
        mFlowArea = FlowArea
    End Sub
    Public Sub SetObjectFlowchartPanel(ByRef lowButton As Object)
        mFlowButton = lowButton
    End Sub
    ''' <summary>
    ''' Restores the previous button to ButtonFace before colouring the new one. Passing -1 resets
    ''' buttons from index 1 upward to ButtonFace instead.
    ''' </summary>
    Public Sub ActiveStage(ByVal ActiveIndex As Integer)
        Dim i As Integer

        If m_SaveActiveButton <> -1 Then            'clear set before active button
            mButtonList(m_SaveActiveButton).BackColor = System.Drawing.SystemColors.ButtonFace
        End If

        If Not ActiveIndex = -1 Then
            m_ActiveIndex = ActiveIndex
            mButtonList(m_ActiveIndex).BackColor = mColor
            For i = 1 To UBound(mButtonList)
                If Not i = ActiveIndex Then
                End If
            Next
            m_SaveActiveButton = ActiveIndex        'save active button index 
        Else                                    'clear btn after cancel
            For i = 1 To UBound(mButtonList)
                mButtonList(i).BackColor = System.Drawing.SystemColors.ButtonFace
            Next
        End If
    End Sub

    Public Sub SetStageLayout()
        Dim i, j As Integer
        Dim PosY, TotalY As Long
        Dim PosFlowY As Long
        Dim ButtonIndex As Integer

        If m_ActiveIndex >= 0 Then
            'Purpose:
            '   show sub page 
            '   change stage button top level if user sec page that do not have  flowchart
            '-----------------------------------
            ButtonIndex = IIf(m_ActiveIndex = -1, 1, m_ActiveIndex)

            Call ActiveStage(ButtonIndex)

            PosY = 0
            TotalY = mFlowArea.Height


            ' Buttons up to and including the active one stack downward from the top. Hidden
            ' buttons get a position but take no height.
            For i = 0 To ButtonIndex
                mButtonList(i).Left = 0
                mButtonList(i).Top = PosY
                If mButtonList(i).Visible = True Then
                    PosY = PosY + mButtonList(i).Height
                End If
            Next
            ' Later buttons stack upward from the area's bottom edge, last button lowest.
            For i = UBound(mButtonList) To ButtonIndex + 1 Step -1
                If mButtonList(i).Visible = True Then
                    TotalY = TotalY - mButtonList(i).Height
                End If
                mButtonList(i).Left = 0
                mButtonList(i).Top = TotalY
            Next
            ' The flowchart panel fills the gap below the active button. For example, with area
            ' height 1000, three 50-high buttons and active index 1, the panel's top is 100 and
            ' its height is 850 (950 minus 100).
            If mFlowButton Is Nothing = False Then
                PosFlowY = mButtonList(ButtonIndex).Top + mButtonList(ButtonIndex).Height
                mFlowButton.Top = PosFlowY
                If UBound(mButtonList) = ButtonIndex Then
                    PosY = TotalY - mFlowButton.Top
                Else
                    PosY = mButtonList(ButtonIndex + 1).Top - mFlowButton.Top
                End If
                ' Keeps the height positive when buttons overlap or leave no gap.
                If PosY <= 0 Then PosY = 1
                mFlowButton.Height = PosY
                mFlowButton.Left = 0
                mFlowButton.Width = mFlowArea.Width
            End If
        End If
    End Sub

End Class
