' Shares one DataGridView reference program-wide, Nothing until assigned; SplitMenu's body is
' empty.
Namespace ElleFen
Friend NotInheritable Class MenuItemEventArgsPartitionSettings

    Friend Shared nextVersion As System.Windows.Forms.DataGridView

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
