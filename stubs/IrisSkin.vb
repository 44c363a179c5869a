' Stand-in for Sunisoft.IrisSkin (no registry serves it): a SkinEngine that keeps what the designer sets and skins nothing.
Namespace Sunisoft.IrisSkin
    Public Class SkinEngine
        Inherits System.ComponentModel.Component

        Public Sub New(ByVal owner As System.ComponentModel.Component)
        End Sub

        Public Property SerialNumber As String
        Public Property SkinFile As String
        Public Property SkinStreamMain As System.IO.Stream
    End Class
End Namespace
