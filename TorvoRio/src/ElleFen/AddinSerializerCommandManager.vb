' Shared TorvoRio.KASA_ANA field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class AddinSerializerCommandManager
    Friend Shared nextVersion As TorvoRio.KASA_ANA

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
