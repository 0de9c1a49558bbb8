' Casts its Object argument to CheckBox with DirectCast; other types throw InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class ReferenceDictionaryPartitionSettings

    Friend Shared Function SplitMenu(e As Object) As System.Windows.Forms.CheckBox
        Return DirectCast(e, CheckBox)
    End Function
End Class
End Namespace
