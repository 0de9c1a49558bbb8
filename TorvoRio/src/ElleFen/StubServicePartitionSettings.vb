' Casts its Object argument to FastReport TextObject with DirectCast; other types throw.
Namespace ElleFen
Friend NotInheritable Class StubServicePartitionSettings
    Friend Shared Function SplitMenu(e As Object) As FastReport.TextObject
        Return DirectCast(e, FastReport.TextObject)
    End Function
End Class
End Namespace
