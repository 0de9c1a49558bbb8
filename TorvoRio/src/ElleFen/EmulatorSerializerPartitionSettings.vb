' Shared TorvoRio.FATURA_ISLEM_EKLE field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class EmulatorSerializerPartitionSettings
    Friend Shared nextVersion As TorvoRio.FATURA_ISLEM_EKLE

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
