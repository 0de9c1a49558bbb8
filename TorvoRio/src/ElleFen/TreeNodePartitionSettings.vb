' Converts to TextBox with TryCast; other types yield Nothing rather than throwing.
Namespace ElleFen
Friend NotInheritable Class TreeNodePartitionSettings
    Friend Shared Function SplitMenu(e As Object) As System.Windows.Forms.TextBox
        Return TryCast(e, TextBox)
    End Function
End Class
End Namespace
