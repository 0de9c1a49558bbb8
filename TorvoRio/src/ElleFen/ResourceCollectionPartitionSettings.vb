' Shares one Type array reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ResourceCollectionPartitionSettings

    Friend Shared nextVersion As System.Type()

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
