' Shares one STOK_HAREKETLER reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SymbolSiteCommandManager

    Friend Shared nextVersion As TorvoRio.STOK_HAREKETLER

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
