' Casts its Object argument to Bitmap with DirectCast; other types throw InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class SymbolTokenPartitionSettings

    Friend Shared Function SplitMenu(e As Object) As System.Drawing.Bitmap
        Return DirectCast(e, Bitmap)
    End Function
End Class
End Namespace
