' Allocates a zero-filled Integer array of length elements; zero gives an empty array.
Namespace ElleFen
Friend NotInheritable Class FileStackPartitionSettings

    Friend Shared Function SplitMenu(ByVal length As Integer) As Integer()
        Return New Integer(length - 1) {}
    End Function

End Class
End Namespace
