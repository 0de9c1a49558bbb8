' Allocates a zero-filled Byte array of length elements; zero gives an empty array.
Namespace ElleFen
Friend NotInheritable Class AssistantTypePartitionSettings

    Friend Shared Function SplitMenu(ByVal length As Integer) As Byte()
        Return New Byte(length - 1) {}
    End Function

End Class
End Namespace
