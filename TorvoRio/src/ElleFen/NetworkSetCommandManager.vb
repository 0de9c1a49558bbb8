Namespace ElleFen
Friend NotInheritable Class NetworkSetCommandManager
    Friend Shared Function SplitMenu(e As Object) As TorvoRio.Separator
        ' Throws InvalidCastException unless e is a TorvoRio.Separator; Nothing passes through
        ' unchanged.
        Return DirectCast(e, TorvoRio.Separator)
    End Function
End Class
End Namespace
