''' <summary>
''' The title bar at the top of each step screen.
''' </summary>
Public Class UCTitlebar

    Public Event UpdateEvent(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event CancelEvent(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Sub setTitle(ByVal title As String)
        LblTitle.Text = title
    End Sub

End Class
