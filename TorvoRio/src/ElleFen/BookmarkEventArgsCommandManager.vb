' Shared TorvoRio.PARA_SAYMA field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class BookmarkEventArgsCommandManager
    Friend Shared nextVersion As TorvoRio.PARA_SAYMA

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
