' Shares one FastReport TextObject reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ToolbarCollectionPartitionSettings

    Friend Shared nextVersion As FastReport.TextObject

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
