' Shares one FastReport.Base reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ToolbarStackPartitionSettings

    Friend Shared nextVersion As FastReport.Base

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
