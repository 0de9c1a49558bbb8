' Shares one BANKA_DETAYLI_ARA reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ProjectTableCommandManager

    Friend Shared nextVersion As TorvoRio.BANKA_DETAYLI_ARA

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
