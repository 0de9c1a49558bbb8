' Shared TorvoRio.GIDER_SEC field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class ActivatorAttributeCommandManager
    Friend Shared nextVersion As TorvoRio.GIDER_SEC

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
