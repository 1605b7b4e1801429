' Stand-in for the DevExpress editors (DevExpress.XtraEditors, DevExpress.Utils): a commercial
' control library that no registry serves. Each editor is built on the matching Windows Forms control.
Namespace DevExpress.XtraEditors
    Public Class LabelControl : Inherits Label : End Class
    Public Class SimpleButton : Inherits Button : End Class
    Public Class TextEdit : Inherits Control
        Public Event EditValueChanged As EventHandler
    End Class
    Public Class ComboBoxEdit : Inherits TextEdit
        Public Event SelectedIndexChanged As EventHandler
    End Class
    Public Class SpinEdit : Inherits TextEdit : End Class
    Public Class CheckEdit : Inherits Control
        Public Event CheckedChanged As EventHandler
    End Class
    Public Class CheckButton : Inherits Control
        Public Event CheckedChanged As EventHandler
    End Class
    Public Class GroupControl : Inherits Control : End Class
    Public Class SplitContainerControl : Inherits Control : End Class
End Namespace
