' Allocates a String array holding length elements, all Nothing; zero gives an empty array and a
' negative length fails.
Namespace ElleFen
Friend NotInheritable Class ActivatorServicePartitionSettings

    Friend Shared Function SplitMenu(ByVal length As Integer) As String()
        Return New String(length - 1) {}
    End Function

End Class
End Namespace
