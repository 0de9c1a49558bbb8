' Allocates e DataGridViewColumn slots, all Nothing (upper bound e - 1); e = 0 gives an empty
' array.
Namespace ElleFen
Friend NotInheritable Class ProcessInfoPartitionSettings
    Friend Shared Function SplitMenu(e As Integer) As System.Windows.Forms.DataGridViewColumn()
        Return New DataGridViewColumn(e - 1) {}
    End Function
End Class
End Namespace
