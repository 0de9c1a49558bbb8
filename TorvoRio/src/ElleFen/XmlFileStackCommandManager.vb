' Shares one TorvoRio.BANKA_SEC reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class XmlFileStackCommandManager

    Friend Shared nextVersion As TorvoRio.BANKA_SEC

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
