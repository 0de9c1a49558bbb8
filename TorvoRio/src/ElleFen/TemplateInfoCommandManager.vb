' Shares one CARI_TANIMLAR reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TemplateInfoCommandManager

    Friend Shared nextVersion As TorvoRio.CARI_TANIMLAR

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
