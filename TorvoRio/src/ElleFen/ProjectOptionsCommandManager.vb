Namespace ElleFen
Friend NotInheritable Class ProjectOptionsCommandManager

    Friend Shared Sub SplitMenu(ByRef e As ImageList)
        ' Resets the caller's entry to its empty value.
        e = Nothing
    End Sub
End Class
End Namespace
