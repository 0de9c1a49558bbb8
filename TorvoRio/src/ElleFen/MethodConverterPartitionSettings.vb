' Shares one Object array reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class MethodConverterPartitionSettings

    Friend Shared nextVersion() As Object

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
