' Shared System.Exception field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class DirectoryListPartitionSettings
    Friend Shared nextVersion As System.Exception

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
