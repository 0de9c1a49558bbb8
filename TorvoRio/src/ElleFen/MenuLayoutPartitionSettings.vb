' Casts its Object argument to DataGridView with DirectCast; other types throw
' InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class MenuLayoutPartitionSettings
    Friend Shared Function SplitMenu(e As Object) As System.Windows.Forms.DataGridView
        Return DirectCast(e, DataGridView)
    End Function
End Class
End Namespace
