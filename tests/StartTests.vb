Imports CutPlan

Public Class StartTests

    <Fact>
    Public Sub LicenceCheckRefusesWithoutItsLibrary()
        ' Both calls must return False here, so the start-up check refuses to go on.
        Assert.False(DorlevelProtect.Milin1())
        Assert.False(DorlevelProtect.Milin2())
    End Sub

    <Fact>
    Public Sub MainWindowOpensOnBookChoiceWithItsFlowButtons()
        ' NewProject leaves the main window on a new project's first step, book choice.
        Dim m = UI.NewProject()
        UI.Run(Sub()
                   Assert.IsType(Of frmBook)(m.ActiveMdiChild)
                   Assert.Equal({"基準書選択", "標準勾配", "詳細検討", "勾配の決定および検討書"}, {m.Button1.Text, m.Button2.Text, m.Button3.Text, m.Button4.Text})
                   Assert.False(m.Button5.Visible)
                   m.Button2.PerformClick()
                   ' Pump lets the window handle the click's switch before ActiveMdiChild is read.
                   UI.Pump()
                   Assert.IsType(Of frmNorimenKoubaiTable)(m.ActiveMdiChild)
               End Sub)
        ' Any modal window that opened during the run would be recorded here and fail the test.
        Assert.Empty(UI.Unexpected)
    End Sub
End Class
