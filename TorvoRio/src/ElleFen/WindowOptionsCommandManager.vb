' Shares one TorvoRio.LISANSLAMA reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class WindowOptionsCommandManager

    Friend Shared nextVersion As TorvoRio.LISANSLAMA

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
