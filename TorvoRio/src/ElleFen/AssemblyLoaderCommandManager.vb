' Shared TorvoRio.STOK_EKLE field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class AssemblyLoaderCommandManager
    Friend Shared nextVersion As TorvoRio.STOK_EKLE

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
