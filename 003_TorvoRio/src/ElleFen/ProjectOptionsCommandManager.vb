Namespace ElleFen
Friend NotInheritable Class ProjectOptionsCommandManager

    Friend Shared Sub SplitMenu(ByRef e As System.Windows.Forms.ImageList)
        ' Clears only the caller's variable; the ImageList object itself is not disposed here.
        e = Nothing
    End Sub
End Class
End Namespace
