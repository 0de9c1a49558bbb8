' Shared TorvoRio.CEK_SENET_EKBILGI field, Nothing until assigned; the private method is empty.
Namespace ElleFen
Friend NotInheritable Class FormContextCommandManager
    Friend Shared nextVersion As TorvoRio.CEK_SENET_EKBILGI

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
