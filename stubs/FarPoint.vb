' Stand-in for FarPoint Spread (FarPoint.Win.Spread): a commercial grid that no registry serves.
Namespace FarPoint.Win.Spread
    Public Class FpSpread : Inherits Control
        Public Event ButtonClicked As EventHandler(Of EditorNotifyEventArgs)
        Public Event CellClick As EventHandler(Of CellClickEventArgs)
        Public Event LeaveCell As EventHandler(Of LeaveCellEventArgs)
    End Class
    Public Class SheetView : End Class
    Public Class EditorNotifyEventArgs : Inherits EventArgs : End Class
    Public Class CellClickEventArgs : Inherits EventArgs : End Class
    Public Class LeaveCellEventArgs : Inherits EventArgs : End Class
End Namespace
