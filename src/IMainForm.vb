''' <summary>
''' The main window as its step screens see it: they enable or disable its flow buttons.
''' </summary>
Public Interface IMainForm
    Sub FlowBtnEnable(ByVal Flag As Boolean, ByVal BtnIndex As Integer)
End Interface
