' Shared TorvoRio.KASAKARTI_SEC field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class ClientSetCommandManager
    Friend Shared nextVersion As TorvoRio.KASAKARTI_SEC

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
