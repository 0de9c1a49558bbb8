' Shared System.Data.DataRow field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class DriveDesignerPartitionSettings
    Friend Shared nextVersion As System.Data.DataRow

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
