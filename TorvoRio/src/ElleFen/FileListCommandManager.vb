' Shared TorvoRio.FORM_CALISMA_YILI field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class FileListCommandManager
    Friend Shared nextVersion As TorvoRio.FORM_CALISMA_YILI

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
