' Shares one DESTEK_TALEP reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SelectionStreamCommandManager

    Friend Shared nextVersion As TorvoRio.DESTEK_TALEP

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
