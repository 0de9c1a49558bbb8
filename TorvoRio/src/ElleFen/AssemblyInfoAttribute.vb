' Declares a custom attribute whose constructor takes one string argument and keeps nothing.
Namespace ElleFen
    Friend Class AssemblyInfoAttribute
        Inherits System.Attribute

        Public Sub New(str As String)
        End Sub
    End Class
End Namespace
