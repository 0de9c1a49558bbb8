' Shares one DEVIR_UYARI reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SolutionStackCommandManager

    Friend Shared nextVersion As TorvoRio.DEVIR_UYARI

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
