' Shared TorvoRio.FORM_MESAJ field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class AddinDictionaryPartitionSettings
    Friend Shared nextVersion As TorvoRio.FORM_MESAJ

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
