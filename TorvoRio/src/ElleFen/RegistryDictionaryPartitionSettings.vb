' Casts its Object argument to FastReport DataHeaderBand with DirectCast; other types throw
' InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class RegistryDictionaryPartitionSettings

    Friend Shared Function SplitMenu(e As Object) As FastReport.DataHeaderBand
        Return DirectCast(e, FastReport.DataHeaderBand)
    End Function
End Class
End Namespace
