' Casts its Object argument to a Byte array with DirectCast; other types throw.
Namespace ElleFen
Friend NotInheritable Class TemplateHelperPartitionSettings

    Friend Shared Function SplitMenu(e As Object) As System.Byte()
        Return DirectCast(e, Byte())
    End Function
End Class
End Namespace
