' Shares one FORM_REPORT reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SolutionProviderPartitionSettings

    Friend Shared nextVersion As TorvoRio.FORM_REPORT

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
