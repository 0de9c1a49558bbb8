' Shares one IRSALIYE_EKLE reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SymbolProviderCommandManager

    Friend Shared nextVersion As TorvoRio.IRSALIYE_EKLE

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
