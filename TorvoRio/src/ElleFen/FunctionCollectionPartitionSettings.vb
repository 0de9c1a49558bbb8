' Shared TorvoRio.Fatura_Ekle field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class FunctionCollectionPartitionSettings
    Friend Shared nextVersion As TorvoRio.Fatura_Ekle

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
