' Shares one List(Of String) reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class WindowSetPartitionSettings

    Friend Shared nextVersion As System.Collections.Generic.List(Of System.String)

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
