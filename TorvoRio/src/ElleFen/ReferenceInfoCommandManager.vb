' Shares one FIRMA_KONTROL reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ReferenceInfoCommandManager

    Friend Shared nextVersion As TorvoRio.FIRMA_KONTROL

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
