' Allocates a System.Type array of length slots, all Nothing; zero gives an empty array.
Namespace ElleFen
Friend NotInheritable Class DirectoryTypeCommandManager

    Friend Shared Function SplitMenu(ByVal length As Integer) As System.Type()
        Return New System.Type(length - 1) {}
    End Function

End Class
End Namespace
