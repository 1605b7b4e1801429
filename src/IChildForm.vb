''' <summary>
''' A step screen that MainPanel opens in its client area and asks for its edits when it switches steps.
''' </summary>
Public Interface IChildForm
    Sub CloseForm()
    Sub OpenForm(ByVal ObjmForm As IMainForm, ByVal theDataMain As CDataMain)
    Function GetDataMain() As CDataMain
    Function IsChangedData(ByVal theDataMain As CDataMain) As Boolean
End Interface
