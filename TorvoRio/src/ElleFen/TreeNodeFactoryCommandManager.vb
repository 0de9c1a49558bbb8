' Shares one TorvoRio.DOGRULA reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TreeNodeFactoryCommandManager

    Friend Shared nextVersion As TorvoRio.DOGRULA

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
