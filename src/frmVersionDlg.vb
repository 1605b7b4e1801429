Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Diagnostics

''' <summary>
''' A version dialog: on load it shows the executing assembly's file major and minor version, and OK
''' closes it.
''' </summary>
Public Class frmVersionDlg

    Private Sub frmVersionDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ver As FileVersionInfo  '# バージョン情報
        ver = System.Diagnostics.FileVersionInfo.GetVersionInfo( _
            System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' The minor part is padded to two digits, so major 2, minor 3 shows as 2.03.
        LblVersion.Text = "Version　" & ver.FileMajorPart & "." & Format(ver.FileMinorPart, "00")
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
