' Stand-in for the Visual Basic PowerPacks shapes (Microsoft.VisualBasic.PowerPacks), which can't be had here.
Namespace Microsoft.VisualBasic.PowerPacks
    Public Class ShapeContainer : Inherits Control : End Class
    Public Class Shape : End Class
    Public Class RectangleShape : Inherits Shape : End Class
    Public Class LineShape : Inherits Shape : End Class
End Namespace
