' Shares one TorvoRio.STOK_SEC reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class StubHelperCommandManager

    Friend Shared nextVersion As TorvoRio.STOK_SEC

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
