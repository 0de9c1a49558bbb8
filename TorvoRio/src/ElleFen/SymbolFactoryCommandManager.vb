' Shares one RAPOR_FATURA_HAREKETLER reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SymbolFactoryCommandManager

    Friend Shared nextVersion As TorvoRio.RAPOR_FATURA_HAREKETLER

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
