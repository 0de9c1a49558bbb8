' Shared Object field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class FormCollectionPartitionSettings
    Friend Shared nextVersion As Object

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
