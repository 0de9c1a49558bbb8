' Shares one ArrayList reference program-wide, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class QueueLoaderPartitionSettings

    Friend Shared nextVersion As System.Collections.ArrayList

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
