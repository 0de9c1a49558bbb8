' Shared TorvoRio.FATURA_YAPILANISLEMLER field, Nothing until assigned; the private method is
' empty.
Namespace ElleFen
Friend NotInheritable Class ConfigSerializerPartitionSettings
    Friend Shared nextVersion As TorvoRio.FATURA_YAPILANISLEMLER

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
