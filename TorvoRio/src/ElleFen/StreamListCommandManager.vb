' Shares one GIDER_TANIMLAR reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class StreamListCommandManager

    Friend Shared nextVersion As TorvoRio.GIDER_TANIMLAR

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
