' Shares one DataRowCollection reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class OptionsSerializerPartitionSettings

    Friend Shared nextVersion As System.Data.DataRowCollection

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
