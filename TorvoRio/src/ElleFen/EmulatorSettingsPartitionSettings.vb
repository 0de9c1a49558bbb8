' Shared TorvoRio.KASA_KARTI_EKLE field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class EmulatorSettingsPartitionSettings
    Friend Shared nextVersion As TorvoRio.KASA_KARTI_EKLE

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
