' Shared System.Data.DataSet field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class LineAttributePartitionSettings
    Friend Shared nextVersion As System.Data.DataSet

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
