' Stand-in for DevComponents.DotNetBar (no registry serves it): ButtonX as a plain Windows Forms button.
Namespace DevComponents.DotNetBar
    Public Class ButtonX
        Inherits Button
    End Class
End Namespace
