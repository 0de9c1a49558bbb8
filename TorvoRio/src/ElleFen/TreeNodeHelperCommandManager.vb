' Shares one TorvoRio.BANKA_ANA reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TreeNodeHelperCommandManager
    Friend Shared nextVersion As TorvoRio.BANKA_ANA

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
