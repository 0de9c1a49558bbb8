' Shared IContainer field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class ContextTypePartitionSettings
    Friend Shared nextVersion As System.ComponentModel.IContainer

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
