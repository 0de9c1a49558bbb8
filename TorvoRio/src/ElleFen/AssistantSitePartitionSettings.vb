' Allocates an Object array of length elements, all Nothing; zero gives an empty array and a
' negative length fails.
Namespace ElleFen
Friend NotInheritable Class AssistantSitePartitionSettings

    Friend Shared Function SplitMenu(ByVal length As Integer) As Object()
        Return New Object(length - 1) {}
    End Function

End Class
End Namespace
