' Casts its Object argument to Image with DirectCast; other types throw InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class ReferenceAttributePartitionSettings

    Friend Shared Function SplitMenu(e As Object) As System.Drawing.Image
        Return DirectCast(e, Image)
    End Function
End Class
End Namespace
