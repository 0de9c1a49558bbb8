' Shared TorvoRio.ISLEMLER_ANA field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class DeviceAttributePartitionSettings
    Friend Shared nextVersion As TorvoRio.ISLEMLER_ANA

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
