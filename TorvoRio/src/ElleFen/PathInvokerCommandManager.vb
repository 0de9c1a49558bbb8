' Shares one CARI_HAREKETLER reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class PathInvokerCommandManager

    Friend Shared nextVersion As TorvoRio.CARI_HAREKETLER

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
