' Shared TorvoRio.FIRMA_BILGILERI field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class AddinScopeCommandManager
    Friend Shared nextVersion As TorvoRio.FIRMA_BILGILERI

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
