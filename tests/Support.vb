Imports System.Threading
Imports CutPlan

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's windows on one thread, as its Main does after the licence check:
''' PDataMain = New CDataMain(), SetDataInitTABLE(), then the main window's default instance.
''' Modal windows (dialogs and message boxes) are answered by handlers that a test queues first.
''' </summary>
Friend Module UI
    Private mThread As Thread
    Private mHost As Form
    Private ReadOnly mHandlers As New Queue(Of Action(Of Form))
    Private ReadOnly mSeen As New List(Of Form)
    Private mWatcher As Windows.Forms.Timer
    ''' <summary>Texts of the modal windows that no handler expected; each was closed.</summary>
    Public ReadOnly Unexpected As New List(Of String)

    ''' <summary>Runs action on the program's thread and waits; its exception fails the caller.</summary>
    Public Sub Run(ByVal action As Action)
        If mThread Is Nothing Then StartThread()
        Dim err As Exception = Nothing
        mHost.Invoke(New MethodInvoker(Sub()
                                           Try
                                               action()
                                           Catch ex As Exception
                                               err = ex
                                           End Try
                                       End Sub))
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Public Function Eval(Of T)(ByVal f As Func(Of T)) As T
        Dim r As T
        Run(Sub() r = f())
        Return r
    End Function

    Private Sub StartThread()
        Dim ready As New ManualResetEvent(False)
        mThread = New Thread(Sub()
                                 Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                 mHost = New Form With {.ShowInTaskbar = False}
                                 Dim h = mHost.Handle
                                 mWatcher = New Windows.Forms.Timer With {.Interval = 30}
                                 AddHandler mWatcher.Tick, AddressOf Watch
                                 mWatcher.Start()
                                 basMain.PDataMain = New CDataMain()
                                 SetDataInitTABLE()
                                 ready.Set()
                                 Application.Run()
                             End Sub)
        mThread.IsBackground = True
        mThread.SetApartmentState(ApartmentState.STA)
        mThread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>The main window, shown (not modal) and loaded, as Main shows it.</summary>
    Public Function Main() As MainPanel
        Run(Sub()
                If Not Global.CutPlan.My.MyProject.Forms.MainPanel.Visible Then
                    Global.CutPlan.My.MyProject.Forms.MainPanel.Show()
                    Pump()
                End If
            End Sub)
        Return Eval(Function() Global.CutPlan.My.MyProject.Forms.MainPanel)
    End Function

    ''' <summary>
    ''' Starts every test that uses the main window from a new project on step 1: File > 新規,
    ''' answering いいえ if it asks to save.
    ''' </summary>
    Public Function NewProject() As MainPanel
        Dim m = Main()
        Run(Sub()
                Unexpected.Clear()
                mHandlers.Clear()
                AnswerIfAsked = MsgBoxResult.No
                Try
                    m.MenuFile_New.PerformClick()
                Finally
                    AnswerIfAsked = MsgBoxResult.Ok
                End Try
                Pump()
            End Sub)
        Return m
    End Function

    ''' <summary>When not Ok, a save question that no handler expects is answered with this.</summary>
    Private AnswerIfAsked As MsgBoxResult = MsgBoxResult.Ok

    ''' <summary>The next modal window that opens is passed to handler (on the program's thread).</summary>
    Public Sub OnModal(ByVal handler As Action(Of Form))
        mHandlers.Enqueue(handler)
    End Sub

    ''' <summary>Queues an answer for the next message box and records its text in texts.</summary>
    Public Sub Answer(ByVal texts As List(Of String), Optional ByVal result As DialogResult = DialogResult.OK)
        OnModal(Sub(f)
                    texts.Add(MessageText(f))
                    f.DialogResult = result
                End Sub)
    End Sub

    Public Function HandlersLeft() As Integer
        Return mHandlers.Count
    End Function

    ''' <summary>The text of a message box that MsgBox shows (Mono's MessageBoxForm keeps it in msgbox_text).</summary>
    Public Function MessageText(ByVal f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If fi Is Nothing Then Return f.Text
        Return CStr(fi.GetValue(f))
    End Function

    Private Sub Watch(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.Modal AndAlso Not mSeen.Contains(f) Then
                mSeen.Add(f)
                ' A window that is closed (hidden) and shown again, like a default instance, counts anew.
                AddHandler f.VisibleChanged, AddressOf Forget
                Dim modal As Form = f
                If mHandlers.Count > 0 Then
                    ' Run after this tick, so that a window the handler opens in turn is watched too.
                    Dim handler = mHandlers.Dequeue()
                    mHost.BeginInvoke(New MethodInvoker(Sub() handler(modal)))
                ElseIf AnswerIfAsked <> MsgBoxResult.Ok AndAlso MessageText(f).Contains("保存しますか") Then
                    f.DialogResult = CType(AnswerIfAsked, DialogResult)
                Else
                    Unexpected.Add(f.GetType().Name & ": " & MessageText(f))
                    f.DialogResult = DialogResult.Cancel
                    f.Close()
                End If
                Exit For
            End If
        Next
    End Sub

    Private Sub Forget(ByVal sender As Object, ByVal e As EventArgs)
        Dim f = DirectCast(sender, Form)
        If Not f.Visible Then
            mSeen.Remove(f)
            RemoveHandler f.VisibleChanged, AddressOf Forget
        End If
    End Sub

    ''' <summary>Lets the program's windows handle what is queued for them.</summary>
    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>A user's click on a grid cell: the FarPoint stand-in's own press and release.</summary>
    Public Sub ClickCell(ByVal grid As FarPoint.Win.Spread.FpSpread, ByVal row As Integer, ByVal col As Integer)
        Invoke(grid, "ClickCell", row, col)
        Pump()
    End Sub

    ''' <summary>A user's left click at a point of a shape container (the PowerPacks stand-in hands it to the shape there).</summary>
    Public Sub ClickAt(ByVal container As Microsoft.VisualBasic.PowerPacks.ShapeContainer, ByVal p As Drawing.Point)
        Invoke(container, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
        Pump()
    End Sub

    ''' <summary>Reads a private field of the program's object (e.g. a form's working copy).</summary>
    Public Function Field(ByVal obj As Object, ByVal name As String) As Object
        Return obj.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(obj)
    End Function

    ''' <summary>Calls a private method of the program's object (an event handler or a menu action).</summary>
    Public Function Invoke(ByVal obj As Object, ByVal name As String, ParamArray args As Object()) As Object
        Return obj.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(obj, args)
    End Function
End Module
