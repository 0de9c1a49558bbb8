Namespace ElleFen

    Friend NotInheritable Class DockingPaneLayout

        Friend Shared Function SplitMenu(ByVal path As String, ByVal mode As System.IO.FileMode, ByVal access As System.IO.FileAccess, ByVal share As System.IO.FileShare) As System.IO.FileStream
            Return New System.IO.FileStream(path, mode, access, share)
        End Function

    End Class

End Namespace
