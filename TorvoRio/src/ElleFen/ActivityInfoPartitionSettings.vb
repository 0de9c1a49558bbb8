' Shared TorvoRio.YILSONU_DEVIR field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class ActivityInfoPartitionSettings
    Friend Shared nextVersion As TorvoRio.YILSONU_DEVIR

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
