' Casts the argument to DataGridView with TryCast, giving Nothing instead of throwing when the
' object is some other type.
Namespace ElleFen
Friend NotInheritable Class ActionAttributePartitionSettings

    Friend Shared Function SplitMenu(ByVal baseDictionary As Object) As DataGridView
        Return TryCast(baseDictionary, DataGridView)
    End Function

End Class
End Namespace
