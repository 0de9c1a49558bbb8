' Shares one FastReport.Report reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ProjectHelperPartitionSettings

    Friend Shared nextVersion As FastReport.Report

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
