' Shared Boolean array field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class BuilderTokenPartitionSettings
    Friend Shared nextVersion As Boolean()

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
