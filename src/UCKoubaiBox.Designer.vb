<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCKoubaiBox
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblCaption = New System.Windows.Forms.Label
        Me.LblKoubai = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LblCaption
        '
        Me.LblCaption.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblCaption.Name = "LblCaption"
        Me.LblCaption.Size = New System.Drawing.Size(80, 28)
        Me.LblCaption.Text = "のり面勾配"
        Me.LblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblKoubai
        '
        Me.LblKoubai.BackColor = System.Drawing.Color.White
        Me.LblKoubai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblKoubai.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblKoubai.Name = "LblKoubai"
        Me.LblKoubai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UCKoubaiBox
        '
        Me.Controls.Add(Me.LblKoubai)
        Me.Controls.Add(Me.LblCaption)
        Me.Name = "UCKoubaiBox"
        Me.Size = New System.Drawing.Size(248, 28)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblCaption As System.Windows.Forms.Label
    Friend WithEvents LblKoubai As System.Windows.Forms.Label
End Class
