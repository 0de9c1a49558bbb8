' Shares one String reference program-wide, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ProjectTypePartitionSettings
    Friend Shared nextVersion As System.String

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
