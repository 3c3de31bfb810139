' Stand-in for Microsoft.VisualBasic.PowerPacks (not to be had here): only the two shape types that
' Form1 declares. Nothing creates or draws them.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class RectangleShape
        Inherits System.ComponentModel.Component
    End Class

    Public Class ShapeContainer
        Inherits System.Windows.Forms.Control
    End Class

End Namespace
