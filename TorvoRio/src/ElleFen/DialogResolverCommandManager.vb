' Allocates a Color array of length elements, each Color.Empty since Color is a structure; zero
' gives an empty array.
Namespace ElleFen
Friend NotInheritable Class DialogResolverCommandManager

    Friend Shared Function SplitMenu(ByVal length As Integer) As System.Drawing.Color()
        Return New System.Drawing.Color(length - 1) {}
    End Function

End Class
End Namespace
