' Shared TorvoRio.CARI_EKLE field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class AssistantProviderCommandManager
    Friend Shared nextVersion As TorvoRio.CARI_EKLE

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
