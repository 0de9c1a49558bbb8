' Shares one TorvoRio.BANKA_EKLE reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ToolbarTableCommandManager

    Friend Shared nextVersion As TorvoRio.BANKA_EKLE

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
