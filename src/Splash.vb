''' <summary>
''' The start-up window that Main shows while the licence check runs and the tables are filled.
''' </summary>
Public Class Splash

    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblTitle.Text = My.Application.Info.Title
    End Sub

End Class
