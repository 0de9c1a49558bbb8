' Shared TorvoRio.IRSALIYE_ANA field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class DockingPaneStreamCommandManager
    Friend Shared nextVersion As TorvoRio.IRSALIYE_ANA

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
