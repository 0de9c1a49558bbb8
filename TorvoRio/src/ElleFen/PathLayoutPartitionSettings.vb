' Shares one DataGridViewRow reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class PathLayoutPartitionSettings

    Friend Shared nextVersion As System.Windows.Forms.DataGridViewRow

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
